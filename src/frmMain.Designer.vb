Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.fDlg = New System.Windows.Forms.OpenFileDialog
        Me.btnOpenFile = New System.Windows.Forms.Button
        Me.tbl1 = New System.Windows.Forms.TabControl
        Me.thPKMValue = New System.Windows.Forms.TabPage
        Me.Label54 = New System.Windows.Forms.Label
        Me.lstPKMName = New System.Windows.Forms.ListBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.cblAtt2 = New System.Windows.Forms.ComboBox
        Me.cblAtt1 = New System.Windows.Forms.ComboBox
        Me.cblMaxExp = New System.Windows.Forms.ComboBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.txtSAbility2 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.txtBGroup2 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtUnknow2 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtUnknow1 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.cblItem2 = New System.Windows.Forms.ComboBox
        Me.cblItem1 = New System.Windows.Forms.ComboBox
        Me.txtSAbility1 = New System.Windows.Forms.TextBox
        Me.txtBGroup1 = New System.Windows.Forms.TextBox
        Me.txtFriendShip = New System.Windows.Forms.TextBox
        Me.txtBExp = New System.Windows.Forms.TextBox
        Me.txtCPTRate = New System.Windows.Forms.TextBox
        Me.txtSDEF = New System.Windows.Forms.TextBox
        Me.txtSATK = New System.Windows.Forms.TextBox
        Me.txtDEX = New System.Windows.Forms.TextBox
        Me.txtPDEF = New System.Windows.Forms.TextBox
        Me.txtPATK = New System.Windows.Forms.TextBox
        Me.txtHP = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.btnSave = New System.Windows.Forms.Button
        Me.txtPKMName = New System.Windows.Forms.TextBox
        Me.txtPKMId = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.thPKMDistribution = New System.Windows.Forms.TabPage
        Me.cmdTestMode = New System.Windows.Forms.Button
        Me.Label55 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.cblPKMVRL1 = New System.Windows.Forms.ComboBox
        Me.cblPKMVRL2 = New System.Windows.Forms.ComboBox
        Me.cblPKMVRL3 = New System.Windows.Forms.ComboBox
        Me.cblPKMVR3 = New System.Windows.Forms.ComboBox
        Me.cblPKMVR2 = New System.Windows.Forms.ComboBox
        Me.cblPKMVR1 = New System.Windows.Forms.ComboBox
        Me.btnSaveStreet = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.cblPKMRL1 = New System.Windows.Forms.ComboBox
        Me.cblPKMRL2 = New System.Windows.Forms.ComboBox
        Me.cblPKMRL3 = New System.Windows.Forms.ComboBox
        Me.cblPKMR3 = New System.Windows.Forms.ComboBox
        Me.cblPKMR2 = New System.Windows.Forms.ComboBox
        Me.cblPKMR1 = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.cblPKMLL1 = New System.Windows.Forms.ComboBox
        Me.cblPKMLL2 = New System.Windows.Forms.ComboBox
        Me.cblPKMLL3 = New System.Windows.Forms.ComboBox
        Me.cblPKML3 = New System.Windows.Forms.ComboBox
        Me.cblPKML2 = New System.Windows.Forms.ComboBox
        Me.cblPKML1 = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cblPKMHL1 = New System.Windows.Forms.ComboBox
        Me.cblPKMHL2 = New System.Windows.Forms.ComboBox
        Me.cblPKMHL3 = New System.Windows.Forms.ComboBox
        Me.cblPKMH3 = New System.Windows.Forms.ComboBox
        Me.cblPKMH2 = New System.Windows.Forms.ComboBox
        Me.cblPKMH1 = New System.Windows.Forms.ComboBox
        Me.cblStreet = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.thItemPrice = New System.Windows.Forms.TabPage
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.txtItemName = New System.Windows.Forms.TextBox
        Me.txtItemId = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.txtItemData = New System.Windows.Forms.TextBox
        Me.btnSavePrice = New System.Windows.Forms.Button
        Me.txtItemPrice = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.lstItemList = New System.Windows.Forms.ListBox
        Me.thItemBrowser = New System.Windows.Forms.TabPage
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.tpAbout = New System.Windows.Forms.TabPage
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.lblRomName = New System.Windows.Forms.Label
        Me.rbBrowseMode = New System.Windows.Forms.RadioButton
        Me.rbEditMode = New System.Windows.Forms.RadioButton
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.btnToDec = New System.Windows.Forms.Button
        Me.btnToHEX = New System.Windows.Forms.Button
        Me.txtHex = New System.Windows.Forms.TextBox
        Me.txtDec = New System.Windows.Forms.TextBox
        Me.tbl1.SuspendLayout()
        Me.thPKMValue.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.thPKMDistribution.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.thItemPrice.SuspendLayout()
        Me.thItemBrowser.SuspendLayout()
        Me.tpAbout.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'fDlg
        '
        Me.fDlg.Filter = "NDS ROM 文件(*.nds),经SC软件转换后的ROM(*.dsq)|*.nds; *.dsq|All files (*.*)|*.*"
        '
        'btnOpenFile
        '
        Me.btnOpenFile.Location = New System.Drawing.Point(12, 59)
        Me.btnOpenFile.Name = "btnOpenFile"
        Me.btnOpenFile.Size = New System.Drawing.Size(75, 23)
        Me.btnOpenFile.TabIndex = 0
        Me.btnOpenFile.Text = "打开ROM"
        '
        'tbl1
        '
        Me.tbl1.Controls.Add(Me.thPKMValue)
        Me.tbl1.Controls.Add(Me.thPKMDistribution)
        Me.tbl1.Controls.Add(Me.thItemPrice)
        Me.tbl1.Controls.Add(Me.thItemBrowser)
        Me.tbl1.Controls.Add(Me.tpAbout)
        Me.tbl1.Location = New System.Drawing.Point(12, 88)
        Me.tbl1.Name = "tbl1"
        Me.tbl1.SelectedIndex = 0
        Me.tbl1.Size = New System.Drawing.Size(694, 468)
        Me.tbl1.TabIndex = 2
        '
        'thPKMValue
        '
        Me.thPKMValue.Controls.Add(Me.Label54)
        Me.thPKMValue.Controls.Add(Me.lstPKMName)
        Me.thPKMValue.Controls.Add(Me.GroupBox5)
        Me.thPKMValue.Controls.Add(Me.Label28)
        Me.thPKMValue.Controls.Add(Me.Label27)
        Me.thPKMValue.Controls.Add(Me.btnSave)
        Me.thPKMValue.Controls.Add(Me.txtPKMName)
        Me.thPKMValue.Controls.Add(Me.txtPKMId)
        Me.thPKMValue.Controls.Add(Me.Label2)
        Me.thPKMValue.Location = New System.Drawing.Point(4, 21)
        Me.thPKMValue.Name = "thPKMValue"
        Me.thPKMValue.Padding = New System.Windows.Forms.Padding(3)
        Me.thPKMValue.Size = New System.Drawing.Size(686, 443)
        Me.thPKMValue.TabIndex = 0
        Me.thPKMValue.Text = "修改种族值信息"
        Me.thPKMValue.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(271, 21)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(239, 12)
        Me.Label54.TabIndex = 9
        Me.Label54.Text = "<--每修改一个宝贝信息后按此按钮保存更改"
        '
        'lstPKMName
        '
        Me.lstPKMName.FormattingEnabled = True
        Me.lstPKMName.ItemHeight = 12
        Me.lstPKMName.Location = New System.Drawing.Point(6, 42)
        Me.lstPKMName.Name = "lstPKMName"
        Me.lstPKMName.Size = New System.Drawing.Size(104, 388)
        Me.lstPKMName.TabIndex = 8
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cblAtt2)
        Me.GroupBox5.Controls.Add(Me.cblAtt1)
        Me.GroupBox5.Controls.Add(Me.cblMaxExp)
        Me.GroupBox5.Controls.Add(Me.Label53)
        Me.GroupBox5.Controls.Add(Me.Label52)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Controls.Add(Me.txtSAbility2)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.txtBGroup2)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.txtUnknow2)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.txtUnknow1)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.cblItem2)
        Me.GroupBox5.Controls.Add(Me.cblItem1)
        Me.GroupBox5.Controls.Add(Me.txtSAbility1)
        Me.GroupBox5.Controls.Add(Me.txtBGroup1)
        Me.GroupBox5.Controls.Add(Me.txtFriendShip)
        Me.GroupBox5.Controls.Add(Me.txtBExp)
        Me.GroupBox5.Controls.Add(Me.txtCPTRate)
        Me.GroupBox5.Controls.Add(Me.txtSDEF)
        Me.GroupBox5.Controls.Add(Me.txtSATK)
        Me.GroupBox5.Controls.Add(Me.txtDEX)
        Me.GroupBox5.Controls.Add(Me.txtPDEF)
        Me.GroupBox5.Controls.Add(Me.txtPATK)
        Me.GroupBox5.Controls.Add(Me.txtHP)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.Label33)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Location = New System.Drawing.Point(116, 96)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(564, 334)
        Me.GroupBox5.TabIndex = 7
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "种族值信息"
        '
        'cblAtt2
        '
        Me.cblAtt2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblAtt2.FormattingEnabled = True
        Me.cblAtt2.Location = New System.Drawing.Point(271, 89)
        Me.cblAtt2.Name = "cblAtt2"
        Me.cblAtt2.Size = New System.Drawing.Size(100, 20)
        Me.cblAtt2.TabIndex = 51
        '
        'cblAtt1
        '
        Me.cblAtt1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblAtt1.FormattingEnabled = True
        Me.cblAtt1.Location = New System.Drawing.Point(74, 89)
        Me.cblAtt1.Name = "cblAtt1"
        Me.cblAtt1.Size = New System.Drawing.Size(100, 20)
        Me.cblAtt1.TabIndex = 50
        '
        'cblMaxExp
        '
        Me.cblMaxExp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblMaxExp.FormattingEnabled = True
        Me.cblMaxExp.Location = New System.Drawing.Point(271, 212)
        Me.cblMaxExp.Name = "cblMaxExp"
        Me.cblMaxExp.Size = New System.Drawing.Size(98, 20)
        Me.cblMaxExp.TabIndex = 49
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(77, 17)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(371, 12)
        Me.Label53.TabIndex = 48
        Me.Label53.Text = "注意:本页所有可修改部分的数值请填入0-255之间的数值,否则会出错"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(81, -13)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(47, 12)
        Me.Label52.TabIndex = 9
        Me.Label52.Text = "Label52"
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(226, 165)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(329, 44)
        Me.Label51.TabIndex = 47
        Me.Label51.Text = "Tip:如果携带物品1和2相同，则野生怪100%携带此物品" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "否则：野生怪有50%机会携带物品1， 5%机会携带物品2"
        '
        'txtSAbility2
        '
        Me.txtSAbility2.Location = New System.Drawing.Point(271, 276)
        Me.txtSAbility2.Name = "txtSAbility2"
        Me.txtSAbility2.ReadOnly = True
        Me.txtSAbility2.Size = New System.Drawing.Size(100, 21)
        Me.txtSAbility2.TabIndex = 46
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(207, 279)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(35, 12)
        Me.Label48.TabIndex = 45
        Me.Label48.Text = "特性2"
        '
        'txtBGroup2
        '
        Me.txtBGroup2.Location = New System.Drawing.Point(271, 239)
        Me.txtBGroup2.Name = "txtBGroup2"
        Me.txtBGroup2.ReadOnly = True
        Me.txtBGroup2.Size = New System.Drawing.Size(100, 21)
        Me.txtBGroup2.TabIndex = 44
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(195, 242)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(47, 12)
        Me.Label47.TabIndex = 43
        Me.Label47.Text = "生蛋组2"
        '
        'txtUnknow2
        '
        Me.txtUnknow2.Location = New System.Drawing.Point(455, 239)
        Me.txtUnknow2.Name = "txtUnknow2"
        Me.txtUnknow2.ReadOnly = True
        Me.txtUnknow2.Size = New System.Drawing.Size(67, 21)
        Me.txtUnknow2.TabIndex = 42
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(386, 242)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(53, 12)
        Me.Label46.TabIndex = 41
        Me.Label46.Text = "未知内容"
        '
        'txtUnknow1
        '
        Me.txtUnknow1.Location = New System.Drawing.Point(455, 212)
        Me.txtUnknow1.Name = "txtUnknow1"
        Me.txtUnknow1.ReadOnly = True
        Me.txtUnknow1.Size = New System.Drawing.Size(67, 21)
        Me.txtUnknow1.TabIndex = 40
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(386, 215)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(53, 12)
        Me.Label37.TabIndex = 39
        Me.Label37.Text = "未知内容"
        '
        'cblItem2
        '
        Me.cblItem2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblItem2.FormattingEnabled = True
        Me.cblItem2.Location = New System.Drawing.Point(271, 142)
        Me.cblItem2.Name = "cblItem2"
        Me.cblItem2.Size = New System.Drawing.Size(286, 20)
        Me.cblItem2.TabIndex = 38
        '
        'cblItem1
        '
        Me.cblItem1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblItem1.FormattingEnabled = True
        Me.cblItem1.Location = New System.Drawing.Point(271, 116)
        Me.cblItem1.Name = "cblItem1"
        Me.cblItem1.Size = New System.Drawing.Size(286, 20)
        Me.cblItem1.TabIndex = 37
        '
        'txtSAbility1
        '
        Me.txtSAbility1.Location = New System.Drawing.Point(74, 276)
        Me.txtSAbility1.Name = "txtSAbility1"
        Me.txtSAbility1.ReadOnly = True
        Me.txtSAbility1.Size = New System.Drawing.Size(100, 21)
        Me.txtSAbility1.TabIndex = 36
        '
        'txtBGroup1
        '
        Me.txtBGroup1.Location = New System.Drawing.Point(74, 239)
        Me.txtBGroup1.Name = "txtBGroup1"
        Me.txtBGroup1.ReadOnly = True
        Me.txtBGroup1.Size = New System.Drawing.Size(100, 21)
        Me.txtBGroup1.TabIndex = 35
        '
        'txtFriendShip
        '
        Me.txtFriendShip.Location = New System.Drawing.Point(72, 212)
        Me.txtFriendShip.Name = "txtFriendShip"
        Me.txtFriendShip.Size = New System.Drawing.Size(100, 21)
        Me.txtFriendShip.TabIndex = 33
        '
        'txtBExp
        '
        Me.txtBExp.Location = New System.Drawing.Point(74, 116)
        Me.txtBExp.Name = "txtBExp"
        Me.txtBExp.Size = New System.Drawing.Size(100, 21)
        Me.txtBExp.TabIndex = 32
        '
        'txtCPTRate
        '
        Me.txtCPTRate.Location = New System.Drawing.Point(457, 89)
        Me.txtCPTRate.Name = "txtCPTRate"
        Me.txtCPTRate.Size = New System.Drawing.Size(100, 21)
        Me.txtCPTRate.TabIndex = 31
        '
        'txtSDEF
        '
        Me.txtSDEF.Location = New System.Drawing.Point(457, 62)
        Me.txtSDEF.Name = "txtSDEF"
        Me.txtSDEF.Size = New System.Drawing.Size(100, 21)
        Me.txtSDEF.TabIndex = 28
        '
        'txtSATK
        '
        Me.txtSATK.Location = New System.Drawing.Point(271, 62)
        Me.txtSATK.Name = "txtSATK"
        Me.txtSATK.Size = New System.Drawing.Size(100, 21)
        Me.txtSATK.TabIndex = 27
        '
        'txtDEX
        '
        Me.txtDEX.Location = New System.Drawing.Point(74, 62)
        Me.txtDEX.Name = "txtDEX"
        Me.txtDEX.Size = New System.Drawing.Size(100, 21)
        Me.txtDEX.TabIndex = 26
        '
        'txtPDEF
        '
        Me.txtPDEF.Location = New System.Drawing.Point(457, 35)
        Me.txtPDEF.Name = "txtPDEF"
        Me.txtPDEF.Size = New System.Drawing.Size(100, 21)
        Me.txtPDEF.TabIndex = 25
        '
        'txtPATK
        '
        Me.txtPATK.Location = New System.Drawing.Point(271, 35)
        Me.txtPATK.Name = "txtPATK"
        Me.txtPATK.Size = New System.Drawing.Size(100, 21)
        Me.txtPATK.TabIndex = 24
        '
        'txtHP
        '
        Me.txtHP.Location = New System.Drawing.Point(74, 35)
        Me.txtHP.Name = "txtHP"
        Me.txtHP.Size = New System.Drawing.Size(100, 21)
        Me.txtHP.TabIndex = 23
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(5, 279)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(35, 12)
        Me.Label45.TabIndex = 22
        Me.Label45.Text = "特性1"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(5, 242)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(47, 12)
        Me.Label44.TabIndex = 21
        Me.Label44.Text = "生蛋组1"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(182, 215)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(83, 12)
        Me.Label43.TabIndex = 20
        Me.Label43.Text = "100级时总经验"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(3, 215)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(65, 12)
        Me.Label42.TabIndex = 19
        Me.Label42.Text = "初始亲密度"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(196, 145)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(59, 12)
        Me.Label41.TabIndex = 18
        Me.Label41.Text = "携带物品2"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(195, 119)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(59, 12)
        Me.Label40.TabIndex = 17
        Me.Label40.Text = "携带物品1"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 119)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(53, 12)
        Me.Label39.TabIndex = 16
        Me.Label39.Text = "基础经验"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(386, 92)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(41, 12)
        Me.Label38.TabIndex = 15
        Me.Label38.Text = "捕获度"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(195, 92)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(35, 12)
        Me.Label36.TabIndex = 13
        Me.Label36.Text = "属性2"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(5, 92)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(35, 12)
        Me.Label35.TabIndex = 12
        Me.Label35.Text = "属性1"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(386, 65)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(29, 12)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "特防"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(195, 65)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(29, 12)
        Me.Label33.TabIndex = 10
        Me.Label33.Text = "特攻"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(5, 65)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(29, 12)
        Me.Label32.TabIndex = 9
        Me.Label32.Text = "敏捷"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(5, 38)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(17, 12)
        Me.Label31.TabIndex = 8
        Me.Label31.Text = "HP"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(386, 38)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(53, 12)
        Me.Label30.TabIndex = 7
        Me.Label30.Text = "物理防御"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(195, 38)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(53, 12)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "物理攻击"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(342, 65)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 12)
        Me.Label28.TabIndex = 6
        Me.Label28.Text = "名称"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(121, 62)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 12)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "编号"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(190, 16)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "保存修改"
        '
        'txtPKMName
        '
        Me.txtPKMName.Location = New System.Drawing.Point(387, 59)
        Me.txtPKMName.Name = "txtPKMName"
        Me.txtPKMName.ReadOnly = True
        Me.txtPKMName.Size = New System.Drawing.Size(121, 21)
        Me.txtPKMName.TabIndex = 3
        '
        'txtPKMId
        '
        Me.txtPKMId.Location = New System.Drawing.Point(190, 59)
        Me.txtPKMId.Name = "txtPKMId"
        Me.txtPKMId.ReadOnly = True
        Me.txtPKMId.Size = New System.Drawing.Size(121, 21)
        Me.txtPKMId.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(137, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "神气宝贝（编号，名称）"
        '
        'thPKMDistribution
        '
        Me.thPKMDistribution.Controls.Add(Me.cmdTestMode)
        Me.thPKMDistribution.Controls.Add(Me.Label55)
        Me.thPKMDistribution.Controls.Add(Me.GroupBox4)
        Me.thPKMDistribution.Controls.Add(Me.btnSaveStreet)
        Me.thPKMDistribution.Controls.Add(Me.GroupBox3)
        Me.thPKMDistribution.Controls.Add(Me.GroupBox2)
        Me.thPKMDistribution.Controls.Add(Me.GroupBox1)
        Me.thPKMDistribution.Controls.Add(Me.cblStreet)
        Me.thPKMDistribution.Controls.Add(Me.Label1)
        Me.thPKMDistribution.Location = New System.Drawing.Point(4, 21)
        Me.thPKMDistribution.Name = "thPKMDistribution"
        Me.thPKMDistribution.Padding = New System.Windows.Forms.Padding(3)
        Me.thPKMDistribution.Size = New System.Drawing.Size(686, 443)
        Me.thPKMDistribution.TabIndex = 1
        Me.thPKMDistribution.Text = "修改神气宝贝分布信息"
        Me.thPKMDistribution.UseVisualStyleBackColor = True
        '
        'cmdTestMode
        '
        Me.cmdTestMode.Location = New System.Drawing.Point(360, 32)
        Me.cmdTestMode.Name = "cmdTestMode"
        Me.cmdTestMode.Size = New System.Drawing.Size(75, 23)
        Me.cmdTestMode.TabIndex = 11
        Me.cmdTestMode.Text = "测试模式"
        Me.cmdTestMode.UseVisualStyleBackColor = True
        Me.cmdTestMode.Visible = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(327, 17)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(299, 12)
        Me.Label55.TabIndex = 10
        Me.Label55.Text = "<--每修改一条道路的宝贝分布信息后按此按钮保存更改"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.cblPKMVRL1)
        Me.GroupBox4.Controls.Add(Me.cblPKMVRL2)
        Me.GroupBox4.Controls.Add(Me.cblPKMVRL3)
        Me.GroupBox4.Controls.Add(Me.cblPKMVR3)
        Me.GroupBox4.Controls.Add(Me.cblPKMVR2)
        Me.GroupBox4.Controls.Add(Me.cblPKMVR1)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 318)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(674, 68)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "出现率较稀少的3种神气宝贝"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(79, 27)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(119, 12)
        Me.Label25.TabIndex = 13
        Me.Label25.Text = "神气宝贝(编号,名称)"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(26, 27)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 12)
        Me.Label26.TabIndex = 12
        Me.Label26.Text = "等级"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(544, 26)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(119, 12)
        Me.Label23.TabIndex = 11
        Me.Label23.Text = "神气宝贝(编号,名称)"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(485, 27)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(29, 12)
        Me.Label24.TabIndex = 10
        Me.Label24.Text = "等级"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(310, 26)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(119, 12)
        Me.Label21.TabIndex = 9
        Me.Label21.Text = "神气宝贝(编号,名称)"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(238, 27)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(29, 12)
        Me.Label22.TabIndex = 8
        Me.Label22.Text = "等级"
        '
        'cblPKMVRL1
        '
        Me.cblPKMVRL1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKMVRL1.FormattingEnabled = True
        Me.cblPKMVRL1.Location = New System.Drawing.Point(6, 42)
        Me.cblPKMVRL1.Name = "cblPKMVRL1"
        Me.cblPKMVRL1.Size = New System.Drawing.Size(59, 20)
        Me.cblPKMVRL1.TabIndex = 5
        '
        'cblPKMVRL2
        '
        Me.cblPKMVRL2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKMVRL2.FormattingEnabled = True
        Me.cblPKMVRL2.Location = New System.Drawing.Point(235, 41)
        Me.cblPKMVRL2.Name = "cblPKMVRL2"
        Me.cblPKMVRL2.Size = New System.Drawing.Size(53, 20)
        Me.cblPKMVRL2.TabIndex = 4
        '
        'cblPKMVRL3
        '
        Me.cblPKMVRL3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKMVRL3.FormattingEnabled = True
        Me.cblPKMVRL3.Location = New System.Drawing.Point(469, 42)
        Me.cblPKMVRL3.Name = "cblPKMVRL3"
        Me.cblPKMVRL3.Size = New System.Drawing.Size(67, 20)
        Me.cblPKMVRL3.TabIndex = 3
        '
        'cblPKMVR3
        '
        Me.cblPKMVR3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKMVR3.FormattingEnabled = True
        Me.cblPKMVR3.Location = New System.Drawing.Point(542, 42)
        Me.cblPKMVR3.Name = "cblPKMVR3"
        Me.cblPKMVR3.Size = New System.Drawing.Size(121, 20)
        Me.cblPKMVR3.TabIndex = 2
        '
        'cblPKMVR2
        '
        Me.cblPKMVR2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKMVR2.FormattingEnabled = True
        Me.cblPKMVR2.Location = New System.Drawing.Point(303, 41)
        Me.cblPKMVR2.Name = "cblPKMVR2"
        Me.cblPKMVR2.Size = New System.Drawing.Size(121, 20)
        Me.cblPKMVR2.TabIndex = 1
        '
        'cblPKMVR1
        '
        Me.cblPKMVR1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKMVR1.FormattingEnabled = True
        Me.cblPKMVR1.Location = New System.Drawing.Point(71, 42)
        Me.cblPKMVR1.Name = "cblPKMVR1"
        Me.cblPKMVR1.Size = New System.Drawing.Size(121, 20)
        Me.cblPKMVR1.TabIndex = 0
        '
        'btnSaveStreet
        '
        Me.btnSaveStreet.Location = New System.Drawing.Point(246, 12)
        Me.btnSaveStreet.Name = "btnSaveStreet"
        Me.btnSaveStreet.Size = New System.Drawing.Size(75, 23)
        Me.btnSaveStreet.TabIndex = 5
        Me.btnSaveStreet.Text = "保存修改"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.cblPKMRL1)
        Me.GroupBox3.Controls.Add(Me.cblPKMRL2)
        Me.GroupBox3.Controls.Add(Me.cblPKMRL3)
        Me.GroupBox3.Controls.Add(Me.cblPKMR3)
        Me.GroupBox3.Controls.Add(Me.cblPKMR2)
        Me.GroupBox3.Controls.Add(Me.cblPKMR1)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 224)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(674, 68)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "出现率较低的3种神气宝贝"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(79, 27)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(119, 12)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "神气宝贝(编号,名称)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(26, 27)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 12)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "等级"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(544, 28)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(119, 12)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "神气宝贝(编号,名称)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(485, 28)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 12)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "等级"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(310, 28)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(119, 12)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "神气宝贝(编号,名称)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(243, 28)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 12)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "等级"
        '
        'cblPKMRL1
        '
        Me.cblPKMRL1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKMRL1.FormattingEnabled = True
        Me.cblPKMRL1.Location = New System.Drawing.Point(6, 42)
        Me.cblPKMRL1.Name = "cblPKMRL1"
        Me.cblPKMRL1.Size = New System.Drawing.Size(59, 20)
        Me.cblPKMRL1.TabIndex = 5
        '
        'cblPKMRL2
        '
        Me.cblPKMRL2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKMRL2.FormattingEnabled = True
        Me.cblPKMRL2.Location = New System.Drawing.Point(240, 42)
        Me.cblPKMRL2.Name = "cblPKMRL2"
        Me.cblPKMRL2.Size = New System.Drawing.Size(53, 20)
        Me.cblPKMRL2.TabIndex = 4
        '
        'cblPKMRL3
        '
        Me.cblPKMRL3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKMRL3.FormattingEnabled = True
        Me.cblPKMRL3.Location = New System.Drawing.Point(469, 42)
        Me.cblPKMRL3.Name = "cblPKMRL3"
        Me.cblPKMRL3.Size = New System.Drawing.Size(67, 20)
        Me.cblPKMRL3.TabIndex = 3
        '
        'cblPKMR3
        '
        Me.cblPKMR3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKMR3.FormattingEnabled = True
        Me.cblPKMR3.Location = New System.Drawing.Point(542, 42)
        Me.cblPKMR3.Name = "cblPKMR3"
        Me.cblPKMR3.Size = New System.Drawing.Size(121, 20)
        Me.cblPKMR3.TabIndex = 2
        '
        'cblPKMR2
        '
        Me.cblPKMR2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKMR2.FormattingEnabled = True
        Me.cblPKMR2.Location = New System.Drawing.Point(308, 42)
        Me.cblPKMR2.Name = "cblPKMR2"
        Me.cblPKMR2.Size = New System.Drawing.Size(121, 20)
        Me.cblPKMR2.TabIndex = 1
        '
        'cblPKMR1
        '
        Me.cblPKMR1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKMR1.FormattingEnabled = True
        Me.cblPKMR1.Location = New System.Drawing.Point(71, 42)
        Me.cblPKMR1.Name = "cblPKMR1"
        Me.cblPKMR1.Size = New System.Drawing.Size(121, 20)
        Me.cblPKMR1.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.cblPKMLL1)
        Me.GroupBox2.Controls.Add(Me.cblPKMLL2)
        Me.GroupBox2.Controls.Add(Me.cblPKMLL3)
        Me.GroupBox2.Controls.Add(Me.cblPKML3)
        Me.GroupBox2.Controls.Add(Me.cblPKML2)
        Me.GroupBox2.Controls.Add(Me.cblPKML1)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 140)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(674, 68)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "出现率普通的3种神气宝贝"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(540, 27)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(119, 12)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "神气宝贝(编号,名称)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(485, 27)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 12)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "等级"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(79, 27)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(119, 12)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "神气宝贝(编号,名称)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(26, 27)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 12)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "等级"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(310, 28)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(119, 12)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "神气宝贝(编号,名称)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(243, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 12)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "等级"
        '
        'cblPKMLL1
        '
        Me.cblPKMLL1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKMLL1.FormattingEnabled = True
        Me.cblPKMLL1.Location = New System.Drawing.Point(5, 42)
        Me.cblPKMLL1.Name = "cblPKMLL1"
        Me.cblPKMLL1.Size = New System.Drawing.Size(59, 20)
        Me.cblPKMLL1.TabIndex = 5
        '
        'cblPKMLL2
        '
        Me.cblPKMLL2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKMLL2.FormattingEnabled = True
        Me.cblPKMLL2.Location = New System.Drawing.Point(240, 42)
        Me.cblPKMLL2.Name = "cblPKMLL2"
        Me.cblPKMLL2.Size = New System.Drawing.Size(53, 20)
        Me.cblPKMLL2.TabIndex = 4
        '
        'cblPKMLL3
        '
        Me.cblPKMLL3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKMLL3.FormattingEnabled = True
        Me.cblPKMLL3.Location = New System.Drawing.Point(469, 42)
        Me.cblPKMLL3.Name = "cblPKMLL3"
        Me.cblPKMLL3.Size = New System.Drawing.Size(67, 20)
        Me.cblPKMLL3.TabIndex = 3
        '
        'cblPKML3
        '
        Me.cblPKML3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKML3.FormattingEnabled = True
        Me.cblPKML3.Location = New System.Drawing.Point(542, 42)
        Me.cblPKML3.Name = "cblPKML3"
        Me.cblPKML3.Size = New System.Drawing.Size(121, 20)
        Me.cblPKML3.TabIndex = 2
        '
        'cblPKML2
        '
        Me.cblPKML2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKML2.FormattingEnabled = True
        Me.cblPKML2.Location = New System.Drawing.Point(308, 42)
        Me.cblPKML2.Name = "cblPKML2"
        Me.cblPKML2.Size = New System.Drawing.Size(121, 20)
        Me.cblPKML2.TabIndex = 1
        '
        'cblPKML1
        '
        Me.cblPKML1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKML1.FormattingEnabled = True
        Me.cblPKML1.Location = New System.Drawing.Point(77, 42)
        Me.cblPKML1.Name = "cblPKML1"
        Me.cblPKML1.Size = New System.Drawing.Size(121, 20)
        Me.cblPKML1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cblPKMHL1)
        Me.GroupBox1.Controls.Add(Me.cblPKMHL2)
        Me.GroupBox1.Controls.Add(Me.cblPKMHL3)
        Me.GroupBox1.Controls.Add(Me.cblPKMH3)
        Me.GroupBox1.Controls.Add(Me.cblPKMH2)
        Me.GroupBox1.Controls.Add(Me.cblPKMH1)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 49)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(673, 68)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "出现率较高的3种神气宝贝"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(543, 27)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(119, 12)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "神气宝贝(编号,名称)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(484, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "等级"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(309, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(119, 12)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "神气宝贝(编号,名称)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(242, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "等级"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(78, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 12)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "神气宝贝(编号,名称)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(25, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "等级"
        '
        'cblPKMHL1
        '
        Me.cblPKMHL1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKMHL1.FormattingEnabled = True
        Me.cblPKMHL1.Location = New System.Drawing.Point(11, 42)
        Me.cblPKMHL1.Name = "cblPKMHL1"
        Me.cblPKMHL1.Size = New System.Drawing.Size(59, 20)
        Me.cblPKMHL1.TabIndex = 5
        '
        'cblPKMHL2
        '
        Me.cblPKMHL2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKMHL2.FormattingEnabled = True
        Me.cblPKMHL2.Location = New System.Drawing.Point(239, 42)
        Me.cblPKMHL2.Name = "cblPKMHL2"
        Me.cblPKMHL2.Size = New System.Drawing.Size(53, 20)
        Me.cblPKMHL2.TabIndex = 4
        '
        'cblPKMHL3
        '
        Me.cblPKMHL3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKMHL3.FormattingEnabled = True
        Me.cblPKMHL3.Location = New System.Drawing.Point(468, 42)
        Me.cblPKMHL3.Name = "cblPKMHL3"
        Me.cblPKMHL3.Size = New System.Drawing.Size(67, 20)
        Me.cblPKMHL3.TabIndex = 3
        '
        'cblPKMH3
        '
        Me.cblPKMH3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKMH3.FormattingEnabled = True
        Me.cblPKMH3.Location = New System.Drawing.Point(541, 42)
        Me.cblPKMH3.Name = "cblPKMH3"
        Me.cblPKMH3.Size = New System.Drawing.Size(121, 20)
        Me.cblPKMH3.TabIndex = 2
        '
        'cblPKMH2
        '
        Me.cblPKMH2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKMH2.FormattingEnabled = True
        Me.cblPKMH2.Location = New System.Drawing.Point(307, 42)
        Me.cblPKMH2.Name = "cblPKMH2"
        Me.cblPKMH2.Size = New System.Drawing.Size(121, 20)
        Me.cblPKMH2.TabIndex = 1
        '
        'cblPKMH1
        '
        Me.cblPKMH1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblPKMH1.FormattingEnabled = True
        Me.cblPKMH1.Location = New System.Drawing.Point(76, 42)
        Me.cblPKMH1.Name = "cblPKMH1"
        Me.cblPKMH1.Size = New System.Drawing.Size(121, 20)
        Me.cblPKMH1.TabIndex = 0
        '
        'cblStreet
        '
        Me.cblStreet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cblStreet.FormattingEnabled = True
        Me.cblStreet.Location = New System.Drawing.Point(50, 12)
        Me.cblStreet.Name = "cblStreet"
        Me.cblStreet.Size = New System.Drawing.Size(154, 20)
        Me.cblStreet.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "街道"
        '
        'thItemPrice
        '
        Me.thItemPrice.Controls.Add(Me.Label63)
        Me.thItemPrice.Controls.Add(Me.Label62)
        Me.thItemPrice.Controls.Add(Me.txtItemName)
        Me.thItemPrice.Controls.Add(Me.txtItemId)
        Me.thItemPrice.Controls.Add(Me.Label61)
        Me.thItemPrice.Controls.Add(Me.Label60)
        Me.thItemPrice.Controls.Add(Me.txtItemData)
        Me.thItemPrice.Controls.Add(Me.btnSavePrice)
        Me.thItemPrice.Controls.Add(Me.txtItemPrice)
        Me.thItemPrice.Controls.Add(Me.Label59)
        Me.thItemPrice.Controls.Add(Me.Label58)
        Me.thItemPrice.Controls.Add(Me.lstItemList)
        Me.thItemPrice.Location = New System.Drawing.Point(4, 21)
        Me.thItemPrice.Name = "thItemPrice"
        Me.thItemPrice.Size = New System.Drawing.Size(686, 443)
        Me.thItemPrice.TabIndex = 4
        Me.thItemPrice.Text = "修改物品价格"
        Me.thItemPrice.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(444, 81)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(239, 12)
        Me.Label63.TabIndex = 11
        Me.Label63.Text = "<--每修改一个物品价格后按此按钮保存更改"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(217, 47)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(53, 12)
        Me.Label62.TabIndex = 10
        Me.Label62.Text = "物品名称"
        '
        'txtItemName
        '
        Me.txtItemName.Location = New System.Drawing.Point(283, 44)
        Me.txtItemName.Name = "txtItemName"
        Me.txtItemName.ReadOnly = True
        Me.txtItemName.Size = New System.Drawing.Size(397, 21)
        Me.txtItemName.TabIndex = 9
        '
        'txtItemId
        '
        Me.txtItemId.Location = New System.Drawing.Point(283, 17)
        Me.txtItemId.Name = "txtItemId"
        Me.txtItemId.ReadOnly = True
        Me.txtItemId.Size = New System.Drawing.Size(81, 21)
        Me.txtItemId.TabIndex = 8
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(217, 17)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(53, 12)
        Me.Label61.TabIndex = 7
        Me.Label61.Text = "物品编号"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(217, 106)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(101, 12)
        Me.Label60.TabIndex = 6
        Me.Label60.Text = "该物品的其他数据"
        '
        'txtItemData
        '
        Me.txtItemData.Location = New System.Drawing.Point(219, 131)
        Me.txtItemData.Multiline = True
        Me.txtItemData.Name = "txtItemData"
        Me.txtItemData.ReadOnly = True
        Me.txtItemData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtItemData.Size = New System.Drawing.Size(461, 210)
        Me.txtItemData.TabIndex = 5
        '
        'btnSavePrice
        '
        Me.btnSavePrice.Location = New System.Drawing.Point(370, 76)
        Me.btnSavePrice.Name = "btnSavePrice"
        Me.btnSavePrice.Size = New System.Drawing.Size(75, 23)
        Me.btnSavePrice.TabIndex = 4
        Me.btnSavePrice.Text = "保存修改"
        Me.btnSavePrice.UseVisualStyleBackColor = True
        '
        'txtItemPrice
        '
        Me.txtItemPrice.Location = New System.Drawing.Point(283, 76)
        Me.txtItemPrice.Name = "txtItemPrice"
        Me.txtItemPrice.Size = New System.Drawing.Size(81, 21)
        Me.txtItemPrice.TabIndex = 3
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(217, 79)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(53, 12)
        Me.Label59.TabIndex = 2
        Me.Label59.Text = "物品价格"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(28, 17)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(89, 12)
        Me.Label58.TabIndex = 1
        Me.Label58.Text = "物品编号，名称"
        '
        'lstItemList
        '
        Me.lstItemList.FormattingEnabled = True
        Me.lstItemList.ItemHeight = 12
        Me.lstItemList.Location = New System.Drawing.Point(3, 32)
        Me.lstItemList.Name = "lstItemList"
        Me.lstItemList.Size = New System.Drawing.Size(208, 400)
        Me.lstItemList.TabIndex = 0
        '
        'thItemBrowser
        '
        Me.thItemBrowser.Controls.Add(Me.TextBox2)
        Me.thItemBrowser.Location = New System.Drawing.Point(4, 21)
        Me.thItemBrowser.Name = "thItemBrowser"
        Me.thItemBrowser.Padding = New System.Windows.Forms.Padding(3)
        Me.thItemBrowser.Size = New System.Drawing.Size(686, 443)
        Me.thItemBrowser.TabIndex = 3
        Me.thItemBrowser.Text = "物品编号察看"
        Me.thItemBrowser.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(0, 0)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(686, 443)
        Me.TextBox2.TabIndex = 0
        Me.TextBox2.Text = resources.GetString("TextBox2.Text")
        '
        'tpAbout
        '
        Me.tpAbout.Controls.Add(Me.TextBox3)
        Me.tpAbout.Controls.Add(Me.TextBox1)
        Me.tpAbout.Controls.Add(Me.Label50)
        Me.tpAbout.Controls.Add(Me.Label49)
        Me.tpAbout.Location = New System.Drawing.Point(4, 21)
        Me.tpAbout.Name = "tpAbout"
        Me.tpAbout.Padding = New System.Windows.Forms.Padding(3)
        Me.tpAbout.Size = New System.Drawing.Size(686, 443)
        Me.tpAbout.TabIndex = 2
        Me.tpAbout.Text = "关于此修改器"
        Me.tpAbout.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(25, 278)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox3.Size = New System.Drawing.Size(655, 159)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.Text = resources.GetString("TextBox3.Text")
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(25, 79)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(655, 184)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(23, 52)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(95, 12)
        Me.Label50.TabIndex = 1
        Me.Label50.Text = "作者：evrerio "
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(23, 20)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(227, 12)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "口袋妖怪钻石、珍珠修改器" & Global.Microsoft.VisualBasic.ChrW(&H3000) & "版本：0.2.1"
        '
        'lblRomName
        '
        Me.lblRomName.Location = New System.Drawing.Point(93, 44)
        Me.lblRomName.Name = "lblRomName"
        Me.lblRomName.Size = New System.Drawing.Size(306, 36)
        Me.lblRomName.TabIndex = 4
        Me.lblRomName.Text = "请先打开一个ROM"
        Me.lblRomName.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'rbBrowseMode
        '
        Me.rbBrowseMode.AutoSize = True
        Me.rbBrowseMode.Checked = True
        Me.rbBrowseMode.Location = New System.Drawing.Point(235, 19)
        Me.rbBrowseMode.Name = "rbBrowseMode"
        Me.rbBrowseMode.Size = New System.Drawing.Size(71, 16)
        Me.rbBrowseMode.TabIndex = 5
        Me.rbBrowseMode.TabStop = True
        Me.rbBrowseMode.Text = "浏览模式"
        Me.rbBrowseMode.UseVisualStyleBackColor = True
        '
        'rbEditMode
        '
        Me.rbEditMode.AutoSize = True
        Me.rbEditMode.Location = New System.Drawing.Point(328, 19)
        Me.rbEditMode.Name = "rbEditMode"
        Me.rbEditMode.Size = New System.Drawing.Size(71, 16)
        Me.rbEditMode.TabIndex = 6
        Me.rbEditMode.TabStop = True
        Me.rbEditMode.Text = "修改模式"
        Me.rbEditMode.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "退出程序"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label57)
        Me.GroupBox6.Controls.Add(Me.Label56)
        Me.GroupBox6.Controls.Add(Me.btnToDec)
        Me.GroupBox6.Controls.Add(Me.btnToHEX)
        Me.GroupBox6.Controls.Add(Me.txtHex)
        Me.GroupBox6.Controls.Add(Me.txtDec)
        Me.GroupBox6.Location = New System.Drawing.Point(405, 8)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(297, 74)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "十/十六进制转换工具"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(21, 50)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(71, 12)
        Me.Label57.TabIndex = 5
        Me.Label57.Text = "十六进制值:"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(21, 19)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(59, 12)
        Me.Label56.TabIndex = 4
        Me.Label56.Text = "十进制值:"
        '
        'btnToDec
        '
        Me.btnToDec.Location = New System.Drawing.Point(203, 45)
        Me.btnToDec.Name = "btnToDec"
        Me.btnToDec.Size = New System.Drawing.Size(88, 23)
        Me.btnToDec.TabIndex = 3
        Me.btnToDec.Text = "转为十进制"
        Me.btnToDec.UseVisualStyleBackColor = True
        '
        'btnToHEX
        '
        Me.btnToHEX.Location = New System.Drawing.Point(203, 16)
        Me.btnToHEX.Name = "btnToHEX"
        Me.btnToHEX.Size = New System.Drawing.Size(88, 23)
        Me.btnToHEX.TabIndex = 2
        Me.btnToHEX.Text = "转为十六进制"
        Me.btnToHEX.UseVisualStyleBackColor = True
        '
        'txtHex
        '
        Me.txtHex.Location = New System.Drawing.Point(97, 45)
        Me.txtHex.Name = "txtHex"
        Me.txtHex.Size = New System.Drawing.Size(100, 21)
        Me.txtHex.TabIndex = 1
        '
        'txtDec
        '
        Me.txtDec.Location = New System.Drawing.Point(97, 16)
        Me.txtDec.Name = "txtDec"
        Me.txtDec.Size = New System.Drawing.Size(100, 21)
        Me.txtDec.TabIndex = 0
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(717, 560)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.rbEditMode)
        Me.Controls.Add(Me.rbBrowseMode)
        Me.Controls.Add(Me.lblRomName)
        Me.Controls.Add(Me.tbl1)
        Me.Controls.Add(Me.btnOpenFile)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "口袋妖怪钻石珍珠ROM修改器"
        Me.tbl1.ResumeLayout(False)
        Me.thPKMValue.ResumeLayout(False)
        Me.thPKMValue.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.thPKMDistribution.ResumeLayout(False)
        Me.thPKMDistribution.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.thItemPrice.ResumeLayout(False)
        Me.thItemPrice.PerformLayout()
        Me.thItemBrowser.ResumeLayout(False)
        Me.thItemBrowser.PerformLayout()
        Me.tpAbout.ResumeLayout(False)
        Me.tpAbout.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
