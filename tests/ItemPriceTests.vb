''' <summary>
''' Checks the item-price tab. writeItem puts a &amp;H24-byte record per item at ITEM01_ADDRESS plus
''' the edition offset plus (id - 1) * &amp;H24, with the price as a little-endian UInt16 in bytes
''' 0-1, and openItems opens the file and switches tbl1 to that tab. The tests check that selecting
''' an item shows its price and its remaining 34 bytes as hex, and that btnSavePrice changes only
''' the two price bytes of the selected item.
''' </summary>
Public Class ItemPriceTests

    Private Const ITEM01_ADDRESS As Long = &H2C8A24

    ' Item intId's price, then bytes 2-&H23 holding bytFirst + k.
    Private Shared Sub writeItem(ByVal bytRom() As Byte, ByVal lngOffset As Long, ByVal intId As Integer, ByVal intPrice As Integer, ByVal bytFirst As Byte)
        Dim lngAddress As Long = ITEM01_ADDRESS + lngOffset + (intId - 1) * &H24
        BitConverter.GetBytes(CUShort(intPrice)).CopyTo(bytRom, lngAddress)
        For k As Integer = 2 To &H23
            bytRom(lngAddress + k) = CByte(bytFirst + k)
        Next
    End Sub

    Private Shared Function openItems(ByVal strFile As String) As frmMain
        Dim frm As frmMain = openRom(strFile)
        frm.tbl1.SelectedTab = frm.thItemPrice
        Return frm
    End Function

    <Fact>
    Public Sub SelectingAnItemShowsItsPriceAndData()
        Dim bytRom() As Byte = makeRom("POKEMON D")
        writeItem(bytRom, 0, 4, 200, 0)
        ' Item 464 is the last one: the list has exactly 464 entries, and bytes &HD0 + k end at
        ' &HD0 + 35 = &HF3.
        writeItem(bytRom, 0, 464, 65535, &HD0)
        Using frm As frmMain = openItems(saveRom(bytRom))
            Assert.Equal(464, frm.lstItemList.Items.Count)
            frm.lstItemList.SelectedIndex = 3
            Assert.Equal("4", frm.txtItemId.Text)
            Assert.Equal("精灵球", frm.txtItemName.Text)
            Assert.Equal("200", frm.txtItemPrice.Text)
            ' Bytes 2 to &H23 of item 4 hold 2 to 35, shown as two-digit hex separated by spaces.
            Assert.StartsWith("02 03 04 ", frm.txtItemData.Text)
            Assert.EndsWith(" 22 23", frm.txtItemData.Text)
            frm.lstItemList.SelectedIndex = 463
            Assert.Equal("464", frm.txtItemId.Text)
            Assert.Equal("秘传之药", frm.txtItemName.Text)
            Assert.Equal("65535", frm.txtItemPrice.Text)
            ' 34 bytes at three characters each, less the missing trailing space, gives 101.
            Assert.Equal(34 * 3 - 1, frm.txtItemData.Text.Length)
            Assert.EndsWith(" F2 F3", frm.txtItemData.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesThePriceOfThatItemOnly()
        Dim bytRom() As Byte = makeRom("POKEMON D", &H200)
        writeItem(bytRom, &H200, 17, 300, 1)
        writeItem(bytRom, &H200, 18, 100, 1)
        Dim strFile As String = saveRom(bytRom)
        Dim lngAddress As Long = &H200 + ITEM01_ADDRESS + 16 * &H24
        Using frm As frmMain = openItems(strFile)
            frm.rbEditMode.PerformClick()
            ' Typed and saved before any item is picked, this price must write nothing, and
            ' selecting item 17 afterwards still shows its stored 300.
            frm.txtItemPrice.Text = "4660"
            frm.btnSavePrice.PerformClick()
            frm.lstItemList.SelectedIndex = 16
            Assert.Equal("300", frm.txtItemPrice.Text)
            frm.txtItemPrice.Text = "4660"
            frm.btnSavePrice.PerformClick()
        End Using
        ' 4660 is &H1234 and 300 is &H012C, so both price bytes change; item 18 keeps its bytes.
        Assert.Equal(New Long() {lngAddress, lngAddress + 1}, changedBytes(bytRom, strFile))
        Assert.Equal(4660, BitConverter.ToUInt16(File.ReadAllBytes(strFile), lngAddress))
    End Sub

End Class
