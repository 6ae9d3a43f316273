Imports System.IO
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub btnOpenFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenFile.Click
        fDlg.ShowDialog()
        rom_file = fDlg.FileName

        ' An empty name means no file was chosen, so return before anything is opened.
        If String.IsNullOrEmpty(rom_file) Then Exit Sub

        fs = CType(fDlg.OpenFile(), FileStream)
        br = New BinaryReader(fs)

        ' The edition is told by the last character of the first nine header characters: "D" sets
        ' intVer 1, "P" sets intVer 2.
        rom_version = New String(br.ReadChars(9))
        rom_version = rom_version.Trim()

        If rom_version.EndsWith("D") Then
            lblRomName.Text = "口袋妖怪版本：钻石,版本检查通过"
            intVer = 1
            lngAddressOffset = 0
            tbl1.Enabled = True
        ElseIf rom_version.EndsWith("P") Then
            lblRomName.Text = "口袋妖怪版本：珍珠,版本检查通过"
            intVer = 2
            lngAddressOffset = 0
            tbl1.Enabled = True
        Else
            ' If neither letter matches, read the header again at lngSCOffset, where a converted
            ' ROM keeps it.
            fs.Seek(lngSCOffset, SeekOrigin.Begin)
            rom_version = New String(br.ReadChars(9))
            If rom_version.EndsWith("D") Then
                lblRomName.Text = "口袋妖怪版本：经SC软件转换后的钻石ROM,版本检查通过"
                intVer = 1
                tbl1.Enabled = True
                ' Later reads add this offset, so data is found past the shifted header.
                lngAddressOffset = lngSCOffset
            ElseIf rom_version.EndsWith("P") Then
                lblRomName.Text = "口袋妖怪版本：经SC软件转换后的珍珠ROM,版本检查通过"
                intVer = 2
                lngAddressOffset = lngSCOffset
                tbl1.Enabled = True
            Else
                lblRomName.Text = "口袋妖怪版本：未知，您无法使用本ROM修改器"
                lngAddressOffset = 0
                ' An unknown header disables editing and resets the offset.
                tbl1.Enabled = False
            End If
        End If
        br.Close()
        fs.Close()
        If rbBrowseMode.Checked Then
            setControlStatus(False)
        Else
            setControlStatus(True)
        End If
    End Sub

End Class
