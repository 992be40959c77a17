Public Class Form3

    Public Sub New()
        MyBase.New()
        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()
    End Sub

    Public FileName As String = ""

    Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSubmit.Click
        ' As in Form2, a fresh Form1 carries the choice into AddMem: box N ticked gives crew
        ' member N (Member(N) = 255) to the protagonist.
        Dim tF1 As Form1 = New Form1
        If CheckBox1.Checked Then tF1.Member(1) = 255
        If CheckBox2.Checked Then tF1.Member(2) = 255
        If CheckBox3.Checked Then tF1.Member(3) = 255
        If CheckBox4.Checked Then tF1.Member(4) = 255
        If CheckBox5.Checked Then tF1.Member(5) = 255
        If CheckBox6.Checked Then tF1.Member(6) = 255
        If CheckBox7.Checked Then tF1.Member(7) = 255
        If CheckBox8.Checked Then tF1.Member(8) = 255
        If CheckBox9.Checked Then tF1.Member(9) = 255
        If CheckBox10.Checked Then tF1.Member(10) = 255
        If CheckBox11.Checked Then tF1.Member(11) = 255
        If CheckBox12.Checked Then tF1.Member(12) = 255
        If CheckBox13.Checked Then tF1.Member(13) = 255
        If CheckBox14.Checked Then tF1.Member(14) = 255
        If CheckBox15.Checked Then tF1.Member(15) = 255
        If CheckBox16.Checked Then tF1.Member(16) = 255
        If CheckBox17.Checked Then tF1.Member(17) = 255
        If CheckBox18.Checked Then tF1.Member(18) = 255
        If CheckBox19.Checked Then tF1.Member(19) = 255
        If CheckBox20.Checked Then tF1.Member(20) = 255
        If CheckBox21.Checked Then tF1.Member(21) = 255
        If CheckBox22.Checked Then tF1.Member(22) = 255
        If CheckBox23.Checked Then tF1.Member(23) = 255
        If CheckBox24.Checked Then tF1.Member(24) = 255
        If CheckBox25.Checked Then tF1.Member(25) = 255
        If CheckBox26.Checked Then tF1.Member(26) = 255
        If CheckBox27.Checked Then tF1.Member(27) = 255
        If CheckBox28.Checked Then tF1.Member(28) = 255
        If CheckBox29.Checked Then tF1.Member(29) = 255
        If CheckBox30.Checked Then tF1.Member(30) = 255
        If CheckBox31.Checked Then tF1.Member(31) = 255
        If CheckBox32.Checked Then tF1.Member(32) = 255
        tF1.AddMem(FileName)
        Me.Hide()
    End Sub

End Class
