''' <summary>
''' Opens a binary save file, checks its 16-byte header and the Short that follows it, then edits
''' fields at fixed offsets. Those fields are one character's attributes, the money slots, a map
''' field, the flagship's cabin layout, four other ship records and the first byte of 32 crew
''' records. Each read or write opens the file named in OpenedFile with FileOpen in Binary mode,
''' uses FileGet/FilePut and closes it again, so no handle is kept between events. FileVerify must
''' accept a file first: it sets OpenedFile and MajorIdx and enables the controls that Form1_Load
''' disabled. Form2 and Form3 receive the file name, and the public SaveCabin and AddMem write the
''' shared Cabin and Member arrays back.
''' </summary>
Public Class Form1
#Region "成员属性定义，方法定义"

    ''' <summary>
    ''' Both dialogs are created once with this form and shown again on each request rather than
    ''' rebuilt.
    ''' </summary>
    Public Frm2Obj As New Form2
    Public Frm3Obj As New Form3

#Region "公共变量"

    ''' <summary>
    ''' FileVerify compares the first 16 bytes of the file with this text and also requires the
    ''' Short stored at offsets 16 and 17 to equal StdFileHeaderMsk.
    ''' </summary>
    Public Const StdFileHeader = "DAIKOUKAI4PKW9 1"  '标准文件头
    Public Const StdFileHeaderMsk As Short = 0
    Public OpenedFile As String = "" '已打开文件
    ''' <summary>
    ''' Set from the byte at MajorAdd when a file is read, and 255 before that. It picks the money
    ''' slot on load and is the value GetMemStat compares with each crew byte.
    ''' </summary>
    Public MajorIdx As Byte = 255

#End Region

#Region "SavDat文件偏移量定义"

    '游戏主角地址指示器（假设主角的序号，在存档文件中的偏移量，即Read函数Add参数值）
    Public Const MajorAdd As Short = 13830  '说明：偏移量总是会比实际偏移量小一，因为读存档文件
    ' 时从最低地址开始读，而内存地址计算公式：实际偏移量为当前位置加当前字节数。
    '其他几个通用地址
    Public Const SavNoAdd As Byte = 108
    Public Const LevelAdd As Byte = 112
    Public CurAttrAdd As Short  '改进写法，加入一个变量指示当前海员偏移

    '其他船只地址
    Public Const MainShipAdd As Short = 24268
    '说明：存档中存有4个NPC船坐标，注意其序列不是固定的

#End Region

