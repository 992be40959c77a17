Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Txt01 As System.Windows.Forms.TextBox
    Friend WithEvents Txt02 As System.Windows.Forms.TextBox
    Friend WithEvents Txt03 As System.Windows.Forms.TextBox
    Friend WithEvents Txt04 As System.Windows.Forms.TextBox
    Friend WithEvents Txt05 As System.Windows.Forms.TextBox
    Friend WithEvents Txt06 As System.Windows.Forms.TextBox
    Friend WithEvents Txt07 As System.Windows.Forms.TextBox
    Friend WithEvents Txt08 As System.Windows.Forms.TextBox
    Friend WithEvents Txt09 As System.Windows.Forms.TextBox
    Friend WithEvents Txt10 As System.Windows.Forms.TextBox
    Friend WithEvents Txt11 As System.Windows.Forms.TextBox
    Friend WithEvents Txt12 As System.Windows.Forms.TextBox
    Friend WithEvents Txt13 As System.Windows.Forms.TextBox
    Friend WithEvents Txt14 As System.Windows.Forms.TextBox
    Friend WithEvents Txt15 As System.Windows.Forms.TextBox
    Friend WithEvents Txt16 As System.Windows.Forms.TextBox
    Friend WithEvents Txt17 As System.Windows.Forms.TextBox
    Friend WithEvents Txt18 As System.Windows.Forms.TextBox
    Friend WithEvents Txt19 As System.Windows.Forms.TextBox
    Friend WithEvents Txt20 As System.Windows.Forms.TextBox
    Friend WithEvents Txt21 As System.Windows.Forms.TextBox
    Friend WithEvents Txt22 As System.Windows.Forms.TextBox
    Friend WithEvents Txt23 As System.Windows.Forms.TextBox
    Friend WithEvents Txt24 As System.Windows.Forms.TextBox
    Friend WithEvents Txt25 As System.Windows.Forms.TextBox
    Friend WithEvents Txt26 As System.Windows.Forms.TextBox
    Friend WithEvents Txt27 As System.Windows.Forms.TextBox
    Friend WithEvents Txt28 As System.Windows.Forms.TextBox
    Friend WithEvents Txt29 As System.Windows.Forms.TextBox
    Friend WithEvents Txt30 As System.Windows.Forms.TextBox
    Friend WithEvents Txt31 As System.Windows.Forms.TextBox
    Friend WithEvents TxtRem As System.Windows.Forms.TextBox
    Friend WithEvents LblRem As System.Windows.Forms.Label
    Friend WithEvents CmdSubmit As System.Windows.Forms.Button
    Friend WithEvents CmdRem As System.Windows.Forms.Button
    Friend WithEvents CmdDflt As System.Windows.Forms.Button

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form2))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Txt01 = New System.Windows.Forms.TextBox
        Me.Txt02 = New System.Windows.Forms.TextBox
        Me.Txt03 = New System.Windows.Forms.TextBox
        Me.Txt04 = New System.Windows.Forms.TextBox
        Me.Txt05 = New System.Windows.Forms.TextBox
        Me.Txt06 = New System.Windows.Forms.TextBox
        Me.Txt07 = New System.Windows.Forms.TextBox
        Me.Txt08 = New System.Windows.Forms.TextBox
        Me.Txt09 = New System.Windows.Forms.TextBox
        Me.Txt10 = New System.Windows.Forms.TextBox
        Me.Txt11 = New System.Windows.Forms.TextBox
        Me.Txt12 = New System.Windows.Forms.TextBox
        Me.Txt13 = New System.Windows.Forms.TextBox
        Me.Txt14 = New System.Windows.Forms.TextBox
        Me.Txt15 = New System.Windows.Forms.TextBox
        Me.Txt16 = New System.Windows.Forms.TextBox
        Me.Txt17 = New System.Windows.Forms.TextBox
        Me.Txt18 = New System.Windows.Forms.TextBox
        Me.Txt19 = New System.Windows.Forms.TextBox
        Me.Txt20 = New System.Windows.Forms.TextBox
        Me.Txt21 = New System.Windows.Forms.TextBox
        Me.Txt22 = New System.Windows.Forms.TextBox
        Me.Txt23 = New System.Windows.Forms.TextBox
        Me.Txt24 = New System.Windows.Forms.TextBox
        Me.Txt25 = New System.Windows.Forms.TextBox
        Me.Txt26 = New System.Windows.Forms.TextBox
        Me.Txt27 = New System.Windows.Forms.TextBox
        Me.Txt28 = New System.Windows.Forms.TextBox
        Me.Txt29 = New System.Windows.Forms.TextBox
        Me.Txt30 = New System.Windows.Forms.TextBox
        Me.Txt31 = New System.Windows.Forms.TextBox
        Me.TxtRem = New System.Windows.Forms.TextBox
        Me.LblRem = New System.Windows.Forms.Label
        Me.CmdSubmit = New System.Windows.Forms.Button
        Me.CmdRem = New System.Windows.Forms.Button
        Me.CmdDflt = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(416, 248)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Txt01
        '
        Me.Txt01.AutoSize = False
        Me.Txt01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt01.Location = New System.Drawing.Point(126, 46)
        Me.Txt01.MaxLength = 2
        Me.Txt01.Name = "Txt01"
        Me.Txt01.Size = New System.Drawing.Size(24, 16)
        Me.Txt01.TabIndex = 1
        Me.Txt01.Text = ""
        Me.Txt01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt02
        '
        Me.Txt02.AutoSize = False
        Me.Txt02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt02.Location = New System.Drawing.Point(213, 47)
        Me.Txt02.MaxLength = 2
        Me.Txt02.Name = "Txt02"
        Me.Txt02.Size = New System.Drawing.Size(24, 16)
        Me.Txt02.TabIndex = 2
        Me.Txt02.Text = ""
        Me.Txt02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt03
        '
        Me.Txt03.AutoSize = False
        Me.Txt03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt03.Location = New System.Drawing.Point(302, 46)
        Me.Txt03.MaxLength = 2
        Me.Txt03.Name = "Txt03"
        Me.Txt03.Size = New System.Drawing.Size(24, 16)
        Me.Txt03.TabIndex = 3
        Me.Txt03.Text = ""
        Me.Txt03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt04
        '
        Me.Txt04.AutoSize = False
        Me.Txt04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt04.Location = New System.Drawing.Point(26, 15)
        Me.Txt04.MaxLength = 2
        Me.Txt04.Name = "Txt04"
        Me.Txt04.Size = New System.Drawing.Size(24, 16)
        Me.Txt04.TabIndex = 4
        Me.Txt04.Text = ""
        Me.Txt04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt05
        '
        Me.Txt05.AutoSize = False
        Me.Txt05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt05.Location = New System.Drawing.Point(20, 87)
        Me.Txt05.MaxLength = 2
        Me.Txt05.Name = "Txt05"
        Me.Txt05.Size = New System.Drawing.Size(24, 16)
        Me.Txt05.TabIndex = 5
        Me.Txt05.Text = ""
        Me.Txt05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt06
        '
        Me.Txt06.AutoSize = False
        Me.Txt06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt06.Location = New System.Drawing.Point(79, 87)
        Me.Txt06.MaxLength = 2
        Me.Txt06.Name = "Txt06"
        Me.Txt06.Size = New System.Drawing.Size(24, 16)
        Me.Txt06.TabIndex = 6
        Me.Txt06.Text = ""
        Me.Txt06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt07
        '
        Me.Txt07.AutoSize = False
        Me.Txt07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt07.Location = New System.Drawing.Point(138, 88)
        Me.Txt07.MaxLength = 2
        Me.Txt07.Name = "Txt07"
        Me.Txt07.Size = New System.Drawing.Size(24, 16)
        Me.Txt07.TabIndex = 7
        Me.Txt07.Text = ""
        Me.Txt07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt08
        '
        Me.Txt08.AutoSize = False
        Me.Txt08.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt08.Location = New System.Drawing.Point(195, 89)
        Me.Txt08.MaxLength = 2
        Me.Txt08.Name = "Txt08"
        Me.Txt08.Size = New System.Drawing.Size(24, 16)
        Me.Txt08.TabIndex = 8
        Me.Txt08.Text = ""
        Me.Txt08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt09
        '
        Me.Txt09.AutoSize = False
        Me.Txt09.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt09.Location = New System.Drawing.Point(255, 89)
        Me.Txt09.MaxLength = 2
        Me.Txt09.Name = "Txt09"
        Me.Txt09.Size = New System.Drawing.Size(24, 16)
        Me.Txt09.TabIndex = 9
        Me.Txt09.Text = ""
        Me.Txt09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt10
        '
        Me.Txt10.AutoSize = False
        Me.Txt10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt10.Location = New System.Drawing.Point(313, 88)
        Me.Txt10.MaxLength = 2
        Me.Txt10.Name = "Txt10"
        Me.Txt10.Size = New System.Drawing.Size(24, 16)
        Me.Txt10.TabIndex = 10
        Me.Txt10.Text = ""
        Me.Txt10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt11
        '
        Me.Txt11.AutoSize = False
        Me.Txt11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt11.Location = New System.Drawing.Point(371, 89)
        Me.Txt11.MaxLength = 2
        Me.Txt11.Name = "Txt11"
        Me.Txt11.Size = New System.Drawing.Size(24, 16)
        Me.Txt11.TabIndex = 11
        Me.Txt11.Text = ""
        Me.Txt11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt12
        '
        Me.Txt12.AutoSize = False
        Me.Txt12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt12.Location = New System.Drawing.Point(20, 129)
        Me.Txt12.MaxLength = 2
        Me.Txt12.Name = "Txt12"
        Me.Txt12.Size = New System.Drawing.Size(24, 16)
        Me.Txt12.TabIndex = 12
        Me.Txt12.Text = ""
        Me.Txt12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt13
        '
        Me.Txt13.AutoSize = False
        Me.Txt13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt13.Location = New System.Drawing.Point(78, 129)
        Me.Txt13.MaxLength = 2
        Me.Txt13.Name = "Txt13"
        Me.Txt13.Size = New System.Drawing.Size(24, 16)
        Me.Txt13.TabIndex = 13
        Me.Txt13.Text = ""
        Me.Txt13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt14
        '
        Me.Txt14.AutoSize = False
        Me.Txt14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt14.Location = New System.Drawing.Point(138, 129)
        Me.Txt14.MaxLength = 2
        Me.Txt14.Name = "Txt14"
        Me.Txt14.Size = New System.Drawing.Size(24, 16)
        Me.Txt14.TabIndex = 14
        Me.Txt14.Text = ""
        Me.Txt14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt15
        '
        Me.Txt15.AutoSize = False
        Me.Txt15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt15.Location = New System.Drawing.Point(195, 129)
        Me.Txt15.MaxLength = 2
        Me.Txt15.Name = "Txt15"
        Me.Txt15.Size = New System.Drawing.Size(24, 16)
        Me.Txt15.TabIndex = 15
        Me.Txt15.Text = ""
        Me.Txt15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt16
        '
        Me.Txt16.AutoSize = False
        Me.Txt16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt16.Location = New System.Drawing.Point(255, 129)
        Me.Txt16.MaxLength = 2
        Me.Txt16.Name = "Txt16"
        Me.Txt16.Size = New System.Drawing.Size(24, 16)
        Me.Txt16.TabIndex = 16
        Me.Txt16.Text = ""
        Me.Txt16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt17
        '
        Me.Txt17.AutoSize = False
        Me.Txt17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt17.Location = New System.Drawing.Point(313, 129)
        Me.Txt17.MaxLength = 2
        Me.Txt17.Name = "Txt17"
        Me.Txt17.Size = New System.Drawing.Size(24, 16)
        Me.Txt17.TabIndex = 17
        Me.Txt17.Text = ""
        Me.Txt17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt18
        '
        Me.Txt18.AutoSize = False
        Me.Txt18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt18.Location = New System.Drawing.Point(372, 129)
        Me.Txt18.MaxLength = 2
        Me.Txt18.Name = "Txt18"
        Me.Txt18.Size = New System.Drawing.Size(24, 16)
        Me.Txt18.TabIndex = 18
        Me.Txt18.Text = ""
        Me.Txt18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt19
        '
        Me.Txt19.AutoSize = False
        Me.Txt19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt19.Location = New System.Drawing.Point(20, 171)
        Me.Txt19.MaxLength = 2
        Me.Txt19.Name = "Txt19"
        Me.Txt19.Size = New System.Drawing.Size(24, 16)
        Me.Txt19.TabIndex = 19
        Me.Txt19.Text = ""
        Me.Txt19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt20
        '
        Me.Txt20.AutoSize = False
        Me.Txt20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt20.Location = New System.Drawing.Point(78, 171)
        Me.Txt20.MaxLength = 2
        Me.Txt20.Name = "Txt20"
        Me.Txt20.Size = New System.Drawing.Size(24, 16)
        Me.Txt20.TabIndex = 20
        Me.Txt20.Text = ""
        Me.Txt20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt21
        '
        Me.Txt21.AutoSize = False
        Me.Txt21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt21.Location = New System.Drawing.Point(136, 171)
        Me.Txt21.MaxLength = 2
        Me.Txt21.Name = "Txt21"
        Me.Txt21.Size = New System.Drawing.Size(24, 16)
        Me.Txt21.TabIndex = 21
        Me.Txt21.Text = ""
        Me.Txt21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt22
        '
        Me.Txt22.AutoSize = False
        Me.Txt22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt22.Location = New System.Drawing.Point(195, 171)
        Me.Txt22.MaxLength = 2
        Me.Txt22.Name = "Txt22"
        Me.Txt22.Size = New System.Drawing.Size(24, 16)
        Me.Txt22.TabIndex = 22
        Me.Txt22.Text = ""
        Me.Txt22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt23
        '
        Me.Txt23.AutoSize = False
        Me.Txt23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt23.Location = New System.Drawing.Point(255, 171)
        Me.Txt23.MaxLength = 2
        Me.Txt23.Name = "Txt23"
        Me.Txt23.Size = New System.Drawing.Size(24, 16)
        Me.Txt23.TabIndex = 23
        Me.Txt23.Text = ""
        Me.Txt23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt24
        '
        Me.Txt24.AutoSize = False
        Me.Txt24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt24.Location = New System.Drawing.Point(313, 171)
        Me.Txt24.MaxLength = 2
        Me.Txt24.Name = "Txt24"
        Me.Txt24.Size = New System.Drawing.Size(24, 16)
        Me.Txt24.TabIndex = 24
        Me.Txt24.Text = ""
        Me.Txt24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt25
        '
        Me.Txt25.AutoSize = False
        Me.Txt25.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt25.Location = New System.Drawing.Point(372, 171)
        Me.Txt25.MaxLength = 2
        Me.Txt25.Name = "Txt25"
        Me.Txt25.Size = New System.Drawing.Size(24, 16)
        Me.Txt25.TabIndex = 25
        Me.Txt25.Text = ""
        Me.Txt25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt26
        '
        Me.Txt26.AutoSize = False
        Me.Txt26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt26.Location = New System.Drawing.Point(61, 211)
        Me.Txt26.MaxLength = 2
        Me.Txt26.Name = "Txt26"
        Me.Txt26.Size = New System.Drawing.Size(24, 16)
        Me.Txt26.TabIndex = 26
        Me.Txt26.Text = ""
        Me.Txt26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt27
        '
        Me.Txt27.AutoSize = False
        Me.Txt27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt27.Location = New System.Drawing.Point(121, 211)
        Me.Txt27.MaxLength = 2
        Me.Txt27.Name = "Txt27"
        Me.Txt27.Size = New System.Drawing.Size(24, 16)
        Me.Txt27.TabIndex = 27
        Me.Txt27.Text = ""
        Me.Txt27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt28
        '
        Me.Txt28.AutoSize = False
        Me.Txt28.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt28.Location = New System.Drawing.Point(179, 211)
        Me.Txt28.MaxLength = 2
        Me.Txt28.Name = "Txt28"
        Me.Txt28.Size = New System.Drawing.Size(24, 16)
        Me.Txt28.TabIndex = 28
        Me.Txt28.Text = ""
        Me.Txt28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt29
        '
        Me.Txt29.AutoSize = False
        Me.Txt29.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt29.Location = New System.Drawing.Point(238, 211)
        Me.Txt29.MaxLength = 2
        Me.Txt29.Name = "Txt29"
        Me.Txt29.Size = New System.Drawing.Size(24, 16)
        Me.Txt29.TabIndex = 29
        Me.Txt29.Text = ""
        Me.Txt29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt30
        '
        Me.Txt30.AutoSize = False
        Me.Txt30.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt30.Location = New System.Drawing.Point(298, 211)
        Me.Txt30.MaxLength = 2
        Me.Txt30.Name = "Txt30"
        Me.Txt30.Size = New System.Drawing.Size(24, 16)
        Me.Txt30.TabIndex = 30
        Me.Txt30.Text = ""
        Me.Txt30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt31
        '
        Me.Txt31.AutoSize = False
        Me.Txt31.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt31.Location = New System.Drawing.Point(356, 211)
        Me.Txt31.MaxLength = 2
        Me.Txt31.Name = "Txt31"
        Me.Txt31.Size = New System.Drawing.Size(24, 16)
        Me.Txt31.TabIndex = 31
        Me.Txt31.Text = ""
        Me.Txt31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtRem
        '
        Me.TxtRem.Location = New System.Drawing.Point(336, 16)
        Me.TxtRem.Multiline = True
        Me.TxtRem.Name = "TxtRem"
        Me.TxtRem.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtRem.Size = New System.Drawing.Size(80, 64)
        Me.TxtRem.TabIndex = 32
        Me.TxtRem.Text = ""
        Me.TxtRem.Visible = False
        '
        'LblRem
        '
        Me.LblRem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.LblRem.Location = New System.Drawing.Point(337, 0)
        Me.LblRem.Name = "LblRem"
        Me.LblRem.Size = New System.Drawing.Size(80, 16)
        Me.LblRem.TabIndex = 33
        Me.LblRem.Text = "船仓代码："
        Me.LblRem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblRem.Visible = False
        '
        'CmdSubmit
        '
        Me.CmdSubmit.Location = New System.Drawing.Point(288, 4)
        Me.CmdSubmit.Name = "CmdSubmit"
        Me.CmdSubmit.Size = New System.Drawing.Size(40, 22)
        Me.CmdSubmit.TabIndex = 34
        Me.CmdSubmit.Text = "确定"
        '
        'CmdRem
        '
        Me.CmdRem.Location = New System.Drawing.Point(241, 4)
        Me.CmdRem.Name = "CmdRem"
        Me.CmdRem.Size = New System.Drawing.Size(40, 22)
        Me.CmdRem.TabIndex = 35
        Me.CmdRem.Text = "说明"
        '
        'CmdDflt
        '
        Me.CmdDflt.Location = New System.Drawing.Point(194, 4)
        Me.CmdDflt.Name = "CmdDflt"
        Me.CmdDflt.Size = New System.Drawing.Size(40, 22)
        Me.CmdDflt.TabIndex = 36
        Me.CmdDflt.Text = "推荐"
        '
        'Form2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(416, 246)
        Me.ControlBox = False
        Me.Controls.Add(Me.CmdDflt)
        Me.Controls.Add(Me.CmdRem)
        Me.Controls.Add(Me.CmdSubmit)
        Me.Controls.Add(Me.TxtRem)
        Me.Controls.Add(Me.LblRem)
        Me.Controls.Add(Me.Txt31)
        Me.Controls.Add(Me.Txt30)
        Me.Controls.Add(Me.Txt29)
        Me.Controls.Add(Me.Txt28)
        Me.Controls.Add(Me.Txt27)
        Me.Controls.Add(Me.Txt26)
        Me.Controls.Add(Me.Txt25)
        Me.Controls.Add(Me.Txt24)
        Me.Controls.Add(Me.Txt23)
        Me.Controls.Add(Me.Txt22)
        Me.Controls.Add(Me.Txt21)
        Me.Controls.Add(Me.Txt20)
        Me.Controls.Add(Me.Txt19)
        Me.Controls.Add(Me.Txt18)
        Me.Controls.Add(Me.Txt17)
        Me.Controls.Add(Me.Txt16)
        Me.Controls.Add(Me.Txt15)
        Me.Controls.Add(Me.Txt14)
        Me.Controls.Add(Me.Txt13)
        Me.Controls.Add(Me.Txt12)
        Me.Controls.Add(Me.Txt11)
        Me.Controls.Add(Me.Txt10)
        Me.Controls.Add(Me.Txt09)
        Me.Controls.Add(Me.Txt08)
        Me.Controls.Add(Me.Txt07)
        Me.Controls.Add(Me.Txt06)
        Me.Controls.Add(Me.Txt05)
        Me.Controls.Add(Me.Txt04)
        Me.Controls.Add(Me.Txt03)
        Me.Controls.Add(Me.Txt02)
        Me.Controls.Add(Me.Txt01)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(424, 280)
        Me.MinimumSize = New System.Drawing.Size(424, 280)
        Me.Name = "Form2"
        Me.Text = "起始旗舰修改"
        Me.ResumeLayout(False)

    End Sub

End Class
