' Edits fixed-size records inside a ROM file in place, and converts numbers between decimal and
' hex. btnOpenFile_Click sets the state every later step uses: rom_file, intVer and
' lngAddressOffset. It enables the tab control only when the file passes its header check. On each
' of the three editing pages, picking an entry in a list or combo turns a table base,
' lngAddressOffset and the selected index into a record address. readRom then loads the record
' into the controls, and the page's save button turns the controls back into bytes for writeRom.
' The browse and edit radio buttons switch editing off and on through setControlStatus.
Imports System.IO
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Supplies the path kept in rom_file and the stream used only for the header check.
    ''' </summary>
    Friend WithEvents fDlg As System.Windows.Forms.OpenFileDialog
#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The designer's components are released only when disposing is True; the base form then
        ' releases its own resources either way.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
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
    ''' These are the two values intVer takes after a passed check. Before any passed check intVer
    ''' is 0, and a failed check leaves it as it was.
    ''' </summary>
    Private Const VER_DIAMOND As Integer = 1
    Private Const VER_PEAL As Integer = 2
    Private intVer As Integer
    ''' <summary>
    ''' Holds the base positions of the 30 street records, indexed like cblStreet. getSlotAddress
    ''' picks the second array when intVer is VER_PEAL and the first otherwise.
    ''' </summary>
    Private lngStreetAddress() As Long
    Private lngStreetAddressP() As Long
    Private strStreetName() As String
    Private lngItem01_Address As Long
    Private lngPKM01_Address As Long
    ''' <summary>
    ''' Holds 0 for a plain ROM or lngSCOffset for one with the header. It is added to every record
    ''' address, so all reads and writes shift by the same amount.
    ''' </summary>
    Private lngAddressOffset As Long
    Private lngSCOffset As Long
    Private fil As String
    ''' <summary>
    ''' Index of the street last loaded into the slot combos. btnSaveStreet_Click writes to this
    ''' street, so a save always goes to the street shown.
    ''' </summary>
    Private intStreetId As Integer
    ''' <summary>
    ''' Shared by btnOpenFile_Click, readRom and writeRom. Each of them opens and closes its own
    ''' stream, so no file stays open between events.
    ''' </summary>
    Private fs As FileStream
    Private br As BinaryReader
    ''' <summary>
    ''' Holds the 44-byte record of the PKM selected last. btnSave_Click changes it in place and
    ''' writes the whole array back.
    ''' </summary>
    Private values() As Byte
    Private rom_version As String
    ''' <summary>
    ''' readRom and writeRom reopen the file by this path on every call. It is set even when the
    ''' header check fails.
    ''' </summary>
    Private rom_file As String
    Private strItems() As String
    Private strPKMName() As String

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim strPKMList(492) As String
        Dim strLevels(99) As String
        Dim strTypes() As String
        ' Fetched first so that the level and PKM lists below go into the 24 slot combos in record
        ' order.
        Dim cblSlot() As ComboBox = getSlotCombos()

        ' The tabs stay off until a ROM has passed the version check.
        tbl1.Enabled = False
        ' A ROM converted by SC software is the plain ROM with a 0x200-byte header before it.
        lngSCOffset = &H200
        ' These are the positions of PKM 001 and item 1 in a plain ROM. getPKMAddress and
        ' getItemAddress add lngAddressOffset and the list index to them.
        lngPKM01_Address = &H33B02C
        lngItem01_Address = &H2C8A24

        ' The string must split into at least 493 names in list order, because the loop below
        ' reads indexes 0 to 492.
        strPKMName = Split( _
            "妙蛙种子,妙蛙草,妙蛙花,小火龙,火恐龙,喷火龙,杰尼龟,卡咪龟,水箭龟,绿毛虫,铁甲蛹,巴大蝶,独角虫,铁壳蛹,大针蜂,波波,比比鸟,大比鸟,小拉达,拉达,烈雀,大嘴雀,阿柏蛇,阿柏怪,皮卡丘," &
            "雷丘,穿山鼠,穿山王,尼多兰,尼多娜,尼多后,尼多朗,尼多力诺,尼多王,皮皮,皮可西,六尾,九尾,胖丁,胖可丁,超音蝠,大嘴蝠,走路草,臭臭花,霸王花,派拉斯,派拉斯特,毛球,摩鲁蛾,地鼠," &
            "三地鼠,喵喵,猫老大,可达鸭,哥达鸭,猴怪,火爆猴,卡蒂狗,风速狗,蚊香蝌蚪,蚊香君,蚊香泳士,凯西,勇基拉,胡地,腕力,豪力,怪力,喇叭芽,口呆花,大食花,玛瑙水母,毒刺水母,小拳石,隆隆石," &
            "隆隆岩,小火马,烈焰马,呆呆兽,呆壳兽,小磁怪,三合一磁怪,大葱鸭,嘟嘟,嘟嘟利,小海狮,白海狮,臭泥,臭臭泥,大舌贝,刺甲贝,鬼斯,鬼斯通,耿鬼,大岩蛇,催眠貘,引梦貘人,大钳蟹,巨钳蟹,霹雳电球," &
            "顽皮雷弹,蛋蛋,椰蛋树,卡拉卡拉,嘎啦嘎啦,飞腿郎,快拳郎,大舌头,瓦斯弹,双弹瓦斯,独角犀牛,钻角犀兽,吉利蛋,蔓藤怪,袋兽,墨海马,海刺龙,角金鱼,金鱼王,海星星,宝石海星,魔墙人偶,飞天螳螂,迷唇姐,电击兽," &
            "鸭嘴火兽,凯罗斯,肯泰罗,鲤鱼王,暴鲤龙,拉普拉斯,百变怪,伊布,水伊布,雷伊布,火伊布,多边兽,菊石兽,多刺菊石兽,化石盔,镰刀盔,化石翼龙,卡比兽,急冻鸟,闪电鸟,火焰鸟,迷你龙,哈克龙,快龙,超梦," &
            "梦幻,菊草叶,月桂叶,大菊花,火球鼠,火岩鼠,火暴兽,小锯鳄,蓝鳄,大力鳄,尾立,大尾立,咕咕,猫头夜鹰,芭瓢虫,安瓢虫,线球,阿利多斯,叉字蝠,灯笼鱼,电灯怪,皮丘,皮宝宝,宝宝丁,波克比," &
            "波克基古,天然雀,天然鸟,咩利羊,绵绵,电龙,美丽花,玛力露,玛力露丽,树才怪,蚊香蛙皇,毽子草,毽子花,毽子绵,长尾怪手,向日种子,向日花怪,阳阳玛,乌波,沼王,太阳精灵,月精灵,黑暗鸦,河马王,梦妖," &
            "未知图腾,果然翁,麒麟奇,榛果球,佛烈托斯,土龙弟弟,天蝎,大钢蛇,布卢,布卢皇,千针鱼,巨钳螳螂,壶壶,赫拉克罗斯,狃拉,熊宝宝,圈圈熊,熔岩虫,熔岩蜗牛,小山猪,长毛猪,太阳珊瑚,铁炮鱼,章鱼桶,信使鸟," &
            "巨翅飞鱼,盔甲鸟,戴鲁比,黑鲁加,刺龙王,小小象,顿甲,3D龙II,惊角鹿,图图犬,巴尔郎,柯波朗,迷唇娃,电击怪,小鸭嘴龙,大奶罐,幸福蛋,雷公,炎帝,水君,由基拉,沙基拉,班吉拉,洛奇亚,凤王," &
            "雪拉比,木守宫,森林蜥蜴,蜥蜴王,火稚鸡,力壮鸡,火焰鸡,水跃鱼,沼跃鱼,巨沼怪,土狼犬,大狼犬,蛇纹熊,直冲熊,刺尾虫,甲壳蛹,狩猎凤蝶,盾甲茧,毒粉蝶,莲叶童子,莲帽小童,乐天河童,橡实果,长鼻叶,狡猾天狗," &
            "傲骨燕,大王燕,长翅鸥,大嘴鸥,拉鲁拉丝,奇鲁莉安,沙奈朵,溜溜糖球,雨翅蛾,蘑蘑菇,斗笠菇,懒人翁,过动猿,请假王,土居忍士,铁面忍者,脱壳忍者,咕妞妞,吼爆弹,爆音怪,幕下力士,超力王,露力丽,朝北鼻,向尾喵," &
            "优雅猫,勾魂眼,大嘴娃,可可多拉,可多拉,波士可多拉,玛沙那,恰雷姆,落雷兽,雷电兽,正电拍拍,负电拍拍,电萤虫,甜甜萤,毒蔷薇,溶食兽,吞食兽,利牙鱼,巨牙鲨,吼吼鲸,吼鲸王,呆火驼,喷火驼,煤炭龟,跳跳猪," &
            "噗噗猪,晃晃斑,大颚蚁,超音波幼虫,沙漠蜻蜓,沙漠奈亚,梦歌奈亚,青绵鸟,七夕青鸟,猫鼬斩,饭匙蛇,月石,太阳岩,泥泥鳅,鲶鱼王,龙虾小兵,铁螯龙虾,天秤偶,念力土偶,触手百合,摇篮百合,太古羽虫,太古盔甲,笨笨鱼,美纳斯," &
            "漂浮泡泡,变隐龙,怨影娃娃,诅咒娃娃,夜骷颅,夜巨人,热带龙,风铃铃,阿勃梭鲁,小果然,雪童子,冰鬼护,海豹球,海魔狮,帝牙海狮,珍珠贝,猎斑鱼,樱花鱼,古空棘鱼,爱心鱼,宝贝龙,甲壳龙,暴飞龙,铁哑铃,金属怪," &
            "巨金怪,雷吉洛克,雷吉艾斯,雷吉斯奇鲁,拉帝亚斯,拉帝欧斯,盖欧卡,固拉多,烈空坐,基拉祈,代欧奇希斯,草苗龟,树林龟,土台龟,小火焰猴,猛火猴,烈焰猴,波加曼,波皇子,帝王拿波,姆克儿,姆克鸟,姆克鹰,大牙狸,大尾狸," &
            "圆法师,音箱蟀,小猫怪,勒克猫,伦琴猫,含羞苞,罗丝雷朵,头盖龙,战槌龙,盾甲龙,护城龙,结草儿,结草贵妇,绅士蛾,三蜜蜂,蜂后,帕奇利兹,泳气鼬,浮潜鼬,樱花宝,樱花儿,无壳海牛,海牛兽,双尾怪手,飘飘球," &
            "附和气球,卷卷耳,长耳兔,梦妖魔,乌鸦头头,魅力喵,东施喵,铃铛响,臭鼬噗,坦克臭鼬,铜镜怪,青铜钟,爱哭树,魔尼尼,好运蛋,聒噪鸟,花岩怪,圆陆鲨,尖牙陆鲨,烈咬陆鲨,小卡比兽,利欧路,路卡利欧,怪河马,河马兽," &
            "紫天蝎,龙王蝎,不良蛙,毒骷蛙,尖牙笼,萤光鱼,霓虹鱼,小球飞鱼,雪笠怪,暴雪王,玛狃拉,自爆磁怪,大舌舔,超铁暴龙,巨蔓藤,电击魔兽,鸭嘴焰龙,波克基斯,梅卡阳玛,叶精灵,冰精灵,天蝎王,象牙猪,3D龙Z,艾路雷朵," &
            "大朝北鼻,夜黑魔人,雪妖女,洛托姆,由克希,艾姆利多,亚克诺姆,帝牙卢卡,帕路奇犽,席多蓝恩,雷吉奇卡斯,骑拉帝纳,克雷色利亚,霏欧纳,玛纳霏,达克莱伊,谢米,阿尔宙斯", ",")
        For i = 0 To 492
            ' Entry i is the three-digit number i + 1, a space, then the name. For example, index
            ' 24 gives 025 followed by the 25th name.
            strPKMList(i) = Format(i + 1, "000") & " " & strPKMName(i)
        Next
        lstPKMName.Items.AddRange(strPKMList)

        ' The item list stands once, in TextBox2 on the item number tab: line n is item n.
        strItems = TextBox2.Lines
        cblItem1.Items.AddRange(strItems)
        cblItem2.Items.AddRange(strItems)
        For i = 1 To UBound(strItems)
            lstItemList.Items.Add(strItems(i))
        Next

        ' Types and growth groups are listed in the order of the values the ROM stores.
        strTypes = Split("一般 格斗 飞行 毒 地面 岩石 虫 幽灵 钢 ？？？ 火 水 草 电 超能力 冰 龙 恶")
        ' Split with no delimiter splits on spaces, giving 18 entries. A stored type byte from 0
        ' to 17 therefore becomes the combo index unchanged.
        cblAtt1.Items.AddRange(strTypes)
        cblAtt2.Items.AddRange(strTypes)
        ' Six entries, selected by byte 19 of a PKM record.
        cblMaxExp.Items.AddRange(Split("1000000 600000 1640000 1059860 800000 1250000"))

        ' 30 streets are named 201 to 230 plus a fixed suffix. Record n starts n * &H1A8 bytes
        ' after its table base. For example, street index 2 starts at &H12B400 + &H350 = &H12B750
        ' in the first table and at &H13E550 in the VER_PEAL table.
        ReDim strStreetName(29)
        ReDim lngStreetAddress(29)
        ReDim lngStreetAddressP(29)
        For i = 0 To 29
            strStreetName(i) = (201 + i) & "号道路"
            lngStreetAddress(i) = &H12B400 + i * &H1A8
            lngStreetAddressP(i) = &H13E200 + i * &H1A8
        Next
        cblStreet.Items.AddRange(strStreetName)

        ' Level combos list 1-100 and PKM combos list 001-493, so item k of either stands for the
        ' value k + 1.
        For i = 0 To 99
            strLevels(i) = CStr(i + 1)
        Next
        ' Even indexes of cblSlot are level combos and odd ones are PKM combos, matching the order
        ' getSlotCombos returns.
        For i = 0 To 23 Step 2
            cblSlot(i).Items.AddRange(strLevels)
            cblSlot(i + 1).Items.AddRange(strPKMList)
        Next
    End Sub

    Private Sub btnOpenFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenFile.Click
        fDlg.ShowDialog()
        rom_file = fDlg.FileName

        ' An empty FileName stops here before any stream is opened.
        If String.IsNullOrEmpty(rom_file) Then Exit Sub

        ' OpenFile opens the file read-only, and this stream serves only the header check below.
        fs = CType(fDlg.OpenFile(), FileStream)
        br = New BinaryReader(fs)

        ' The edition is told by the last character of the first nine header characters: "D" sets
        ' intVer to VER_DIAMOND, "P" to VER_PEAL.
        rom_version = New String(br.ReadChars(9))
        ' Trim drops white space at both ends, so a letter followed by spaces still satisfies
        ' EndsWith.
        rom_version = rom_version.Trim()

        If rom_version.EndsWith("D") Then
            lblRomName.Text = "口袋妖怪版本：钻石,版本检查通过"
            intVer = VER_DIAMOND
            lngAddressOffset = 0
            tbl1.Enabled = True
        ElseIf rom_version.EndsWith("P") Then
            lblRomName.Text = "口袋妖怪版本：珍珠,版本检查通过"
            intVer = VER_PEAL
            lngAddressOffset = 0
            tbl1.Enabled = True
        Else
            ' Neither letter was found at the file start, so the same nine characters are read
            ' again after the &H200-byte header. A match there makes lngAddressOffset equal
            ' lngSCOffset, which shifts every later address by &H200.
            fs.Seek(lngSCOffset, SeekOrigin.Begin)
            rom_version = New String(br.ReadChars(9))
            If rom_version.EndsWith("D") Then
                lblRomName.Text = "口袋妖怪版本：经SC软件转换后的钻石ROM,版本检查通过"
                intVer = VER_DIAMOND
                tbl1.Enabled = True
                lngAddressOffset = lngSCOffset
            ElseIf rom_version.EndsWith("P") Then
                lblRomName.Text = "口袋妖怪版本：经SC软件转换后的珍珠ROM,版本检查通过"
                intVer = VER_PEAL
                lngAddressOffset = lngSCOffset
                tbl1.Enabled = True
            Else
                ' No match in either place, so the tabs are disabled and no page can read from
                ' this file.
                lblRomName.Text = "口袋妖怪版本：未知，您无法使用本ROM修改器"
                lngAddressOffset = 0
                tbl1.Enabled = False
            End If
        End If
        ' Both closes run on every path through the check. All later access reopens rom_file by
        ' its path.
        br.Close()
        fs.Close()
        ' Applies the current radio choice to the controls as soon as a new file is opened.
        If rbBrowseMode.Checked Then
            setControlStatus(False)
        Else
            setControlStatus(True)
        End If
    End Sub

    ''' <summary>
    ''' True lets the user change the editable fields of the three editing pages and save them;
    ''' False leaves them readable but not changeable. The lists stay usable in both modes.
    ''' </summary>
    Private Sub setControlStatus(ByVal blnStatus As Boolean)
        For Each ctl As Control In getSlotCombos()
            ctl.Enabled = blnStatus
        Next
        For Each ctl As Control In New Control() {cblAtt1, cblAtt2, cblMaxExp, cblItem1, cblItem2, btnSave, btnSaveStreet, btnSavePrice}
            ctl.Enabled = blnStatus
        Next
        ' ReadOnly keeps the text visible and selectable while blocking changes. The ID and name
        ' boxes are not touched here.
        For Each txt As TextBox In New TextBox() {txtHP, txtPATK, txtPDEF, txtDEX, txtSATK, txtSDEF, txtCPTRate, txtBExp, txtFriendShip, txtItemPrice}
            txt.ReadOnly = Not blnStatus
        Next
    End Sub

    ''' <summary>
    ''' Handles both radio buttons. A switch raises CheckedChanged on each of them, and both calls
    ''' pass rbEditMode.Checked, so they agree.
    ''' </summary>
    Private Sub rbEditMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbBrowseMode.CheckedChanged, rbEditMode.CheckedChanged
        setControlStatus(rbEditMode.Checked)
    End Sub

    ' Reads intLength bytes of the opened ROM at lngAddress, a position that already holds
    ' lngAddressOffset.
    Private Function readRom(ByVal lngAddress As Long, ByVal intLength As Integer) As Byte()
        ' A new read-only stream is opened on each call, and closing br also closes fs. ReadBytes
        ' returns fewer bytes than asked only when it reaches the end of the file.
        fs = New FileStream(rom_file, FileMode.Open, FileAccess.Read)
        br = New BinaryReader(fs)
        fs.Seek(lngAddress, SeekOrigin.Begin)
        readRom = br.ReadBytes(intLength)
        br.Close()
    End Function

    ' Writes bytData into the opened ROM at lngAddress; every other byte of the file stays.
    Private Sub writeRom(ByVal lngAddress As Long, ByVal bytData() As Byte)
        ' FileMode.Open does not truncate, so only bytData.Length bytes starting at lngAddress are
        ' overwritten. The file must already exist.
        fs = New FileStream(rom_file, FileMode.Open, FileAccess.Write)
        fs.Seek(lngAddress, SeekOrigin.Begin)
        fs.Write(bytData, 0, bytData.Length)
        fs.Close()
    End Sub

    ' PKM n (1-493) is &H2C bytes long; the same table serves Diamond and Pearl.
    Private Function getPKMAddress() As Long
        ' For example, index 24 (PKM 025) gives &H33B02C + 24 * &H2C = &H33B44C, or &H33B64C with
        ' the &H200 header offset.
        Return lngPKM01_Address + lngAddressOffset + lstPKMName.SelectedIndex * &H2C
    End Function

    Private Sub lstPKMName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPKMName.SelectedIndexChanged
        ' The bytes read here stay in values, so btnSave_Click later writes back exactly this
        ' record plus the edits.
        values = readRom(getPKMAddress(), &H2C)
        txtPKMId.Text = Format(lstPKMName.SelectedIndex + 1, "000")
        txtPKMName.Text = strPKMName(lstPKMName.SelectedIndex)
        ' Each byte is shown in decimal through Visual Basic's implicit conversion from Byte to
        ' String.
        txtHP.Text = values(0)
        txtPATK.Text = values(1)
        txtPDEF.Text = values(2)
        txtDEX.Text = values(3)
        txtSATK.Text = values(4)
        txtSDEF.Text = values(5)
        ' Type bytes are used directly as combo indexes, the inverse of what btnSave_Click writes.
        cblAtt1.SelectedIndex = values(6)
        cblAtt2.SelectedIndex = values(7)
        txtCPTRate.Text = values(8)
        txtBExp.Text = values(9)
        ' Bytes 10 and 11 are not shown.
        cblItem1.SelectedIndex = BitConverter.ToUInt16(values, 12)
        cblItem2.SelectedIndex = BitConverter.ToUInt16(values, 14)
        ' Bytes 16, 17 and 20 to 23 are only shown; btnSave_Click never copies these boxes back.
        txtUnknow1.Text = values(16)
        txtUnknow2.Text = values(17)
        txtFriendShip.Text = values(18)
        ' Byte 19 indexes the six cblMaxExp entries.
        cblMaxExp.SelectedIndex = values(19)
        txtBGroup1.Text = values(20)
        txtBGroup2.Text = values(21)
        txtSAbility1.Text = values(22)
        txtSAbility2.Text = values(23)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Nothing is saved until a PKM has been chosen.
        If lstPKMName.SelectedIndex < 0 Then Exit Sub
        ' Only the editable bytes change; the rest of values is written back as it was read.
        values(0) = CByte(txtHP.Text)
        values(1) = CByte(txtPATK.Text)
        values(2) = CByte(txtPDEF.Text)
        values(3) = CByte(txtDEX.Text)
        values(4) = CByte(txtSATK.Text)
        values(5) = CByte(txtSDEF.Text)
        ' Combo indexes go back as the raw bytes they were read from.
        values(6) = CByte(cblAtt1.SelectedIndex)
        values(7) = CByte(cblAtt2.SelectedIndex)
        values(8) = CByte(txtCPTRate.Text)
        values(9) = CByte(txtBExp.Text)
        ' GetBytes uses the machine's byte order, which is the same order ToUInt16 used when
        ' reading.
        BitConverter.GetBytes(CUShort(cblItem1.SelectedIndex)).CopyTo(values, 12)
        BitConverter.GetBytes(CUShort(cblItem2.SelectedIndex)).CopyTo(values, 14)
        values(18) = CByte(txtFriendShip.Text)
        values(19) = CByte(cblMaxExp.SelectedIndex)
        ' All 44 bytes go back, so the bytes this page does not edit keep the values that were
        ' read.
        writeRom(getPKMAddress(), values)
    End Sub

    ''' <summary>
    ''' The 24 combos of a street record's 12 slots, in record order: the level then the PKM of
    ''' each slot, GroupBox1 (slots 0-2) to GroupBox4 (slots 9-11).
    ''' </summary>
    Private Function getSlotCombos() As ComboBox()
        Return New ComboBox() {cblPKMHL1, cblPKMH1, cblPKMHL2, cblPKMH2, cblPKMHL3, cblPKMH3, _
                               cblPKMLL1, cblPKML1, cblPKMLL2, cblPKML2, cblPKMLL3, cblPKML3, _
                               cblPKMRL1, cblPKMR1, cblPKMRL2, cblPKMR2, cblPKMRL3, cblPKMR3, _
                               cblPKMVRL1, cblPKMVR1, cblPKMVRL2, cblPKMVR2, cblPKMVRL3, cblPKMVR3}
    End Function

    ' The slots of a street start after its UInt32 encounter rate; Diamond and Pearl keep their
    ' streets in tables of their own.
    Private Function getSlotAddress() As Long
        If intVer = VER_PEAL Then
            ' For example, street index 0 in a VER_PEAL ROM with the header gives &H13E200 + &H200
            ' + 4 = &H13E404.
            Return lngStreetAddressP(intStreetId) + lngAddressOffset + 4
        End If
        Return lngStreetAddress(intStreetId) + lngAddressOffset + 4
    End Function

    Private Sub cblStreet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cblStreet.SelectedIndexChanged
        Dim cblSlot() As ComboBox = getSlotCombos()
        Dim bytSlots() As Byte
        Dim i As Integer

        ' Stored before reading, so getSlotAddress and any later btnSaveStreet_Click both use this
        ' street.
        intStreetId = cblStreet.SelectedIndex
        bytSlots = readRom(getSlotAddress(), 24 * 4)
        ' Each slot is a UInt32 level and a UInt32 PKM number; 0 shows as an empty combo.
        For i = 0 To 23
            ' A stored level of 5 selects index 4, whose text is 5. A stored 0 gives -1, which
            ' leaves the combo empty.
            cblSlot(i).SelectedIndex = CInt(BitConverter.ToUInt32(bytSlots, i * 4)) - 1
        Next
    End Sub

    Private Sub btnSaveStreet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveStreet.Click
        Dim cblSlot() As ComboBox = getSlotCombos()
        Dim bytSlots(24 * 4 - 1) As Byte
        Dim i As Integer

        ' Nothing is saved until a street has been chosen; an empty combo saves 0.
        If cblStreet.SelectedIndex < 0 Then Exit Sub
        For i = 0 To 23
            ' This is the inverse of the read: index 4 saves 5, and an empty combo (-1) saves 0.
            BitConverter.GetBytes(CUInt(cblSlot(i).SelectedIndex + 1)).CopyTo(bytSlots, i * 4)
        Next
        ' All 96 bytes are written at the address of intStreetId, the street last loaded.
        writeRom(getSlotAddress(), bytSlots)
    End Sub

    Private Sub cmdTestMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTestMode.Click
        ' Only the combos change; nothing reaches the ROM until btnSaveStreet_Click runs.
        Dim cblSlot() As ComboBox = getSlotCombos()
        Dim i As Integer

        ' Every slot takes the level and PKM of the first one.
        For i = 2 To 23
            ' i Mod 2 is 0 for level combos and 1 for PKM combos, so each combo copies its own
            ' kind from slot 0.
            cblSlot(i).SelectedIndex = cblSlot(i Mod 2).SelectedIndex
        Next
    End Sub

    ' Item n (1-464) is &H24 bytes long and starts with its UInt16 price.
    Private Function getItemAddress() As Long
        ' For example, list index 1 (item 2) gives &H2C8A24 + &H24 = &H2C8A48 before
        ' lngAddressOffset is added.
        Return lngItem01_Address + lngAddressOffset + lstItemList.SelectedIndex * &H24
    End Function

    Private Sub lstItemList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstItemList.SelectedIndexChanged
        Dim bytItem() As Byte = readRom(getItemAddress(), &H24)

        txtItemId.Text = lstItemList.SelectedIndex + 1
        ' lstItemList index k is item k + 1, so the name is line k + 1 of strItems with its first
        ' four characters dropped.
        txtItemName.Text = strItems(lstItemList.SelectedIndex + 1).Substring(4)
        txtItemPrice.Text = BitConverter.ToUInt16(bytItem, 0)
        ' Bytes 2 to 35 are shown as space-separated hex pairs; only the price can be edited.
        txtItemData.Text = BitConverter.ToString(bytItem, 2).Replace("-", " ")
    End Sub

    Private Sub btnSavePrice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePrice.Click
        ' Nothing is saved until an item has been chosen.
        If lstItemList.SelectedIndex < 0 Then Exit Sub
        ' Only the two price bytes at the record start are written. CUShort needs a whole number
        ' from 0 to 65535, and other text throws before the write.
        writeRom(getItemAddress(), BitConverter.GetBytes(CUShort(txtItemPrice.Text)))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub btnToHEX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToHEX.Click
        ' Val reads the leading number of the text, so text that starts without one gives 0 and
        ' Hex shows 0.
        txtHex.Text = Hex(Val(txtDec.Text))
    End Sub

    ''' <summary>
    ''' Parses txtHex as base 16 into a signed 64-bit value; for example, FF gives 255.
    ''' </summary>
    Private Sub btnToDec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToDec.Click
        ' The leading 0 makes an empty field read as 0.
        txtDec.Text = Convert.ToInt64("0" & txtHex.Text, 16)
    End Sub

End Class
