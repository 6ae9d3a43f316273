Imports System.IO
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers attach through Handles clauses. If a different dialog is assigned
    ''' to this field, those handlers move to the new instance.
    ''' </summary>
    Friend WithEvents fDlg As System.Windows.Forms.OpenFileDialog
#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this method by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True. During finalization they
        ' may already have been finalized, so they are not touched on that path.
        If disposing Then
            ' components stays Nothing when the designer adds no component that needs it, which is
            ' why it is checked before the call.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs on both paths, so the form's own handle and resources are released
        ' even when disposing is False.
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' Each WithEvents control field works the same way: replacing the control object at run time
    ''' rewires any Handles-based handlers to the replacement.
    ''' </summary>
    Friend WithEvents btnOpenFile As System.Windows.Forms.Button
    Friend WithEvents tbl1 As System.Windows.Forms.TabControl
    Friend WithEvents thPKMValue As System.Windows.Forms.TabPage
    Friend WithEvents thPKMDistribution As System.Windows.Forms.TabPage
    Friend WithEvents lblRomName As System.Windows.Forms.Label
    Friend WithEvents cblStreet As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cblPKMH2 As System.Windows.Forms.ComboBox
    Friend WithEvents cblPKMH1 As System.Windows.Forms.ComboBox
    Friend WithEvents cblPKMH3 As System.Windows.Forms.ComboBox
    Friend WithEvents cblPKMHL1 As System.Windows.Forms.ComboBox
    Friend WithEvents cblPKMHL2 As System.Windows.Forms.ComboBox
    Friend WithEvents cblPKMHL3 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cblPKMRL1 As System.Windows.Forms.ComboBox
    Friend WithEvents cblPKMRL2 As System.Windows.Forms.ComboBox
    Friend WithEvents cblPKMRL3 As System.Windows.Forms.ComboBox
    Friend WithEvents cblPKMR3 As System.Windows.Forms.ComboBox
    Friend WithEvents cblPKMR2 As System.Windows.Forms.ComboBox
    Friend WithEvents cblPKMR1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cblPKMLL1 As System.Windows.Forms.ComboBox
    Friend WithEvents cblPKMLL2 As System.Windows.Forms.ComboBox
    Friend WithEvents cblPKMLL3 As System.Windows.Forms.ComboBox
    Friend WithEvents cblPKML3 As System.Windows.Forms.ComboBox
    Friend WithEvents cblPKML2 As System.Windows.Forms.ComboBox
    Friend WithEvents cblPKML1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPKMId As System.Windows.Forms.TextBox
    Friend WithEvents txtPKMName As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnSaveStreet As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cblPKMVRL1 As System.Windows.Forms.ComboBox
    Friend WithEvents cblPKMVRL2 As System.Windows.Forms.ComboBox
    Friend WithEvents cblPKMVRL3 As System.Windows.Forms.ComboBox
    Friend WithEvents cblPKMVR3 As System.Windows.Forms.ComboBox
    Friend WithEvents cblPKMVR2 As System.Windows.Forms.ComboBox
    Friend WithEvents cblPKMVR1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents rbBrowseMode As System.Windows.Forms.RadioButton
    Friend WithEvents rbEditMode As System.Windows.Forms.RadioButton
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtFriendShip As System.Windows.Forms.TextBox
    Friend WithEvents txtBExp As System.Windows.Forms.TextBox
    Friend WithEvents txtCPTRate As System.Windows.Forms.TextBox
    Friend WithEvents txtSDEF As System.Windows.Forms.TextBox
    Friend WithEvents txtSATK As System.Windows.Forms.TextBox
    Friend WithEvents txtDEX As System.Windows.Forms.TextBox
    Friend WithEvents txtPDEF As System.Windows.Forms.TextBox
    Friend WithEvents txtPATK As System.Windows.Forms.TextBox
    Friend WithEvents txtHP As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents cblItem2 As System.Windows.Forms.ComboBox
    Friend WithEvents cblItem1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtSAbility1 As System.Windows.Forms.TextBox
    Friend WithEvents txtBGroup1 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtUnknow2 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtUnknow1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSAbility2 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtBGroup2 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents lstPKMName As System.Windows.Forms.ListBox
    Friend WithEvents tpAbout As System.Windows.Forms.TabPage
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents thItemBrowser As System.Windows.Forms.TabPage
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents cblMaxExp As System.Windows.Forms.ComboBox
    Friend WithEvents cblAtt2 As System.Windows.Forms.ComboBox
    Friend WithEvents cblAtt1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents btnToDec As System.Windows.Forms.Button
    Friend WithEvents btnToHEX As System.Windows.Forms.Button
    Friend WithEvents txtHex As System.Windows.Forms.TextBox
    Friend WithEvents txtDec As System.Windows.Forms.TextBox
    Friend WithEvents thItemPrice As System.Windows.Forms.TabPage
    Friend WithEvents lstItemList As System.Windows.Forms.ListBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txtItemData As System.Windows.Forms.TextBox
    Friend WithEvents btnSavePrice As System.Windows.Forms.Button
    Friend WithEvents txtItemPrice As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents txtItemName As System.Windows.Forms.TextBox
    Friend WithEvents txtItemId As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents cmdTestMode As System.Windows.Forms.Button

#End Region

    ''' <summary>
    ''' VER_DIAMOND and VER_PEAL must stay distinct and nonzero, because intVer starts at 0 and so
    ''' matches neither constant until a value is assigned to it.
    ''' </summary>
    Private Const VER_DIAMOND As Integer = 1
    Private Const VER_PEAL As Integer = 2
    Private intVer As Integer
    ''' <summary>
    ''' These arrays are Nothing until they are created with ReDim or an assignment, so indexing one
    ''' before that throws NullReferenceException instead of returning an empty entry.
    ''' </summary>
    Private lngStreetAddress() As Long
    Private lngStreetAddressP() As Long
    Private strStreetName() As String
    ''' <summary>
    ''' These addresses and offsets start at 0 until they are set. Because 0 is a valid stream
    ''' position, an unset value used as a seek target reads from the start of the file instead of
    ''' failing.
    ''' </summary>
    Private lngItem01_Address As Long
    Private lngPKM01_Address As Long
    Private lngAddressOffset As Long
    Private lngSCOffset As Long
    ''' <summary>
    ''' fil, rom_version and rom_file are Nothing until they are assigned, so a member call such as
    ''' Length on one of them throws before then.
    ''' </summary>
    Private fil As String
    ''' <summary>
    ''' intStreetId starts at 0, which is also the first index of a zero-based array. Used as an
    ''' index into strStreetName, a street that was never chosen looks the same as the first street.
    ''' </summary>
    Private intStreetId As Integer
    Private fs As FileStream
    ''' <summary>
    ''' BinaryReader reads multi-byte values in little-endian order. For example, a 16-bit field
    ''' stored as the bytes 34 12 comes back as &amp;H1234.
    ''' </summary>
    Private br As BinaryReader
    ''' <summary>
    ''' values is Nothing until it is assigned, so code that reads its Length or an element must run
    ''' only after the bytes have been loaded.
    ''' </summary>
    Private values() As Byte
    Private rom_version As String
    Private rom_file As String
    Private strItems() As String
    Private strPKMName() As String

End Class
