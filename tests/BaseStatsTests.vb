''' <summary>
''' Builds small ROM images holding hand-made &amp;H2C-byte base-stat records and checks, through
''' frmMain, two things: that picking an entry in lstPKMName fills each field from the right byte of
''' that record, and that btnSave writes back only the bytes of the edited fields. writePKM places
''' each record at PKM01_ADDRESS plus the edition offset plus (id - 1) * &amp;H2C. Every test opens
''' the saved file with openRom before touching any control, and in each case here list index i
''' shows id i + 1.
''' </summary>
Public Class BaseStatsTests

    Private Const PKM01_ADDRESS As Long = &H33B02C

    ' A record whose byte k is bytFirst + k, with valid type, growth and item values.
    Private Shared Sub writePKM(ByVal bytRom() As Byte, ByVal lngOffset As Long, ByVal intId As Integer, ByVal bytFirst As Byte)
        ' Ids count from 1, so id 25 starts 24 * 44 = 1056 bytes past the first record.
        Dim lngAddress As Long = PKM01_ADDRESS + lngOffset + (intId - 1) * &H2C
        For k As Integer = 0 To &H2B
            bytRom(lngAddress + k) = CByte(bytFirst + k)
        Next
        ' Bytes 6 and 7, 12 to 15 and 19 are overwritten after the fill so the type, item and
        ' growth boxes get values they can show: types 10 and 17, item 1 = 300, item 2 = the id,
        ' growth 5.
        bytRom(lngAddress + 6) = 10
        bytRom(lngAddress + 7) = 17
        BitConverter.GetBytes(CUShort(300)).CopyTo(bytRom, lngAddress + 12)
        BitConverter.GetBytes(CUShort(intId)).CopyTo(bytRom, lngAddress + 14)
        bytRom(lngAddress + 19) = 5
    End Sub

    <Fact>
    Public Sub SelectingAPKMShowsItsOwnRecord()
        Dim bytRom() As Byte = makeRom("POKEMON D")
        writePKM(bytRom, 0, 1, 45)
        writePKM(bytRom, 0, 25, 100)
        Using frm As frmMain = openRom(saveRom(bytRom))
            frm.lstPKMName.SelectedIndex = 0
            Assert.Equal("001", frm.txtPKMId.Text)
            Assert.Equal("妙蛙种子", frm.txtPKMName.Text)
            Assert.Equal("45", frm.txtHP.Text)
            ' SDEF is byte 5: 45 + 5 = 50.
            Assert.Equal("50", frm.txtSDEF.Text)
            Assert.Equal("火", frm.cblAtt1.Text)
            Assert.Equal("恶", frm.cblAtt2.Text)
            Assert.Equal("001 大师球", frm.cblItem2.Text)

            frm.lstPKMName.SelectedIndex = 24
            Assert.Equal("025", frm.txtPKMId.Text)
            Assert.Equal("皮卡丘", frm.txtPKMName.Text)
            Assert.Equal("100", frm.txtHP.Text)
            Assert.Equal("101", frm.txtPATK.Text)
            Assert.Equal("102", frm.txtPDEF.Text)
            Assert.Equal("103", frm.txtDEX.Text)
            Assert.Equal("104", frm.txtSATK.Text)
            Assert.Equal("105", frm.txtSDEF.Text)
            ' Bytes 6 and 7 hold the types, so the next plain byte shown is byte 8: 100 + 8 = 108.
            ' Bytes 10 and 11 are not checked.
            Assert.Equal("108", frm.txtCPTRate.Text)
            Assert.Equal("109", frm.txtBExp.Text)
            Assert.Equal("300 雷电石板", frm.cblItem1.Text)
            Assert.Equal("025 厉害伤药", frm.cblItem2.Text)
            Assert.Equal("116", frm.txtUnknow1.Text)
            Assert.Equal("117", frm.txtUnknow2.Text)
            Assert.Equal("118", frm.txtFriendShip.Text)
            ' Byte 19 was set to 5, which the box shows as this experience total.
            Assert.Equal("1250000", frm.cblMaxExp.Text)
            Assert.Equal("120", frm.txtBGroup1.Text)
            Assert.Equal("121", frm.txtBGroup2.Text)
            Assert.Equal("122", frm.txtSAbility1.Text)
            Assert.Equal("123", frm.txtSAbility2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesTheEditedFieldsOfThatRecordOnly()
        Dim bytRom() As Byte = makeRom("POKEMON D")
        writePKM(bytRom, 0, 24, 10)
        writePKM(bytRom, 0, 25, 100)
        writePKM(bytRom, 0, 26, 150)
        Dim strFile As String = saveRom(bytRom)
        Dim lngAddress As Long = PKM01_ADDRESS + 24 * &H2C
        Using frm As frmMain = openRom(strFile)
            ' Saving in edit mode before any entry is picked must write nothing; the byte list
            ' checked below allows changes only inside id 25.
            frm.rbEditMode.PerformClick()
            frm.btnSave.PerformClick()
            frm.lstPKMName.SelectedIndex = 24
            frm.txtHP.Text = "255"
            frm.txtBExp.Text = "0"
            ' Stored as the index itself: byte 7 goes from 17 to 12, while byte 6 keeps 10.
            frm.cblAtt2.SelectedIndex = 12
            ' Item index 1 writes 1 over 300 (&H012C), so both little-endian bytes 12 and 13
            ' change.
            frm.cblItem1.SelectedIndex = 1
            frm.txtFriendShip.Text = "70"
            ' Index 0 differs from the growth value 5, so byte 19 changes; its new value is not
            ' checked.
            frm.cblMaxExp.SelectedIndex = 0
            frm.btnSave.PerformClick()
        End Using
        ' Fields left alone must write back the bytes they were read from, and ids 24 and 26 must
        ' stay untouched.
        Assert.Equal(New Long() {lngAddress, lngAddress + 7, lngAddress + 9, lngAddress + 12, lngAddress + 13, lngAddress + 18, lngAddress + 19}, changedBytes(bytRom, strFile))
        Dim bytAfter() As Byte = File.ReadAllBytes(strFile)
        Assert.Equal(255, bytAfter(lngAddress))
        Assert.Equal(12, bytAfter(lngAddress + 7))
        Assert.Equal(1, BitConverter.ToUInt16(bytAfter, lngAddress + 12))
        Assert.Equal(70, bytAfter(lngAddress + 18))
    End Sub

    <Fact>
    Public Sub SCConvertedRomShowsTheShiftedRecord()
        ' The title at &H200 marks the SC-converted Pearl layout. A record at the unshifted
        ' address holds HP 1, so reading from there would fail the asserts.
        Dim bytRom() As Byte = makeRom("POKEMON P", &H200)
        writePKM(bytRom, 0, 2, 1)
        writePKM(bytRom, &H200, 2, 60)
        Using frm As frmMain = openRom(saveRom(bytRom))
            frm.lstPKMName.SelectedIndex = 1
            Assert.Equal("60", frm.txtHP.Text)
            ' SAbility2 is byte 23: 60 + 23 = 83.
            Assert.Equal("83", frm.txtSAbility2.Text)
        End Using
    End Sub

End Class
