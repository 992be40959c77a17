Partial Class Form3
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
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CmdSubmit As System.Windows.Forms.Button

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.CmdSubmit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(8, 8)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "杰拿斯"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(110, 8)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "库拉乌迪"
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(212, 8)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "弗利奥"
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(314, 8)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox4.TabIndex = 3
        Me.CheckBox4.Text = "克莉丝丁娜"
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(8, 32)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox5.TabIndex = 4
        Me.CheckBox5.Text = "阿尔加迪斯"
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(110, 32)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox6.TabIndex = 5
        Me.CheckBox6.Text = "卡米尔"
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(212, 32)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox7.TabIndex = 6
        Me.CheckBox7.Text = "希恩"
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(314, 32)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox8.TabIndex = 7
        Me.CheckBox8.Text = "詹姆"
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(8, 56)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox9.TabIndex = 8
        Me.CheckBox9.Text = "行久"
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(110, 56)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox10.TabIndex = 9
        Me.CheckBox10.Text = "铁礼列"
        '
        'CheckBox11
        '
        Me.CheckBox11.Location = New System.Drawing.Point(212, 56)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox11.TabIndex = 10
        Me.CheckBox11.Text = "埃米利奥"
        '
        'CheckBox12
        '
        Me.CheckBox12.Location = New System.Drawing.Point(314, 56)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox12.TabIndex = 11
        Me.CheckBox12.Text = "安杰洛"
        '
        'CheckBox13
        '
        Me.CheckBox13.Location = New System.Drawing.Point(8, 80)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox13.TabIndex = 12
        Me.CheckBox13.Text = "格尔哈特"
        '
        'CheckBox14
        '
        Me.CheckBox14.Location = New System.Drawing.Point(110, 80)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox14.TabIndex = 13
        Me.CheckBox14.Text = "阿尔"
        '
        'CheckBox15
        '
        Me.CheckBox15.Location = New System.Drawing.Point(212, 80)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox15.TabIndex = 14
        Me.CheckBox15.Text = "查理"
        '
        'CheckBox16
        '
        Me.CheckBox16.Location = New System.Drawing.Point(314, 80)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox16.TabIndex = 15
        Me.CheckBox16.Text = "科鲁罗"
        '
        'CheckBox17
        '
        Me.CheckBox17.Location = New System.Drawing.Point(8, 104)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox17.TabIndex = 16
        Me.CheckBox17.Text = "费南德"
        '
        'CheckBox18
        '
        Me.CheckBox18.Location = New System.Drawing.Point(110, 104)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox18.TabIndex = 17
        Me.CheckBox18.Text = "易安"
        '
        'CheckBox19
        '
        Me.CheckBox19.Location = New System.Drawing.Point(212, 104)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox19.TabIndex = 18
        Me.CheckBox19.Text = "塞维"
        '
        'CheckBox20
        '
        Me.CheckBox20.Location = New System.Drawing.Point(314, 104)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox20.TabIndex = 19
        Me.CheckBox20.Text = "曼努埃尔"
        '
        'CheckBox21
        '
        Me.CheckBox21.Location = New System.Drawing.Point(8, 128)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox21.TabIndex = 20
        Me.CheckBox21.Text = "塞拉"
        '
        'CheckBox22
        '
        Me.CheckBox22.Location = New System.Drawing.Point(110, 128)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox22.TabIndex = 21
        Me.CheckBox22.Text = "乙凤"
        '
        'CheckBox23
        '
        Me.CheckBox23.Location = New System.Drawing.Point(212, 128)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox23.TabIndex = 22
        Me.CheckBox23.Text = "尤里安"
        '
        'CheckBox24
        '
        Me.CheckBox24.Location = New System.Drawing.Point(314, 128)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox24.TabIndex = 23
        Me.CheckBox24.Text = "阿芝莎"
        '
        'CheckBox25
        '
        Me.CheckBox25.Location = New System.Drawing.Point(8, 152)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox25.TabIndex = 24
        Me.CheckBox25.Text = "林森"
        '
        'CheckBox26
        '
        Me.CheckBox26.Location = New System.Drawing.Point(110, 152)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox26.TabIndex = 25
        Me.CheckBox26.Text = "阿米娜"
        '
        'CheckBox27
        '
        Me.CheckBox27.Location = New System.Drawing.Point(212, 152)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox27.TabIndex = 26
        Me.CheckBox27.Text = "德尼雅"
        '
        'CheckBox28
        '
        Me.CheckBox28.Location = New System.Drawing.Point(314, 152)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox28.TabIndex = 27
        Me.CheckBox28.Text = "法娣玛"
        '
        'CheckBox29
        '
        Me.CheckBox29.Location = New System.Drawing.Point(8, 176)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox29.TabIndex = 28
        Me.CheckBox29.Text = "哈希姆"
        '
        'CheckBox30
        '
        Me.CheckBox30.Location = New System.Drawing.Point(110, 176)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox30.TabIndex = 29
        Me.CheckBox30.Text = "柳科"
        '
        'CheckBox31
        '
        Me.CheckBox31.Location = New System.Drawing.Point(212, 176)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox31.TabIndex = 30
        Me.CheckBox31.Text = "谢尔"
        '
        'CheckBox32
        '
        Me.CheckBox32.Location = New System.Drawing.Point(314, 176)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox32.TabIndex = 31
        Me.CheckBox32.Text = "塞西莉雅"
        '
        'CmdSubmit
        '
        Me.CmdSubmit.Location = New System.Drawing.Point(368, 204)
        Me.CmdSubmit.Name = "CmdSubmit"
        Me.CmdSubmit.Size = New System.Drawing.Size(40, 22)
        Me.CmdSubmit.TabIndex = 32
        Me.CmdSubmit.Text = "确定"
        '
        'Form3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(416, 234)
        Me.ControlBox = False
        Me.Controls.Add(Me.CmdSubmit)
        Me.Controls.Add(Me.CheckBox32)
        Me.Controls.Add(Me.CheckBox31)
        Me.Controls.Add(Me.CheckBox30)
        Me.Controls.Add(Me.CheckBox29)
        Me.Controls.Add(Me.CheckBox28)
        Me.Controls.Add(Me.CheckBox27)
        Me.Controls.Add(Me.CheckBox26)
        Me.Controls.Add(Me.CheckBox25)
        Me.Controls.Add(Me.CheckBox24)
        Me.Controls.Add(Me.CheckBox23)
        Me.Controls.Add(Me.CheckBox22)
        Me.Controls.Add(Me.CheckBox21)
        Me.Controls.Add(Me.CheckBox20)
        Me.Controls.Add(Me.CheckBox19)
        Me.Controls.Add(Me.CheckBox18)
        Me.Controls.Add(Me.CheckBox17)
        Me.Controls.Add(Me.CheckBox16)
        Me.Controls.Add(Me.CheckBox15)
        Me.Controls.Add(Me.CheckBox14)
        Me.Controls.Add(Me.CheckBox13)
        Me.Controls.Add(Me.CheckBox12)
        Me.Controls.Add(Me.CheckBox11)
        Me.Controls.Add(Me.CheckBox10)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.MaximizeBox = False
        Me.Name = "Form3"
        Me.Text = "添加海员"
        Me.ResumeLayout(False)

    End Sub

End Class
