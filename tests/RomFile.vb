' Makes the small ROM files the tests open (no retail ROM ships) and opens them through the
' program's own open button.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module RomFile

    ' 4 MiB of zeros with strTitle at lngOffset, as a Diamond/Pearl header; lngOffset &H200 is a
    ' ROM converted by SC software.
    Friend Function makeRom(ByVal strTitle As String, Optional ByVal lngOffset As Long = 0) As Byte()
        Dim bytRom(&H400000 + lngOffset - 1) As Byte
        Text.Encoding.ASCII.GetBytes(strTitle).CopyTo(bytRom, lngOffset)
        Return bytRom
    End Function

    ' The tests run one at a time, so one file in the temp folder serves them all.
    Friend Function saveRom(ByVal bytRom() As Byte) As String
        Dim strFile As String = Path.Combine(Path.GetTempPath(), "PocketMonDRomEditor.Tests.nds")
        File.WriteAllBytes(strFile, bytRom)
        Return strFile
    End Function

    ' Shows a new frmMain and opens strFile with btnOpenFile; a timer closes the file dialog, and
    ' the handler goes on with fDlg.FileName.
    Friend Function openRom(ByVal strFile As String) As frmMain
        Dim frm As New frmMain()
        frm.Show()
        clickOpen(frm, strFile)
        Return frm
    End Function

    Friend Sub clickOpen(ByVal frm As frmMain, ByVal strFile As String)
        Dim tmr As New Timer()
        frm.fDlg.FileName = strFile
        tmr.Interval = 200
        AddHandler tmr.Tick, Sub()
                                 tmr.Stop()
                                 Application.OpenForms(Application.OpenForms.Count - 1).Close()
                             End Sub
        tmr.Start()
        frm.btnOpenFile.PerformClick()
        tmr.Dispose()
    End Sub

    ' The positions at which two files differ.
    Friend Function changedBytes(ByVal bytBefore() As Byte, ByVal strFile As String) As List(Of Long)
        Dim bytAfter() As Byte = File.ReadAllBytes(strFile)
        Dim lngChanged As New List(Of Long)
        For i As Long = 0 To bytAfter.Length - 1
            If bytBefore(i) <> bytAfter(i) Then lngChanged.Add(i)
        Next
        Return lngChanged
    End Function

End Module
