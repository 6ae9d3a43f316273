''' <summary>
''' Checks the window's general behaviour. Before a ROM is opened the tabs are disabled and a prompt
''' shows, and opening a file names the edition from its header title at offset 0 or &amp;H200,
''' enabling the tabs only for a known one. The mode radio buttons switch fields between read-only
''' and editable, Button1 closes the window, and the converter turns decimal into hex and back.
''' </summary>
Public Class WindowTests

    <Fact>
    Public Sub StartKeepsTheTabsOffUntilARomIsOpened()
        Using frm As New frmMain()
            frm.Show()
            Assert.False(frm.tbl1.Enabled)
            Assert.Equal("请先打开一个ROM", frm.lblRomName.Text)
            Assert.StartsWith("000 无" & vbCrLf & "001 ", frm.TextBox2.Text)
            Assert.Equal("464 秘传之药", frm.TextBox2.Lines(464))
        End Using
    End Sub

    <Theory>
    <InlineData("POKEMON D", 0, "口袋妖怪版本：钻石,版本检查通过", True)>
    <InlineData("POKEMON P", 0, "口袋妖怪版本：珍珠,版本检查通过", True)>
    <InlineData("POKEMON D", &H200, "口袋妖怪版本：经SC软件转换后的钻石ROM,版本检查通过", True)>
    <InlineData("POKEMON P", &H200, "口袋妖怪版本：经SC软件转换后的珍珠ROM,版本检查通过", True)>
    <InlineData("POKEMON X", 0, "口袋妖怪版本：未知，您无法使用本ROM修改器", False)>
    <InlineData("POKEMON X", &H200, "口袋妖怪版本：未知，您无法使用本ROM修改器", False)>
    Public Sub OpenRomTellsTheEdition(ByVal strTitle As String, ByVal lngOffset As Long, ByVal strLabel As String, ByVal blnTabs As Boolean)
        Dim bytRom() As Byte = makeRom(strTitle, lngOffset)
        ' For the &H200 cases byte 0 is set to &HFF, so the file does not start with the zeros
        ' makeRom leaves before the title.
        If lngOffset > 0 Then bytRom(0) = &HFF
        Using frm As frmMain = openRom(saveRom(bytRom))
            Assert.Equal(strLabel, frm.lblRomName.Text)
            Assert.Equal(blnTabs, frm.tbl1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub CancellingTheDialogLeavesEverythingAsItWas()
        ' An empty file name opens nothing, so the label and the tabs keep their start state.
        Using frm As frmMain = openRom("")
            Assert.Equal("请先打开一个ROM", frm.lblRomName.Text)
            Assert.False(frm.tbl1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ModeDecidesWhetherTheFieldsCanBeChanged()
        Using frm As frmMain = openRom(saveRom(makeRom("POKEMON D")))
            Assert.True(frm.txtHP.ReadOnly)
            Assert.True(frm.txtItemPrice.ReadOnly)
            Assert.False(frm.cblAtt1.Enabled)
            Assert.False(frm.cblPKMVR3.Enabled)
            Assert.False(frm.btnSave.Enabled)
            Assert.False(frm.btnSaveStreet.Enabled)
            Assert.False(frm.btnSavePrice.Enabled)
            ' The lists stay usable in browse mode, so records can be viewed without editing.
            Assert.True(frm.lstPKMName.Enabled And frm.cblStreet.Enabled And frm.lstItemList.Enabled)

            frm.rbEditMode.PerformClick()
            Assert.False(frm.txtHP.ReadOnly)
            Assert.False(frm.txtItemPrice.ReadOnly)
            ' The id box stays read-only even in edit mode.
            Assert.True(frm.txtPKMId.ReadOnly)
            Assert.True(frm.cblAtt1.Enabled)
            Assert.True(frm.cblPKMVR3.Enabled)
            Assert.True(frm.btnSave.Enabled And frm.btnSaveStreet.Enabled And frm.btnSavePrice.Enabled)

            frm.rbBrowseMode.PerformClick()
            Assert.True(frm.txtHP.ReadOnly)
            Assert.False(frm.btnSave.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Dim frm As New frmMain()
        frm.Show()
        frm.Button1.PerformClick()
        ' Closing a shown, non-modal form disposes it, so IsDisposed shows that the click closed
        ' the window.
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub DecHexToolConvertsBothWays()
        Using frm As New frmMain()
            frm.Show()
            frm.txtDec.Text = "500"
            frm.btnToHEX.PerformClick()
            ' Hex output is upper case without leading zeros.
            Assert.Equal("1F4", frm.txtHex.Text)
            frm.txtHex.Text = "FFFF"
            frm.btnToDec.PerformClick()
            Assert.Equal("65535", frm.txtDec.Text)

            frm.txtDec.Text = ""
            frm.btnToHEX.PerformClick()
            ' Empty input converts as 0 in both directions.
            Assert.Equal("0", frm.txtHex.Text)
            frm.txtHex.Text = ""
            frm.btnToDec.PerformClick()
            Assert.Equal("0", frm.txtDec.Text)
        End Using
    End Sub

End Class
