''' <summary>
''' Checks the wild-encounter tab against street records of &amp;H1A8 bytes, each a UInt32 rate
''' followed by twelve slots of a UInt32 level and a UInt32 PKM number. streetAddress picks the
''' Diamond or Pearl table start, writeStreet fills one record, and openStreets opens the file,
''' switches tbl1 to the distribution tab and picks a street. The tests cover which controls show
''' which slot, that the edition decides the table, that btnSaveStreet changes only the edited slot
''' bytes, and what test mode leaves after saving.
''' </summary>
Public Class WildPKMTests

    ' Street i's record in the Diamond and the Pearl table.
    Private Shared Function streetAddress(ByVal blnPearl As Boolean, ByVal intStreet As Integer) As Long
        ' Street 29 of Diamond starts at &H12B400 + 29 * 424 = &H12E408; an SC-converted file adds
        ' &H200 on top.
        Return If(blnPearl, &H13E200, &H12B400) + intStreet * &H1A8
    End Function

    ' A rate, then slot k's level 10 + k and PKM intFirstPKM + k; a PKM of 0 leaves slot 11 empty.
    Private Shared Sub writeStreet(ByVal bytRom() As Byte, ByVal lngAddress As Long, ByVal intFirstPKM As Integer)
        ' Only the first 4 + 12 * 8 = 100 bytes of the record are written; the rest stay zero.
        BitConverter.GetBytes(30UI).CopyTo(bytRom, lngAddress)
        For k As Integer = 0 To 11
            BitConverter.GetBytes(CUInt(10 + k)).CopyTo(bytRom, lngAddress + 4 + k * 8)
            ' Slot 11 gets PKM 0, which the view shows as no selection.
            BitConverter.GetBytes(CUInt(If(k = 11, 0, intFirstPKM + k))).CopyTo(bytRom, lngAddress + 8 + k * 8)
        Next
    End Sub

    Private Shared Function openStreets(ByVal bytRom() As Byte, ByVal strFile As String, ByVal intStreet As Integer) As frmMain
        Dim frm As frmMain = openRom(strFile)
        frm.tbl1.SelectedTab = frm.thPKMDistribution
        frm.cblStreet.SelectedIndex = intStreet
        Return frm
    End Function

    <Fact>
    Public Sub ChoosingAStreetShowsItsSlotsFromTheEditionsTable()
        Dim bytRom() As Byte = makeRom("POKEMON D")
        writeStreet(bytRom, streetAddress(False, 0), 1)
        writeStreet(bytRom, streetAddress(False, 29), 200)
        Using frm As frmMain = openStreets(bytRom, saveRom(bytRom), 29)
            Assert.Equal("230号道路", frm.cblStreet.Text)
            Assert.Equal("10", frm.cblPKMHL1.Text)
            ' Slot 0 shows in the H1 pair, slot 3 in L1 (level 10 + 3 = 13) and slot 11 in VR3
            ' (level 21). Only the leading three-digit id and its space are compared.
            Assert.Equal("200 ", frm.cblPKMH1.Text.Substring(0, 4))
            Assert.Equal("13", frm.cblPKMLL1.Text)
            Assert.Equal("203 ", frm.cblPKML1.Text.Substring(0, 4))
            Assert.Equal("21", frm.cblPKMVRL3.Text)
            Assert.Equal(-1, frm.cblPKMVR3.SelectedIndex)
            frm.cblStreet.SelectedIndex = 0
            Assert.Equal("001 妙蛙种子", frm.cblPKMH1.Text)
            ' VR2 is slot 10: PKM 1 + 10 = 11.
            Assert.Equal("011 铁甲蛹", frm.cblPKMVR2.Text)
        End Using

        bytRom = makeRom("POKEMON P")
        writeStreet(bytRom, streetAddress(False, 3), 1)
        ' A Pearl ROM must read the Pearl table; the record at the Diamond address holds PKM 1 to
        ' 11 instead of 400 to 410.
        writeStreet(bytRom, streetAddress(True, 3), 400)
        Using frm As frmMain = openStreets(bytRom, saveRom(bytRom), 3)
            Assert.Equal("400 ", frm.cblPKMH1.Text.Substring(0, 4))
            Assert.Equal("410 ", frm.cblPKMVR2.Text.Substring(0, 4))
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesTheSlotsOfThatStreetOnly()
        Dim bytRom() As Byte = makeRom("POKEMON P", &H200)
        Dim lngAddress As Long = &H200 + streetAddress(True, 1)
        writeStreet(bytRom, lngAddress - &H1A8, 100)
        writeStreet(bytRom, lngAddress, 300)
        writeStreet(bytRom, lngAddress + &H1A8, 200)
        Dim strFile As String = saveRom(bytRom)
        ' Index -1 leaves no street picked, so the first save below must write nothing.
        Using frm As frmMain = openStreets(bytRom, strFile, -1)
            frm.rbEditMode.PerformClick()
            frm.btnSaveStreet.PerformClick()
            frm.cblStreet.SelectedIndex = 1
            ' Level index 49 stores 50 in slot 1's level at +12; going from 11 to 50 changes only
            ' the low byte.
            frm.cblPKMHL2.SelectedIndex = 49
            ' PKM index 492 stores 493 (index + 1) in slot 6 at +56; going from 306 (&H132) to 493
            ' (&H1ED) changes only byte 56.
            frm.cblPKMR1.SelectedIndex = 492
            ' An empty selection stores 0 in slot 9 at +80, clearing both nonzero bytes of 309
            ' (&H135).
            frm.cblPKMVR1.SelectedIndex = -1
            frm.btnSaveStreet.PerformClick()
        End Using
        ' Streets 0 and 2 on either side must stay untouched.
        Assert.Equal(New Long() {lngAddress + 12, lngAddress + 56, lngAddress + 80, lngAddress + 81}, changedBytes(bytRom, strFile))
        Dim bytAfter() As Byte = File.ReadAllBytes(strFile)
        Assert.Equal(50UI, BitConverter.ToUInt32(bytAfter, lngAddress + 12))
        Assert.Equal(493UI, BitConverter.ToUInt32(bytAfter, lngAddress + 56))
        Assert.Equal(0UI, BitConverter.ToUInt32(bytAfter, lngAddress + 80))
    End Sub

    <Fact>
    Public Sub TestModeThenSaveGivesTwelveEqualSlots()
        Dim bytRom() As Byte = makeRom("POKEMON D")
        Dim lngAddress As Long = streetAddress(False, 5)
        writeStreet(bytRom, lngAddress, 60)
        Dim strFile As String = saveRom(bytRom)
        Using frm As frmMain = openStreets(bytRom, strFile, 5)
            frm.rbEditMode.PerformClick()
            ' Button.PerformClick raises Click only on a control that can be selected, which needs
            ' it visible, so the hidden button is shown first.
            frm.cmdTestMode.Visible = True
            frm.cmdTestMode.PerformClick()
            frm.btnSaveStreet.PerformClick()
        End Using
        Dim bytAfter() As Byte = File.ReadAllBytes(strFile)
        ' The rate is kept, and every slot ends with slot 0's level 10 and PKM 60, including slot
        ' 11, which was empty.
        Assert.Equal(30UI, BitConverter.ToUInt32(bytAfter, lngAddress))
        For k As Integer = 0 To 11
            Assert.Equal(10UI, BitConverter.ToUInt32(bytAfter, lngAddress + 4 + k * 8))
            Assert.Equal(60UI, BitConverter.ToUInt32(bytAfter, lngAddress + 8 + k * 8))
        Next
    End Sub

End Class
