Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.LblGameDir = New System.Windows.Forms.Label
        Me.TxtFileName = New System.Windows.Forms.TextBox
        Me.CmdSelFile = New System.Windows.Forms.Button
        Me.DlgFileOpen = New System.Windows.Forms.OpenFileDialog
        Me.CmdOpenFile = New System.Windows.Forms.Button
        Me.GrpFileInfo = New System.Windows.Forms.GroupBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LblFileInfo = New System.Windows.Forms.Label
        Me.CmdSaveFile = New System.Windows.Forms.Button
        Me.TxtMoney = New System.Windows.Forms.TextBox
        Me.LblMoney = New System.Windows.Forms.Label
        Me.LblMmbStat = New System.Windows.Forms.Label
        Me.GrpMemStat = New System.Windows.Forms.GroupBox
        Me.CmbEquip = New System.Windows.Forms.ComboBox
        Me.CmbXinQing = New System.Windows.Forms.ComboBox
        Me.CmbHealth = New System.Windows.Forms.ComboBox
        Me.CmbMember = New System.Windows.Forms.ComboBox
        Me.TxtExp2 = New System.Windows.Forms.TextBox
        Me.TxtJingshen = New System.Windows.Forms.TextBox
        Me.TxtZhiLi = New System.Windows.Forms.TextBox
        Me.TxtTiLi = New System.Windows.Forms.TextBox
        Me.LblTiLi = New System.Windows.Forms.Label
        Me.TxtMinJie = New System.Windows.Forms.TextBox
        Me.LblMinJie = New System.Windows.Forms.Label
        Me.TxtMeiLi = New System.Windows.Forms.TextBox
        Me.LblMeiLi = New System.Windows.Forms.Label
        Me.TxtExp1 = New System.Windows.Forms.TextBox
        Me.LblExp1 = New System.Windows.Forms.Label
        Me.LblJingShen = New System.Windows.Forms.Label
        Me.LblExp2 = New System.Windows.Forms.Label
        Me.LblZhiLi = New System.Windows.Forms.Label
        Me.TxtYunQi = New System.Windows.Forms.TextBox
        Me.LblYunQi = New System.Windows.Forms.Label
        Me.TxtCurMing = New System.Windows.Forms.TextBox
        Me.LblCurMing = New System.Windows.Forms.Label
        Me.LblHealth = New System.Windows.Forms.Label
        Me.LblXinQing = New System.Windows.Forms.Label
        Me.LblEquip = New System.Windows.Forms.Label
        Me.GrpShiLi = New System.Windows.Forms.GroupBox
        Me.CmbShiLi = New System.Windows.Forms.ComboBox
        Me.LblSiLi = New System.Windows.Forms.Label
        Me.CmdEdtMoney = New System.Windows.Forms.Button
        Me.CmdShowMap = New System.Windows.Forms.Button
        Me.CmdModiShip = New System.Windows.Forms.Button
        Me.GrpCmd = New System.Windows.Forms.GroupBox
        Me.LblAuthor = New System.Windows.Forms.Label
        Me.LblNotes = New System.Windows.Forms.Label
        Me.CmdAddMem = New System.Windows.Forms.Button
        Me.GrpFileInfo.SuspendLayout()
        Me.GrpMemStat.SuspendLayout()
        Me.GrpShiLi.SuspendLayout()
        Me.GrpCmd.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblGameDir
        '
        Me.LblGameDir.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.LblGameDir.Location = New System.Drawing.Point(4, 8)
        Me.LblGameDir.Name = "LblGameDir"
        Me.LblGameDir.Size = New System.Drawing.Size(76, 16)
        Me.LblGameDir.TabIndex = 0
        Me.LblGameDir.Text = "存档文件："
        '
        'TxtFileName
        '
        Me.TxtFileName.Location = New System.Drawing.Point(68, 4)
        Me.TxtFileName.Name = "TxtFileName"
        Me.TxtFileName.Size = New System.Drawing.Size(260, 21)
        Me.TxtFileName.TabIndex = 1
        Me.TxtFileName.Text = ""
        '
        'CmdSelFile
        '
        Me.CmdSelFile.Image = CType(resources.GetObject("CmdSelFile.Image"), System.Drawing.Image)
        Me.CmdSelFile.Location = New System.Drawing.Point(329, 3)
        Me.CmdSelFile.Name = "CmdSelFile"
        Me.CmdSelFile.Size = New System.Drawing.Size(40, 22)
        Me.CmdSelFile.TabIndex = 2
        '
        'DlgFileOpen
        '
        Me.DlgFileOpen.DefaultExt = "dk4"
        Me.DlgFileOpen.Filter = "存档文件(savdat?.dk4)|savdat?.dk4"
        Me.DlgFileOpen.Title = "请选择要编辑的存档文件："
        '
        'CmdOpenFile
        '
        Me.CmdOpenFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdOpenFile.Location = New System.Drawing.Point(373, 3)
        Me.CmdOpenFile.Name = "CmdOpenFile"
        Me.CmdOpenFile.Size = New System.Drawing.Size(37, 22)
        Me.CmdOpenFile.TabIndex = 3
        Me.CmdOpenFile.Text = "读入"
        '
        'GrpFileInfo
        '
        Me.GrpFileInfo.Controls.Add(Me.LinkLabel1)
        Me.GrpFileInfo.Controls.Add(Me.LblFileInfo)
        Me.GrpFileInfo.Location = New System.Drawing.Point(-1, 24)
        Me.GrpFileInfo.Name = "GrpFileInfo"
        Me.GrpFileInfo.Size = New System.Drawing.Size(425, 32)
        Me.GrpFileInfo.TabIndex = 4
        Me.GrpFileInfo.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Font = New System.Drawing.Font("黑体", 10.0!)
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Tomato
        Me.LinkLabel1.Location = New System.Drawing.Point(376, 10)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(32, 18)
        Me.LinkLabel1.TabIndex = 1
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "注意"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFileInfo
        '
        Me.LblFileInfo.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.LblFileInfo.ForeColor = System.Drawing.Color.Green
        Me.LblFileInfo.Location = New System.Drawing.Point(5, 12)
        Me.LblFileInfo.Name = "LblFileInfo"
        Me.LblFileInfo.Size = New System.Drawing.Size(408, 15)
        Me.LblFileInfo.TabIndex = 0
        Me.LblFileInfo.Text = "存档序号:    游戏主角:          主角等级:  "
        '
        'CmdSaveFile
        '
        Me.CmdSaveFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdSaveFile.Location = New System.Drawing.Point(234, 11)
        Me.CmdSaveFile.Name = "CmdSaveFile"
        Me.CmdSaveFile.Size = New System.Drawing.Size(88, 24)
        Me.CmdSaveFile.TabIndex = 7
        Me.CmdSaveFile.Text = "保存海员属性"
        '
        'TxtMoney
        '
        Me.TxtMoney.Location = New System.Drawing.Point(335, 10)
        Me.TxtMoney.Name = "TxtMoney"
        Me.TxtMoney.Size = New System.Drawing.Size(77, 21)
        Me.TxtMoney.TabIndex = 2
        Me.TxtMoney.Text = ""
        Me.TxtMoney.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblMoney
        '
        Me.LblMoney.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.LblMoney.Location = New System.Drawing.Point(275, 13)
        Me.LblMoney.Name = "LblMoney"
        Me.LblMoney.Size = New System.Drawing.Size(64, 16)
        Me.LblMoney.TabIndex = 1
        Me.LblMoney.Text = "持有金币"
        Me.LblMoney.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LblMmbStat
        '
        Me.LblMmbStat.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.LblMmbStat.Location = New System.Drawing.Point(6, 15)
        Me.LblMmbStat.Name = "LblMmbStat"
        Me.LblMmbStat.Size = New System.Drawing.Size(76, 16)
        Me.LblMmbStat.TabIndex = 5
        Me.LblMmbStat.Text = "海员状态"
        '
        'GrpMemStat
        '
        Me.GrpMemStat.Controls.Add(Me.LblMmbStat)
        Me.GrpMemStat.Controls.Add(Me.CmbEquip)
        Me.GrpMemStat.Controls.Add(Me.CmbXinQing)
        Me.GrpMemStat.Controls.Add(Me.CmbHealth)
        Me.GrpMemStat.Controls.Add(Me.CmbMember)
        Me.GrpMemStat.Controls.Add(Me.TxtExp2)
        Me.GrpMemStat.Controls.Add(Me.TxtJingshen)
        Me.GrpMemStat.Controls.Add(Me.TxtZhiLi)
        Me.GrpMemStat.Controls.Add(Me.TxtTiLi)
        Me.GrpMemStat.Controls.Add(Me.LblTiLi)
        Me.GrpMemStat.Controls.Add(Me.TxtMinJie)
        Me.GrpMemStat.Controls.Add(Me.LblMinJie)
        Me.GrpMemStat.Controls.Add(Me.TxtMeiLi)
        Me.GrpMemStat.Controls.Add(Me.LblMeiLi)
        Me.GrpMemStat.Controls.Add(Me.TxtExp1)
        Me.GrpMemStat.Controls.Add(Me.LblExp1)
        Me.GrpMemStat.Controls.Add(Me.LblJingShen)
        Me.GrpMemStat.Controls.Add(Me.LblExp2)
        Me.GrpMemStat.Controls.Add(Me.LblZhiLi)
        Me.GrpMemStat.Controls.Add(Me.TxtYunQi)
        Me.GrpMemStat.Controls.Add(Me.LblYunQi)
        Me.GrpMemStat.Controls.Add(Me.TxtCurMing)
        Me.GrpMemStat.Controls.Add(Me.LblCurMing)
        Me.GrpMemStat.Controls.Add(Me.LblHealth)
        Me.GrpMemStat.Controls.Add(Me.LblXinQing)
        Me.GrpMemStat.Controls.Add(Me.LblEquip)
        Me.GrpMemStat.Location = New System.Drawing.Point(-1, 48)
        Me.GrpMemStat.Name = "GrpMemStat"
        Me.GrpMemStat.Size = New System.Drawing.Size(425, 88)
        Me.GrpMemStat.TabIndex = 6
        Me.GrpMemStat.TabStop = False
        '
        'CmbEquip
        '
        Me.CmbEquip.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbEquip.Items.AddRange(New Object() {"刀和甲", "其他/卸下"})
        Me.CmbEquip.Location = New System.Drawing.Point(335, 62)
        Me.CmbEquip.Name = "CmbEquip"
        Me.CmbEquip.Size = New System.Drawing.Size(78, 20)
        Me.CmbEquip.TabIndex = 10
        '
        'CmbXinQing
        '
        Me.CmbXinQing.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbXinQing.Items.AddRange(New Object() {"高昂", "精神", "轻松", "普通", "郁闷", "混乱"})
        Me.CmbXinQing.Location = New System.Drawing.Point(245, 62)
        Me.CmbXinQing.Name = "CmbXinQing"
        Me.CmbXinQing.Size = New System.Drawing.Size(48, 20)
        Me.CmbXinQing.TabIndex = 9
        '
        'CmbHealth
        '
        Me.CmbHealth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbHealth.Items.AddRange(New Object() {"健康", "疲劳", "轻伤", "重伤", "濒死", "疾病", "死亡"})
        Me.CmbHealth.Location = New System.Drawing.Point(149, 62)
        Me.CmbHealth.Name = "CmbHealth"
        Me.CmbHealth.Size = New System.Drawing.Size(48, 20)
        Me.CmbHealth.TabIndex = 8
        '
        'CmbMember
        '
        Me.CmbMember.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbMember.Items.AddRange(New Object() {"拉斐尔", "赫德拉姆", "丽璐", "李华梅", "杏太郎", "伍丁", "蒂雅", "杰拿斯", "库拉乌迪", "弗利奥", "克莉丝丁娜", "阿尔加迪斯", "卡米尔", "希恩", "詹姆", "行久", "铁礼列", "埃米利奥", "安杰洛", "格尔哈特", "阿尔", "查理", "科鲁罗", "费南德", "易安", "塞维", "曼努埃尔", "塞拉", "乙凤", "尤里安", "阿芝莎", "林森", "阿米娜", "德尼雅", "法娣玛", "哈希姆", "柳科", "谢尔", "塞西莉雅"})
        Me.CmbMember.Location = New System.Drawing.Point(7, 35)
        Me.CmbMember.Name = "CmbMember"
        Me.CmbMember.Size = New System.Drawing.Size(80, 20)
        Me.CmbMember.TabIndex = 7
        '
        'TxtExp2
        '
        Me.TxtExp2.Location = New System.Drawing.Point(364, 37)
        Me.TxtExp2.Name = "TxtExp2"
        Me.TxtExp2.Size = New System.Drawing.Size(48, 21)
        Me.TxtExp2.TabIndex = 6
        Me.TxtExp2.Text = ""
        Me.TxtExp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtJingshen
        '
        Me.TxtJingshen.Location = New System.Drawing.Point(190, 37)
        Me.TxtJingshen.Name = "TxtJingshen"
        Me.TxtJingshen.Size = New System.Drawing.Size(28, 21)
        Me.TxtJingshen.TabIndex = 6
        Me.TxtJingshen.Text = ""
        Me.TxtJingshen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtZhiLi
        '
        Me.TxtZhiLi.Location = New System.Drawing.Point(118, 37)
        Me.TxtZhiLi.Name = "TxtZhiLi"
        Me.TxtZhiLi.Size = New System.Drawing.Size(28, 21)
        Me.TxtZhiLi.TabIndex = 6
        Me.TxtZhiLi.Text = ""
        Me.TxtZhiLi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtTiLi
        '
        Me.TxtTiLi.Location = New System.Drawing.Point(118, 12)
        Me.TxtTiLi.Name = "TxtTiLi"
        Me.TxtTiLi.Size = New System.Drawing.Size(28, 21)
        Me.TxtTiLi.TabIndex = 6
        Me.TxtTiLi.Text = ""
        Me.TxtTiLi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblTiLi
        '
        Me.LblTiLi.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.LblTiLi.Location = New System.Drawing.Point(88, 15)
        Me.LblTiLi.Name = "LblTiLi"
        Me.LblTiLi.Size = New System.Drawing.Size(34, 16)
        Me.LblTiLi.TabIndex = 5
        Me.LblTiLi.Text = "体力"
        '
        'TxtMinJie
        '
        Me.TxtMinJie.Location = New System.Drawing.Point(190, 12)
        Me.TxtMinJie.Name = "TxtMinJie"
        Me.TxtMinJie.Size = New System.Drawing.Size(28, 21)
        Me.TxtMinJie.TabIndex = 6
        Me.TxtMinJie.Text = ""
        Me.TxtMinJie.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblMinJie
        '
        Me.LblMinJie.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.LblMinJie.Location = New System.Drawing.Point(158, 15)
        Me.LblMinJie.Name = "LblMinJie"
        Me.LblMinJie.Size = New System.Drawing.Size(34, 16)
        Me.LblMinJie.TabIndex = 5
        Me.LblMinJie.Text = "敏捷"
        '
        'TxtMeiLi
        '
        Me.TxtMeiLi.Location = New System.Drawing.Point(264, 12)
        Me.TxtMeiLi.Name = "TxtMeiLi"
        Me.TxtMeiLi.Size = New System.Drawing.Size(28, 21)
        Me.TxtMeiLi.TabIndex = 6
        Me.TxtMeiLi.Text = ""
        Me.TxtMeiLi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblMeiLi
        '
        Me.LblMeiLi.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.LblMeiLi.Location = New System.Drawing.Point(232, 16)
        Me.LblMeiLi.Name = "LblMeiLi"
        Me.LblMeiLi.Size = New System.Drawing.Size(34, 16)
        Me.LblMeiLi.TabIndex = 5
        Me.LblMeiLi.Text = "魅力"
        '
        'TxtExp1
        '
        Me.TxtExp1.Location = New System.Drawing.Point(364, 12)
        Me.TxtExp1.Name = "TxtExp1"
        Me.TxtExp1.Size = New System.Drawing.Size(48, 21)
        Me.TxtExp1.TabIndex = 6
        Me.TxtExp1.Text = ""
        Me.TxtExp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblExp1
        '
        Me.LblExp1.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.LblExp1.Location = New System.Drawing.Point(305, 16)
        Me.LblExp1.Name = "LblExp1"
        Me.LblExp1.Size = New System.Drawing.Size(64, 16)
        Me.LblExp1.TabIndex = 5
        Me.LblExp1.Text = "经验值一"
        '
        'LblJingShen
        '
        Me.LblJingShen.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.LblJingShen.Location = New System.Drawing.Point(158, 41)
        Me.LblJingShen.Name = "LblJingShen"
        Me.LblJingShen.Size = New System.Drawing.Size(34, 16)
        Me.LblJingShen.TabIndex = 5
        Me.LblJingShen.Text = "精神"
        '
        'LblExp2
        '
        Me.LblExp2.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.LblExp2.Location = New System.Drawing.Point(305, 41)
        Me.LblExp2.Name = "LblExp2"
        Me.LblExp2.Size = New System.Drawing.Size(64, 16)
        Me.LblExp2.TabIndex = 5
        Me.LblExp2.Text = "经验值二"
        '
        'LblZhiLi
        '
        Me.LblZhiLi.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.LblZhiLi.Location = New System.Drawing.Point(89, 41)
        Me.LblZhiLi.Name = "LblZhiLi"
        Me.LblZhiLi.Size = New System.Drawing.Size(32, 16)
        Me.LblZhiLi.TabIndex = 5
        Me.LblZhiLi.Text = "智力"
        '
        'TxtYunQi
        '
        Me.TxtYunQi.Location = New System.Drawing.Point(264, 37)
        Me.TxtYunQi.Name = "TxtYunQi"
        Me.TxtYunQi.Size = New System.Drawing.Size(28, 21)
        Me.TxtYunQi.TabIndex = 6
        Me.TxtYunQi.Text = ""
        Me.TxtYunQi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblYunQi
        '
        Me.LblYunQi.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.LblYunQi.Location = New System.Drawing.Point(232, 41)
        Me.LblYunQi.Name = "LblYunQi"
        Me.LblYunQi.Size = New System.Drawing.Size(34, 16)
        Me.LblYunQi.TabIndex = 5
        Me.LblYunQi.Text = "运气"
        '
        'TxtCurMing
        '
        Me.TxtCurMing.Location = New System.Drawing.Point(76, 61)
        Me.TxtCurMing.Name = "TxtCurMing"
        Me.TxtCurMing.Size = New System.Drawing.Size(28, 21)
        Me.TxtCurMing.TabIndex = 6
        Me.TxtCurMing.Text = ""
        Me.TxtCurMing.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblCurMing
        '
        Me.LblCurMing.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.LblCurMing.Location = New System.Drawing.Point(6, 64)
        Me.LblCurMing.Name = "LblCurMing"
        Me.LblCurMing.Size = New System.Drawing.Size(79, 16)
        Me.LblCurMing.TabIndex = 5
        Me.LblCurMing.Text = "当前生命值"
        '
        'LblHealth
        '
        Me.LblHealth.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.LblHealth.Location = New System.Drawing.Point(117, 64)
        Me.LblHealth.Name = "LblHealth"
        Me.LblHealth.Size = New System.Drawing.Size(34, 16)
        Me.LblHealth.TabIndex = 5
        Me.LblHealth.Text = "健康"
        '
        'LblXinQing
        '
        Me.LblXinQing.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.LblXinQing.Location = New System.Drawing.Point(214, 65)
        Me.LblXinQing.Name = "LblXinQing"
        Me.LblXinQing.Size = New System.Drawing.Size(34, 16)
        Me.LblXinQing.TabIndex = 5
        Me.LblXinQing.Text = "心情"
        '
        'LblEquip
        '
        Me.LblEquip.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.LblEquip.Location = New System.Drawing.Point(305, 65)
        Me.LblEquip.Name = "LblEquip"
        Me.LblEquip.Size = New System.Drawing.Size(32, 16)
        Me.LblEquip.TabIndex = 5
        Me.LblEquip.Text = "装备"
        '
        'GrpShiLi
        '
        Me.GrpShiLi.Controls.Add(Me.CmbShiLi)
        Me.GrpShiLi.Controls.Add(Me.LblSiLi)
        Me.GrpShiLi.Controls.Add(Me.TxtMoney)
        Me.GrpShiLi.Controls.Add(Me.LblMoney)
        Me.GrpShiLi.Location = New System.Drawing.Point(-1, 128)
        Me.GrpShiLi.Name = "GrpShiLi"
        Me.GrpShiLi.Size = New System.Drawing.Size(425, 35)
        Me.GrpShiLi.TabIndex = 7
        Me.GrpShiLi.TabStop = False
        '
        'CmbShiLi
        '
        Me.CmbShiLi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbShiLi.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.CmbShiLi.Items.AddRange(New Object() {"卡斯特路商会(拉斐尔)", "阿歌特商会(丽璐)", "伯格斯统商会", "李家", "克利福德军", "舒派亚商会", "阿博科鲁克", "巴鲁迪斯军", "陈特利欧商会", "巴夏军", "海雷丁家", "西鲁韦拉商会", "埃斯皮诺沙商会", "伍丁商会", "纳哥普尔商会", "普雷依拉商会", "库恩商会", "来岛家", "玛尔德纳德", "埃斯康特军", "佐伯家", "昆廷韦拉斯"})
        Me.CmbShiLi.Location = New System.Drawing.Point(64, 10)
        Me.CmbShiLi.Name = "CmbShiLi"
        Me.CmbShiLi.Size = New System.Drawing.Size(152, 21)
        Me.CmbShiLi.TabIndex = 4
        '
        'LblSiLi
        '
        Me.LblSiLi.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.LblSiLi.Location = New System.Drawing.Point(2, 13)
        Me.LblSiLi.Name = "LblSiLi"
        Me.LblSiLi.Size = New System.Drawing.Size(64, 16)
        Me.LblSiLi.TabIndex = 3
        Me.LblSiLi.Text = "势力名称"
        Me.LblSiLi.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CmdEdtMoney
        '
        Me.CmdEdtMoney.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdEdtMoney.Location = New System.Drawing.Point(324, 11)
        Me.CmdEdtMoney.Name = "CmdEdtMoney"
        Me.CmdEdtMoney.Size = New System.Drawing.Size(88, 24)
        Me.CmdEdtMoney.TabIndex = 8
        Me.CmdEdtMoney.Text = "保存持有金币"
        '
        'CmdShowMap
        '
        Me.CmdShowMap.Location = New System.Drawing.Point(7, 11)
        Me.CmdShowMap.Name = "CmdShowMap"
        Me.CmdShowMap.Size = New System.Drawing.Size(64, 24)
        Me.CmdShowMap.TabIndex = 8
        Me.CmdShowMap.Text = "世界地图"
        '
        'CmdModiShip
        '
        Me.CmdModiShip.Location = New System.Drawing.Point(74, 11)
        Me.CmdModiShip.Name = "CmdModiShip"
        Me.CmdModiShip.Size = New System.Drawing.Size(88, 24)
        Me.CmdModiShip.TabIndex = 8
        Me.CmdModiShip.Text = "改造起始旗舰"
        '
        'GrpCmd
        '
        Me.GrpCmd.Controls.Add(Me.CmdAddMem)
        Me.GrpCmd.Controls.Add(Me.CmdShowMap)
        Me.GrpCmd.Controls.Add(Me.CmdModiShip)
        Me.GrpCmd.Controls.Add(Me.CmdSaveFile)
        Me.GrpCmd.Controls.Add(Me.CmdEdtMoney)
        Me.GrpCmd.Location = New System.Drawing.Point(-1, 154)
        Me.GrpCmd.Name = "GrpCmd"
        Me.GrpCmd.Size = New System.Drawing.Size(425, 40)
        Me.GrpCmd.TabIndex = 9
        Me.GrpCmd.TabStop = False
        '
        'LblAuthor
        '
        Me.LblAuthor.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.LblAuthor.ForeColor = System.Drawing.Color.Green
        Me.LblAuthor.Location = New System.Drawing.Point(8, 208)
        Me.LblAuthor.Name = "LblAuthor"
        Me.LblAuthor.Size = New System.Drawing.Size(400, 24)
        Me.LblAuthor.TabIndex = 10
        Me.LblAuthor.Text = "示例作者制作  Email:author@mail.example"
        Me.LblAuthor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNotes
        '
        Me.LblNotes.ForeColor = System.Drawing.Color.Blue
        Me.LblNotes.Location = New System.Drawing.Point(8, 200)
        Me.LblNotes.Name = "LblNotes"
        Me.LblNotes.Size = New System.Drawing.Size(416, 40)
        Me.LblNotes.TabIndex = 11
        Me.LblNotes.Text = "每次修改海员属性或势力金币，必须点击保存命令！否则，只能保存最后一次的修改结果。载入进度时如果提示文件被破坏，点击是即可。"
        Me.LblNotes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblNotes.Visible = False
        '
        'CmdAddMem
        '
        Me.CmdAddMem.Location = New System.Drawing.Point(166, 11)
        Me.CmdAddMem.Name = "CmdAddMem"
        Me.CmdAddMem.Size = New System.Drawing.Size(64, 24)
        Me.CmdAddMem.TabIndex = 9
        Me.CmdAddMem.Text = "添加海员"
        '
        'Form1
        '
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(416, 246)
        Me.Controls.Add(Me.LblNotes)
        Me.Controls.Add(Me.LblAuthor)
        Me.Controls.Add(Me.GrpFileInfo)
        Me.Controls.Add(Me.GrpMemStat)
        Me.Controls.Add(Me.CmdOpenFile)
        Me.Controls.Add(Me.CmdSelFile)
        Me.Controls.Add(Me.TxtFileName)
        Me.Controls.Add(Me.LblGameDir)
        Me.Controls.Add(Me.GrpShiLi)
        Me.Controls.Add(Me.GrpCmd)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(424, 280)
        Me.MinimumSize = New System.Drawing.Size(424, 280)
        Me.Name = "Form1"
        Me.Text = "大航海时代4威力加强版存档编辑器 Ver1.10"
        Me.GrpFileInfo.ResumeLayout(False)
        Me.GrpMemStat.ResumeLayout(False)
        Me.GrpShiLi.ResumeLayout(False)
        Me.GrpCmd.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

    Friend WithEvents LblGameDir As System.Windows.Forms.Label
    Friend WithEvents CmdSelFile As System.Windows.Forms.Button
    Friend WithEvents CmdOpenFile As System.Windows.Forms.Button
    Friend WithEvents TxtFileName As System.Windows.Forms.TextBox
    Friend WithEvents DlgFileOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GrpFileInfo As System.Windows.Forms.GroupBox
    Friend WithEvents LblFileInfo As System.Windows.Forms.Label
    Friend WithEvents LblMoney As System.Windows.Forms.Label
    Friend WithEvents TxtMoney As System.Windows.Forms.TextBox
    Friend WithEvents LblMmbStat As System.Windows.Forms.Label
    Friend WithEvents GrpMemStat As System.Windows.Forms.GroupBox
    Friend WithEvents LblTiLi As System.Windows.Forms.Label
    Friend WithEvents TxtTiLi As System.Windows.Forms.TextBox
    Friend WithEvents TxtMinJie As System.Windows.Forms.TextBox
    Friend WithEvents TxtMeiLi As System.Windows.Forms.TextBox
    Friend WithEvents LblMeiLi As System.Windows.Forms.Label
    Friend WithEvents TxtExp1 As System.Windows.Forms.TextBox
    Friend WithEvents LblExp1 As System.Windows.Forms.Label
    Friend WithEvents LblJingShen As System.Windows.Forms.Label
    Friend WithEvents LblExp2 As System.Windows.Forms.Label
    Friend WithEvents LblZhiLi As System.Windows.Forms.Label
    Friend WithEvents TxtJingshen As System.Windows.Forms.TextBox
    Friend WithEvents TxtYunQi As System.Windows.Forms.TextBox
    Friend WithEvents LblYunQi As System.Windows.Forms.Label
    Friend WithEvents TxtExp2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtZhiLi As System.Windows.Forms.TextBox
    Friend WithEvents LblCurMing As System.Windows.Forms.Label
    Friend WithEvents CmbMember As System.Windows.Forms.ComboBox
    Friend WithEvents TxtCurMing As System.Windows.Forms.TextBox
    Friend WithEvents LblHealth As System.Windows.Forms.Label
    Friend WithEvents LblXinQing As System.Windows.Forms.Label
    Friend WithEvents CmbHealth As System.Windows.Forms.ComboBox
    Friend WithEvents CmbXinQing As System.Windows.Forms.ComboBox
    Friend WithEvents LblEquip As System.Windows.Forms.Label
    Friend WithEvents CmbEquip As System.Windows.Forms.ComboBox
    Friend WithEvents CmdSaveFile As System.Windows.Forms.Button
    Friend WithEvents GrpShiLi As System.Windows.Forms.GroupBox
    Friend WithEvents LblMinJie As System.Windows.Forms.Label
    Friend WithEvents LblSiLi As System.Windows.Forms.Label
    Friend WithEvents CmbShiLi As System.Windows.Forms.ComboBox
    Friend WithEvents CmdEdtMoney As System.Windows.Forms.Button
    Friend WithEvents CmdShowMap As System.Windows.Forms.Button
    Friend WithEvents CmdModiShip As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents GrpCmd As System.Windows.Forms.GroupBox
    Friend WithEvents LblNotes As System.Windows.Forms.Label
    Friend WithEvents LblAuthor As System.Windows.Forms.Label
    Friend WithEvents CmdAddMem As System.Windows.Forms.Button

End Class