#End Region

    ''' <summary>
    ''' Four ship record offsets, 88 bytes apart, that SetOthShipCabin checks and may rewrite.
    ''' </summary>
    Public OthShipAdd() As Short = {24972, 25060, 25148, 25236}
    ''' <summary>
    ''' Used instead of OthShipAdd when MajorIdx is 13. The first two offsets are shared, and the
    ''' last two (25412, 25500) are also 88 bytes apart.
    ''' </summary>
    Public WuDingShipAdd() As Short = {24972, 25060, 25412, 25500}   '伍丁有一只船特殊
    ''' <summary>
    ''' A 40-byte template that SetOthShipCabin copies over a ship record. Afterwards it replaces
    ''' the byte at index 38 of each copy with a different value per record.
    ''' </summary>
    Public OthShipCabin() As Byte = {33, 5, 5, 5, 252, _
   0, 0, 0, 0, 1, _
   9, 9, 9, 9, 4, _
   8, 8, 8, 8, 7, _
   9, 9, 9, 9, 9, _
    9, 9, 9, 9, 9, _
   9, 9, 10, 10, 10, _
   10, 10, 5, 13, 120}

    '现有之属性表
    '   属性从体力开始到最后一个102-123 船坐标23973-24038

    Public Const CabinAdd As Short = 24274        '船舱信息偏移量
    ''' <summary>
    ''' CmdShowMap_Click writes a four-byte Integer at this offset.
    ''' </summary>
    Public Const MapAdd = 37812            '地图信息偏移量
    ''' <summary>
    ''' 39 record offsets spaced 25 bytes apart (11359 + 25 × index). CmbMember's selected index
    ''' indexes it directly, and GetMemStat and AddMem use entries 7 to 38 for crew slots 1 to 32.
    ''' </summary>
    Public AttrAdd() As Short = {11359, 11384, 11409, 11434, 11459, 11484, 11509, 11534, 11559, 11584, 11609, 11634, 11659, 11684, 11709, 11734, _
  11759, 11784, 11809, 11834, 11859, 11884, 11909, 11934, 11959, 11984, 12009, 12034, 12059, 12084, 12109, 12134, _
   12159, 12184, 12209, 12234, 12259, 12284, 12309}
    ''' <summary>
    ''' 22 four-byte money slots, indexed by MajorIdx on load and by CmbShiLi's selected index
    ''' afterwards, so an index must lie in 0 to 21.
    ''' </summary>
    Public MoneyAdd() As Short = {22982, 23053, 23122, 23189, 23254, 23317, 23378, 23437, 23494, 23549, 23602, 23653, 23702, 23749, 23794, 23837, 23878, 23917, 23954, 23989, 24022, 24053}
    ''' <summary>
    ''' 31 bytes mirroring the block at CabinAdd. InitCabin fills it and SaveCabin writes it back.
    ''' </summary>
    Public Cabin(30) As Byte
    ''' <summary>
    ''' Slots 1 to 32 hold the first byte of each crew record. Slot 0 is never used.
    ''' </summary>
    Public Member(32) As Byte

    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The editing controls stay disabled until FileVerify accepts a file, because every
        ' handler they raise reads OpenedFile.
        CmdSaveFile.Enabled = False
        CmdEdtMoney.Enabled = False
        CmdShowMap.Enabled = False
        CmdModiShip.Enabled = False
        CmdAddMem.Enabled = False
        CmbMember.Enabled = False
        CmbShiLi.Enabled = False
        GetGameDir()


    End Sub
    ''' <summary>
    ''' Looks up the registry uninstall entry named below and turns its UninstallString into a
    ''' folder, which becomes the default path and the open dialog's start folder.
    ''' </summary>
    Private Sub GetGameDir()
        Dim GameKey, UninstallKey As Microsoft.Win32.RegistryKey
        Dim GameDir As String = ""
        UninstallKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE").OpenSubKey("MicroSoft").OpenSubKey("Windows").OpenSubKey("CurrentVersion").OpenSubKey("Uninstall")
        GameKey = UninstallKey.OpenSubKey("KOUKAI4PK")
        ' Without that registry entry, the path box and the dialog keep their defaults.
        If GameKey Is Nothing Then
            Exit Sub
        Else
            GameDir = GameKey.GetValue("UninstallString")
            If GameDir <> "" Then
                ' The text up to the first "*" is kept, reversed, cut after its first backslash,
                ' then reversed back. For example, "C:\Games\X\Uninst.exe*arg" becomes
                ' "C:\Games\X". If there is no "*", InStr gives 0 and the result is empty.
                GameDir = StrReverse(Mid(GameDir, 1, (InStr(GameDir, "*", CompareMethod.Binary))))
                GameDir = StrReverse(Mid(GameDir, InStr(GameDir, "\", CompareMethod.Binary) + 1, Len(GameDir)))
                TxtFileName.Text = GameDir
                DlgFileOpen.InitialDirectory = GameDir
            End If
        End If
    End Sub

    Private Sub CmdSelFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSelFile.Click
        If DlgFileOpen.ShowDialog = DialogResult.OK Then
            TxtFileName.Text = DlgFileOpen.FileName
        End If
    End Sub

    Private Sub TxtFileName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtFileName.KeyPress
        ' Enter only moves focus to the open button; nothing is opened until that button is
        ' clicked.
        If e.KeyChar = Chr(13) Then
            CmdOpenFile.Focus()
        End If
    End Sub

#Region "导入数据函数"
    ''' <summary>
    ''' Validates the chosen file and, if it is accepted, loads the summary and the first
    ''' selections. Every later edit depends on the OpenedFile and MajorIdx set here.
    ''' </summary>
    Private Sub FileVerify()
        Dim FileNo As Integer = FreeFile()
        ' Sixteen spaces make FileGet read exactly 16 bytes, the length of StdFileHeader.
        Dim StrHead As String = "                "
        Dim IntHead As Short = &H7FFF

        If TxtFileName.Text = "" Then
            MsgBox("存档文件名不能为空！")
            Exit Sub
        Else
            '警告！！如果注释了本段代码，每次读取文件都不检查文件是否存在，可能会
            '因为读取不存在的文件造成非法操作，导致程序被迫关闭！！
            Try
                ' FileLen throws FileNotFoundException for a missing file, so the method stops
                ' before FileOpen. In Binary mode FileOpen would otherwise create an empty file.
                FileLen(TxtFileName.Text)
            Catch ex As IO.FileNotFoundException
                MsgBox("指定的文件不存在！")
                Exit Sub
            End Try
            FileOpen(FileNo, TxtFileName.Text, OpenMode.Binary, OpenAccess.Default, OpenShare.Default)

            ' Binary-mode positions are 1-based: position 1 is offset 0, and position 17 is offset
            ' 16, just past the header text.
            FileGet(FileNo, StrHead, 1, )
            FileGet(FileNo, IntHead, 17)
            If (StrHead <> StdFileHeader) Or Not (IntHead = StdFileHeaderMsk) Then
                MsgBox("存档文件非法！")
                FileClose(FileNo)
                TxtFileName.Text = ""
                DlgFileOpen.FileName = ""
                Exit Sub
            Else
                ' OpenedFile is assigned before GetFileInfo and the combo selections below,
                ' because their handlers open the file by this name.
                OpenedFile = TxtFileName.Text
                GetFileInfo(FileNo)
                FileClose(FileNo)
                CmbMember.Enabled = True
                CmbShiLi.Enabled = True
                CmdSaveFile.Enabled = True
                CmdEdtMoney.Enabled = True
                CmdModiShip.Enabled = True
                CmdShowMap.Enabled = True
                CmdAddMem.Enabled = True
                ' Setting this raises CmbShiLi_SelectedIndexChanged, which loads that money slot
                ' into TxtMoney.
                CmbShiLi.SelectedIndex = MajorIdx
                ' MajorIdxToCmbIdx returns 255 for an index outside its table, and SelectedIndex
                ' accepts only -1 to 38. An index that is already selected fires no change event,
                ' so the handler is called for it here.
                If CmbMember.SelectedIndex = MajorIdxToCmbIdx(MajorIdx) Then CmbMember_SelectedIndexChanged(CmbMember, EventArgs.Empty)
                CmbMember.SelectedIndex = MajorIdxToCmbIdx(MajorIdx)
            End If
        End If
    End Sub
    Private Sub CmdOpenFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdOpenFile.Click
        FileVerify()

    End Sub
#End Region

#Region "修改海员属性事件处理"
    ''' <summary>
    ''' Reads the protagonist index, save number, level and the protagonist's money into the summary
    ''' label and the money box.
    ''' </summary>
    Private Sub GetFileInfo(ByVal FileNo As Byte)
        Dim Lvl As Byte = &HFF
        Dim NoSav As Byte = &HFF
        Dim NumMoney As Integer = &H7FFFFFFF

        ' The +1 turns each 0-based offset into FileGet's 1-based position. MajorIdx must be read
        ' first because it selects the money slot two lines down.
        FileGet(FileNo, MajorIdx, (MajorAdd + 1))
        FileGet(FileNo, NoSav, SavNoAdd + 1)
        FileGet(FileNo, Lvl, LevelAdd + 1)
        FileGet(FileNo, NumMoney, MoneyAdd(MajorIdx) + 1)
        ' Only the last two decimal digits are shown when the byte is 100 or more: 205 shows 5,
        ' and 150 shows 50.
        If NoSav > 199 Then
            NoSav = NoSav - 200
        ElseIf NoSav > 99 Then
            NoSav = NoSav - 100
        End If
        LblFileInfo.Text = "存档序号:" & NoSav & "  游戏主角:" & GetMajorName(MajorIdx) & "  主角等级:" & Lvl
        TxtMoney.Text = NumMoney.ToString
    End Sub
    '获得游戏主角名
    Private Function GetMajorName(ByVal MajorIdx As Byte) As String
        Dim MajorName As String = ""
        ' Only indexes 0 to 3, 13, 20 and 21 have names. Any other index gives "Err Name".
        Select Case MajorIdx
            Case 0
                MajorName = "拉斐尔  "
            Case 1
                MajorName = "丽璐    "
            Case 2
                MajorName = "赫德拉姆"
            Case 3
                MajorName = "李华梅  "
            Case 13
                MajorName = "伍丁    "
            Case 20
                MajorName = "杏太郎  "
            Case 21
                MajorName = "蒂雅    "
            Case Else
                MajorName = "Err Name"
        End Select
        GetMajorName = MajorName
    End Function
    Private Sub CmbMember_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbMember.SelectedIndexChanged
        Dim NowMember As Byte = CmbMember.SelectedIndex
        ' CmbMember lists the protagonists in a different order than MajorIdx: 1 and 2 are
        ' swapped, and 4, 5, 6 map to 20, 13, 21. This is the same mapping as MajorIdxToCmbIdx.
        ' AttrAdd itself is left as it is, so the next save's protagonist finds it unchanged.
        ' SaveMemAttr writes to CurAttrAdd, so it saves to whichever member was selected last.
        If (NowMember = 0 And MajorIdx = 0) Or (NowMember = 1 And MajorIdx = 2) Or _
           (NowMember = 2 And MajorIdx = 1) Or (NowMember = 3 And MajorIdx = 3) Or _
           (NowMember = 4 And MajorIdx = 20) Or (NowMember = 5 And MajorIdx = 13) Or _
           (NowMember = 6 And MajorIdx = 21) Then
            '当前人物和主角相同，属性表的头35字节与其他海员不同，特殊处理
            CurAttrAdd = MajorAdd
        Else
            ' Other members use their AttrAdd entry; index 8, for example, reads the record at
            ' offset 11559.
            CurAttrAdd = AttrAdd(NowMember)
        End If
        ReadMemAttr(CurAttrAdd)
    End Sub
    '读入指定存档文件的当前人物的属性信息
    Private Sub ReadMemAttr(ByVal Add As Short)
        ' Reads one record starting at Add. Six single-byte stats sit at +2 to +7, two four-byte
        ' experience values at +8 and +12, a two-byte value at +16, and single bytes at +18 to
        ' +21.
        Dim FileNo As Integer = FreeFile()
        Dim TiLi As Byte = 0, MinJie As Byte = 0, MeiLi As Byte = 0, ZhiLi As Byte = 0
        Dim Exp1 As Integer = 0, Exp2 As Integer = 0, CurMing As Short = 0
        Dim JingShen As Byte = 0, Yunqi As Byte = 0, XinQing As Byte = 0, HealthIdx As Byte = 0, EquipIndx As Byte = 0
        Dim EquipByt1 As Byte = 0, EquipByt2 As Byte = 0

        FileOpen(FileNo, OpenedFile, OpenMode.Binary, OpenAccess.Default, OpenShare.Default)
        FileGet(FileNo, TiLi, Add + 1 + 2)       '体力
        FileGet(FileNo, MinJie, Add + 1 + 3)     '敏捷
        FileGet(FileNo, MeiLi, Add + 1 + 4)      '魅力
        FileGet(FileNo, ZhiLi, Add + 1 + 5)      '智力
        FileGet(FileNo, JingShen, Add + 1 + 6)   '精神
        FileGet(FileNo, Yunqi, Add + 1 + 7)      '运气
        FileGet(FileNo, Exp1, Add + 1 + 8)      '经验值一
        FileGet(FileNo, Exp2, Add + 1 + 12)     '经验值二
        FileGet(FileNo, CurMing, Add + 1 + 16)     '当前生命值
        FileGet(FileNo, HealthIdx, Add + 1 + 18)     '健康状况
        FileGet(FileNo, XinQing, Add + 1 + 19)     '心情
        FileGet(FileNo, EquipByt1, Add + 1 + 20)
        FileGet(FileNo, EquipByt2, Add + 1 + 21)
        FileClose(FileNo)
        ' Only the exact pair 0x30, 0x48 selects equipment item 0. Any other pair selects item 1.
        If EquipByt1 <> 48 Or EquipByt2 <> 72 Then  '0x30,0x48代表装备刀和甲，均未装备（226-240刀），
            EquipIndx = 1
            '0xD1 D1 0x31 48   此时无刀，甲为 0x31 31, 0x31 30，0x31 38表示不同的甲
        End If
        TxtTiLi.Text = TiLi.ToString
        TxtMinJie.Text = MinJie.ToString
        TxtMeiLi.Text = MeiLi.ToString
        TxtZhiLi.Text = ZhiLi.ToString
        TxtJingshen.Text = JingShen.ToString
        TxtYunQi.Text = Yunqi.ToString
        TxtExp1.Text = Exp1.ToString
        TxtExp2.Text = Exp2.ToString
        TxtCurMing.Text = CurMing.ToString
        ' The stored bytes become list indexes directly, so each must be a valid item index of
        ' CmbHealth and CmbXinQing.
        CmbHealth.SelectedIndex = HealthIdx
        CmbXinQing.SelectedIndex = XinQing
        CmbEquip.SelectedIndex = EquipIndx
    End Sub
    '保存指定存档文件的当前人物的属性信息 FileSystem.FilePut()函数参考：
    '如果要放置变量或固定长度字符串字段以外的任何东西，其前面都必须放置 Put 语句中指定的 recnumber，
    '否则，Basic 代码无法准确识别内容 ，并将发生错误。
    '如果要放置变量或以前 已放置的固定长度字符串字段以外的任何东西，其后面都必须跟上定长字符串对象。例如，
    '不能将可变长度字符串存储到不是固定大小的元素 中。
    Private Sub SaveMemAttr()
        Dim FileNo As Integer = FreeFile()
        ' Val returns a Double. Converting it to Short rounds, and text beyond -32768 to 32767
        ' raises OverflowException before the range check runs; CmdSaveFile_Click reports it.
        Dim TiLi As Short = Val(TxtTiLi.Text)
        ' Val stops at the first character it cannot parse, so "25x" gives 25 and empty text gives
        ' 0.
        Dim MinJie As Short = Val(TxtMinJie.Text)
        Dim MeiLi As Short = Val(TxtMeiLi.Text)
        Dim ZhiLi As Short = Val(TxtZhiLi.Text)
        Dim JingShen As Short = Val(TxtJingshen.Text)
        Dim Yunqi As Short = Val(TxtYunQi.Text)
        Dim Exp1 As Integer = Val(TxtExp1.Text)
        Dim Exp2 As Integer = Val(TxtExp2.Text)
        Dim CurMing As Short = Val(TxtCurMing.Text)
        Dim HealthIdx As Short = CmbHealth.SelectedIndex
        Dim XinQing As Short = CmbXinQing.SelectedIndex
        Dim EquipByt1 As Byte
        Dim EquipByt2 As Byte

        ' Accepted ranges are 0 to 255 for the six stats, 0 to 300000 for each experience value
        ' and 0 to 999 for CurMing. Nothing is written if any value falls outside its range.
        If (TiLi < 0) Or (TiLi > 255) Or (MinJie < 0) Or (MinJie > 255) Or (MeiLi < 0) Or (MeiLi > 255) Or _
        (ZhiLi < 0) Or (ZhiLi > 255) Or (JingShen < 0) Or (JingShen > 255) Or (Yunqi < 0) Or (Yunqi > 255) Or _
        (Exp1 < 0) Or (Exp1 > 300000) Or (Exp2 < 0) Or (Exp2 > 300000) Or (CurMing < 0) Or (CurMing > 999) Then
            MsgBox("人物属性值越界！")
            FileClose(FileNo)
            Exit Sub
        End If
        ' Item 0 writes the same 0x30, 0x48 pair that ReadMemAttr maps back to item 0. Item 1
        ' writes 0xD1, 0xD1, which reads back as item 1.
        If CmbEquip.SelectedIndex = 0 Then      '装备刀和甲，设置值；否则均不装备
            EquipByt1 = &H30
            EquipByt2 = &H48
        Else
            EquipByt1 = &HD1
            EquipByt2 = &HD1
        End If
        FileOpen(FileNo, OpenedFile, OpenMode.Binary, OpenAccess.Default, OpenShare.Default)
        ' These fields are Short, so each FilePut writes two bytes, low byte first. For values 0
        ' to 255 the high byte is 0 and lands on the next field's offset, where the following
        ' write overwrites it. The writes must therefore stay in ascending offset order; XinQing's
        ' high byte at +20 is covered by EquipByt1.
        FilePut(FileNo, TiLi, CurAttrAdd + 1 + 2)       '体力
        FilePut(FileNo, MinJie, CurAttrAdd + 1 + 3)     '敏捷
        FilePut(FileNo, MeiLi, CurAttrAdd + 1 + 4)      '魅力
        FilePut(FileNo, ZhiLi, CurAttrAdd + 1 + 5)      '智力
        FilePut(FileNo, JingShen, CurAttrAdd + 1 + 6)   '精神
        FilePut(FileNo, Yunqi, CurAttrAdd + 1 + 7)      '运气
        ' Exp1 and Exp2 are four-byte Integers filling +8 to +15, and CurMing fills both bytes at
        ' +16 and +17, so these three do not spill into a later field.
        FilePut(FileNo, Exp1, CurAttrAdd + 1 + 8)      '经验值一
        FilePut(FileNo, Exp2, CurAttrAdd + 1 + 12)     '经验值二
        FilePut(FileNo, CurMing, CurAttrAdd + 1 + 16)     '当前生命值
        FilePut(FileNo, HealthIdx, CurAttrAdd + 1 + 18)     '健康状况
        FilePut(FileNo, XinQing, CurAttrAdd + 1 + 19)       '心情
        FilePut(FileNo, EquipByt1, CurAttrAdd + 1 + 20)
        FilePut(FileNo, EquipByt2, CurAttrAdd + 1 + 21)
        FileClose(FileNo)
    End Sub
    ''' <summary>
    ''' Values that convert but fall outside the limits get the same message from inside
    ''' SaveMemAttr. This catch handles only conversions that overflow.
    ''' </summary>
    Private Sub CmdSaveFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveFile.Click
        Try
            SaveMemAttr()
        Catch ex As OverflowException
            MsgBox("人物属性值越界！")
        End Try
    End Sub
#End Region


#Region "修改持有金币"

    ''' <summary>
    ''' Writes the money box as a four-byte Integer into the slot chosen in CmbShiLi, which is not
    ''' necessarily the protagonist's slot.
    ''' </summary>
    Private Sub ModiMoney()
        Dim FileNo As Integer = FreeFile()
        ' Val reads only the leading number, so "500abc" saves 500 and empty text saves 0.
        Dim NumMoney As Integer = Val(TxtMoney.Text)

        ' Accepted range is 0 to 1,000,000,001. Text beyond the Integer range raises
        ' OverflowException on the Val conversion first; CmdEdtMoney_Click reports it.
        If NumMoney < 0 Or NumMoney > 1000000001 Then
            MsgBox("你太贪了！")
            FileClose(FileNo)
            Exit Sub
        End If
        FileOpen(FileNo, OpenedFile, OpenMode.Binary, OpenAccess.Default, OpenShare.Default)
        FilePut(FileNo, NumMoney, MoneyAdd(CmbShiLi.SelectedIndex) + 1)
        FileClose(FileNo)
    End Sub

    ''' <summary>
    ''' Runs on every selection change, including the one FileVerify makes, and shows the four-byte
    ''' value stored at that slot.
    ''' </summary>
    Private Sub CmbShiLi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbShiLi.SelectedIndexChanged
        Dim FileNo As Integer = FreeFile()
        Dim NumMoney As Integer = 0
        FileOpen(FileNo, OpenedFile, OpenMode.Binary, OpenAccess.Default, OpenShare.Default)
        FileGet(FileNo, NumMoney, MoneyAdd(CmbShiLi.SelectedIndex) + 1)
        TxtMoney.Text = NumMoney.ToString
        FileClose(FileNo)
    End Sub
    Private Sub CmdEdtMoney_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdtMoney.Click
        Try
            ModiMoney()
        Catch ex As OverflowException
            MsgBox("你太贪了！")
        End Try
    End Sub

#End Region

    Private Sub CmdShowMap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdShowMap.Click
        Dim FileNo As Integer = FreeFile()
        ' Written as a four-byte Integer, this puts the bytes FF FF FF 00 at MapAdd, low byte
        ' first.
        Dim GetMap As Integer = &HFFFFFF
        FileOpen(FileNo, OpenedFile, OpenMode.Binary, OpenAccess.Default, OpenShare.Default)
        FilePut(FileNo, GetMap, MapAdd + 1)
        FileClose(FileNo)
        MsgBox("世界地图打开成功！")
    End Sub


#Region "船舱布局修改"

    Private Sub CmdModiShip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdModiShip.Click
        ' SetOthShipCabin finishes and closes its file before InitCabin opens the file again.
        SetOthShipCabin()   '为防止数据混乱，重新设置其他船只布局为0，保留间谍情报员
        InitCabin(Frm2Obj)
        Frm2Obj.FileName = OpenedFile
        Frm2Obj.Show()

    End Sub
    ''' <summary>
    ''' FileGet fills the whole 31-byte Cabin array from CabinAdd. Each byte is shown in Form2's box
    ''' of the next number, so Cabin(0) goes to Txt01 and Cabin(30) to Txt31.
    ''' </summary>
    Private Sub InitCabin(ByRef Form2Obj As Form2)
        Dim FileNo As Integer = FreeFile()

        FileOpen(FileNo, OpenedFile, OpenMode.Binary, OpenAccess.Default, OpenShare.Default)
        FileGet(FileNo, Cabin, CabinAdd + 1)
        Form2Obj.Txt01.Text = CStr(Cabin(0))
        Form2Obj.Txt02.Text = CStr(Cabin(1))
        Form2Obj.Txt03.Text = CStr(Cabin(2))
        Form2Obj.Txt04.Text = CStr(Cabin(3))
        Form2Obj.Txt05.Text = CStr(Cabin(4))
        Form2Obj.Txt06.Text = CStr(Cabin(5))
        Form2Obj.Txt07.Text = CStr(Cabin(6))
        Form2Obj.Txt08.Text = CStr(Cabin(7))
        Form2Obj.Txt09.Text = CStr(Cabin(8))
        Form2Obj.Txt10.Text = CStr(Cabin(9))
        Form2Obj.Txt11.Text = CStr(Cabin(10))
        Form2Obj.Txt12.Text = CStr(Cabin(11))
        Form2Obj.Txt13.Text = CStr(Cabin(12))
        Form2Obj.Txt14.Text = CStr(Cabin(13))
        Form2Obj.Txt15.Text = CStr(Cabin(14))
        Form2Obj.Txt16.Text = CStr(Cabin(15))
        Form2Obj.Txt17.Text = CStr(Cabin(16))
        Form2Obj.Txt18.Text = CStr(Cabin(17))
        Form2Obj.Txt19.Text = CStr(Cabin(18))
        Form2Obj.Txt20.Text = CStr(Cabin(19))
        Form2Obj.Txt21.Text = CStr(Cabin(20))
        Form2Obj.Txt22.Text = CStr(Cabin(21))
        Form2Obj.Txt23.Text = CStr(Cabin(22))
        Form2Obj.Txt24.Text = CStr(Cabin(23))
        Form2Obj.Txt25.Text = CStr(Cabin(24))
        Form2Obj.Txt26.Text = CStr(Cabin(25))
        Form2Obj.Txt27.Text = CStr(Cabin(26))
        Form2Obj.Txt28.Text = CStr(Cabin(27))
        Form2Obj.Txt29.Text = CStr(Cabin(28))
        Form2Obj.Txt30.Text = CStr(Cabin(29))
        Form2Obj.Txt31.Text = CStr(Cabin(30))
        FileClose(FileNo)
    End Sub
    ''' <summary>
    ''' Writes whatever the Cabin array holds when called, together with two fixed byte runs around
    ''' it. An empty file name writes nothing and shows a message.
    ''' </summary>
    Public Sub SaveCabin(ByVal FileName As String)
        Dim FileNo As Integer = FreeFile()
        Dim Idx As Byte = 0
        ' ShipTBL1 covers offsets 24268 to 24272, and the cabin block starts six bytes after
        ' MainShipAdd, at 24274.
        Dim ShipTBL1() As Byte = {&H21, &H5, &H5, &H5, &HFC}
        Dim ShipTBL2() As Byte = {&H5, &H1, &HFF}
        If FileName <> "" Then
            FileOpen(FileNo, FileName, OpenMode.Binary, OpenAccess.Default, OpenShare.Default)
            ' ShipTBL1 starts the flagship record, and ShipTBL2 follows the 31 cabin bytes.
            FilePut(FileNo, ShipTBL1, MainShipAdd + 1)    '修复使用修改过的船移动到其他地点时出现的错乱
            ' CabinAdd + 31 places these three bytes at offsets 24305 to 24307, directly after the
            ' 31 cabin bytes.
            FilePut(FileNo, ShipTBL2, CabinAdd + Cabin.Length + 1)
            For Idx = 0 To 30
                ' A value above 24 is replaced by 24, both in the array and in the file.
                If Cabin(Idx) < 0 Or Cabin(Idx) > 24 Then
                    Cabin(Idx) = 24
                End If
                FilePut(FileNo, Cabin(Idx), CabinAdd + 1 + Idx)
            Next Idx
            FileClose(FileNo)
        Else
            MsgBox("打开文件失败！")
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Checks the first byte of each of four ship records. Any record whose first byte is not 40
    ''' gets the template written over it, followed by one distinguishing byte.
    ''' </summary>
    Private Sub SetOthShipCabin()
        Dim FileNo As Integer = FreeFile()
        Dim Idx As Byte = 0
        Dim FilePos As Short = 32767
        Dim Cdata As Byte = 0
        ' This local Cabin hides the Cabin field, so the cabin array is not touched here.
        Dim Cabin As Byte = 0
        FileOpen(FileNo, OpenedFile, OpenMode.Binary, OpenAccess.Default, OpenShare.Default)
        For Idx = 0 To 3
            If MajorIdx = 13 Then   '如果主角是伍丁，则用不同的地址表
                FilePos = WuDingShipAdd(Idx)
            Else
                FilePos = OthShipAdd(Idx)
            End If
            FileGet(FileNo, Cdata, FilePos + 1)        '先检查此地址的数据是否为有效读数
            ' A record whose first byte is 40 is left exactly as it is.
            If Cdata <> 40 Then
                ' The template's byte 38 (13) is overwritten just below with 0, 4, 5 or 6 for
                ' records 0 to 3.
                FilePut(FileNo, OthShipCabin, FilePos + 1)
                Select Case Idx
                    Case 0
                        Cabin = 0
                        FilePut(FileNo, Cabin, FilePos + 1 + 38)
                    Case 1
                        Cabin = 4
                        FilePut(FileNo, Cabin, FilePos + 1 + 38)
                    Case 2
                        Cabin = 5
                        FilePut(FileNo, Cabin, FilePos + 1 + 38)
                    Case 3
                        Cabin = 6
                        FilePut(FileNo, Cabin, FilePos + 1 + 38)
                End Select
            End If
        Next Idx
        ' FileClose with no argument closes every file opened with FileOpen, not only FileNo.
        FileClose()
    End Sub

#End Region

    Private Sub LinkLabel1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel1.MouseLeave
        LblNotes.Visible = False
    End Sub
    Private Sub LinkLabel1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel1.MouseHover
        LblNotes.Visible = True
    End Sub
    '将游戏主角名索引转换为海员列表中的Combox选择索引
    Private Function MajorIdxToCmbIdx(ByVal MajorIdx As Byte) As Byte
        Dim CmbIdx As Byte = &HFF
        Select Case MajorIdx
            Case 0  '拉斐尔
                CmbIdx = 0
            Case 1  '丽璐
                CmbIdx = 2
            Case 2  '赫德拉姆
                CmbIdx = 1
            Case 3  '李华梅
                CmbIdx = 3
            Case 13     '伍丁
                CmbIdx = 5
            Case 20     '杏太郎
                CmbIdx = 4
            Case 21     '蒂雅
                CmbIdx = 6
        End Select
        Return CmbIdx
    End Function
    '添加一个海员，还应该添加一个道具，对于有个性的海员如法娣玛，杰拿斯，但是要求不出现游戏主角
    '比如拉斐尔，要解决这个问题，读存档文件中的海员总数确保存在自船处，再写入数据。
    Private Sub CmdAddMem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAddMem.Click
        Frm3Obj.FileName = OpenedFile
        GetMemStat(Frm3Obj)
        MsgBox("请根据主角添加合法海员，否则可能引起混乱！")
        Frm3Obj.Show()

    End Sub
    '遍历海员列表，发现主角信息，勾选主角拥有的海员
    Private Sub GetMemStat(ByRef Frm3Obj As Form3)
        Dim FileNo As Integer = FreeFile()
        Dim Idx As Byte = 0
        FileOpen(FileNo, OpenedFile, OpenMode.Binary, OpenAccess.Default, OpenShare.Default)
        ' Crew slot k reads the first byte of record AttrAdd(6 + k). For example, slot 1 reads
        ' offset 11534 and slot 32 reads offset 12309.
        For Idx = 1 To 32
            FileGet(FileNo, Member(Idx), AttrAdd(6 + Idx) + 1)
        Next Idx
        ' The dialog is shown again for each save, so the ticks of the last one are cleared first.
        For Each Box As CheckBox In Frm3Obj.Controls.OfType(Of CheckBox)()
            Box.Checked = False
        Next
        ' Box k is ticked when crew byte k equals MajorIdx.
        If Member(1) = MajorIdx Then Frm3Obj.CheckBox1.Checked = True
        If Member(2) = MajorIdx Then Frm3Obj.CheckBox2.Checked = True
        If Member(3) = MajorIdx Then Frm3Obj.CheckBox3.Checked = True
        If Member(4) = MajorIdx Then Frm3Obj.CheckBox4.Checked = True
        If Member(5) = MajorIdx Then Frm3Obj.CheckBox5.Checked = True
        If Member(6) = MajorIdx Then Frm3Obj.CheckBox6.Checked = True
        If Member(7) = MajorIdx Then Frm3Obj.CheckBox7.Checked = True
        If Member(8) = MajorIdx Then Frm3Obj.CheckBox8.Checked = True
        If Member(9) = MajorIdx Then Frm3Obj.CheckBox9.Checked = True
        If Member(10) = MajorIdx Then Frm3Obj.CheckBox10.Checked = True
        If Member(11) = MajorIdx Then Frm3Obj.CheckBox11.Checked = True
        If Member(12) = MajorIdx Then Frm3Obj.CheckBox12.Checked = True
        If Member(13) = MajorIdx Then Frm3Obj.CheckBox13.Checked = True
        If Member(14) = MajorIdx Then Frm3Obj.CheckBox14.Checked = True
        If Member(15) = MajorIdx Then Frm3Obj.CheckBox15.Checked = True
        If Member(16) = MajorIdx Then Frm3Obj.CheckBox16.Checked = True
        If Member(17) = MajorIdx Then Frm3Obj.CheckBox17.Checked = True
        If Member(18) = MajorIdx Then Frm3Obj.CheckBox18.Checked = True
        If Member(19) = MajorIdx Then Frm3Obj.CheckBox19.Checked = True
        If Member(20) = MajorIdx Then Frm3Obj.CheckBox20.Checked = True
        If Member(21) = MajorIdx Then Frm3Obj.CheckBox21.Checked = True
        If Member(22) = MajorIdx Then Frm3Obj.CheckBox22.Checked = True
        If Member(23) = MajorIdx Then Frm3Obj.CheckBox23.Checked = True
        If Member(24) = MajorIdx Then Frm3Obj.CheckBox24.Checked = True
        If Member(25) = MajorIdx Then Frm3Obj.CheckBox25.Checked = True
        If Member(26) = MajorIdx Then Frm3Obj.CheckBox26.Checked = True
        If Member(27) = MajorIdx Then Frm3Obj.CheckBox27.Checked = True
        If Member(28) = MajorIdx Then Frm3Obj.CheckBox28.Checked = True
        If Member(29) = MajorIdx Then Frm3Obj.CheckBox29.Checked = True
        If Member(30) = MajorIdx Then Frm3Obj.CheckBox30.Checked = True
        If Member(31) = MajorIdx Then Frm3Obj.CheckBox31.Checked = True
        If Member(32) = MajorIdx Then Frm3Obj.CheckBox32.Checked = True
        FileClose(FileNo)
    End Sub

    Public Sub AddMem(ByVal FileName As String)
        Dim FileNo As Integer = FreeFile()
        Dim Idx As Byte = 0
        If FileName <> "" Then
            FileOpen(FileNo, FileName, OpenMode.Binary, OpenAccess.Default, OpenShare.Default)
            ' MajorIdx is read again from the file being written, and this must happen before the
            ' loop, because the loop writes that value.
            FileGet(FileNo, MajorIdx, MajorAdd + 1)
            For Idx = 1 To 32
                ' All 32 crew records are written on every call from Member as it stands. An entry
                ' of 255 gets MajorIdx, and any other value gets 0x1A.
                If Member(Idx) = 255 Then
                    FilePut(FileNo, MajorIdx, AttrAdd(6 + Idx) + 1)
                Else
                    FilePut(FileNo, CByte(&H1A), AttrAdd(6 + Idx) + 1)
                End If
            Next Idx
            FileClose(FileNo)
        Else
            MsgBox("打开文件失败！")
            Exit Sub
        End If
    End Sub
End Class
