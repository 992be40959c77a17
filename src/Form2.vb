''' <summary>
''' A form for editing a ship's 31 cabin slots, each holding a numeric type code that the toggled
''' legend lists from 00 to 24. The defaults button fills all 31 boxes with a preset layout. On
''' submit, each box is parsed into the matching index 0 to 30 of a new Form1's Cabin array, then
''' Form1.SaveCabin writes them to FileName and the form hides. The caller must set FileName before
''' submit, because it starts empty.
''' </summary>
Public Class Form2

	Public Sub New()
		MyBase.New()
		'该调用是 Windows 窗体设计器所必需的。
		InitializeComponent()
	End Sub

    Public Const ShipAdd As Short = &H5ED2 '24274     ' 起始旗舰的存放位置

    ''' <summary>
    ''' SaveCabin receives this path on submit; nothing in this form assigns it.
    ''' </summary>
    Public FileName As String = ""

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Chr(13)+Chr(10) ends each entry so the legend shows one code per line; the codes are the
        ' values typed into the slot boxes.
        TxtRem.Text = "00 桅  杆" + Chr(13) + Chr(10) + "01 瞭望室" + Chr(13) + Chr(10) + "02 甲  板" + Chr(13) + Chr(10) + "03 测量室" + Chr(13) + Chr(10) + "04 轮舵室" + Chr(13) + Chr(10) + _
                      "05 舰长室" + Chr(13) + Chr(10) + "06 副官室" + Chr(13) + Chr(10) + "07 水兵室" + Chr(13) + Chr(10) + "08 炮  室" + Chr(13) + Chr(10) + "09 物资仓" + Chr(13) + Chr(10) + "10 货物仓" + Chr(13) + Chr(10) + "11 划桨室" + Chr(13) + Chr(10) + _
                      "12 单人房" + Chr(13) + Chr(10) + "13 木材室" + Chr(13) + Chr(10) + "14 医务室" + Chr(13) + Chr(10) + "15 厨  房" + Chr(13) + Chr(10) + "16 娱乐室" + Chr(13) + Chr(10) + "17 饲养室" + Chr(13) + Chr(10) + "18 礼拜室" + Chr(13) + Chr(10) + _
                      "19 参谋室" + Chr(13) + Chr(10) + "20 主计室" + Chr(13) + Chr(10) + "21 追 加1" + Chr(13) + Chr(10) + "22 追 加2" + Chr(13) + Chr(10) + "23 空  舱" + Chr(13) + Chr(10) + "24 没有的"
    End Sub

	Private Sub CmdRem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRem.Click
		' LblRem's visibility is the toggle state, and the button caption shows the next action,
		' either showing or hiding the legend.
		If LblRem.Visible Then
            CmdRem.Text = "说明"
            LblRem.Visible = False
            TxtRem.Visible = False
		Else
            CmdRem.Text = "隐藏"
            LblRem.Visible = True
            TxtRem.Visible = True
		End If
	End Sub
	
	Private Sub CmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSubmit.Click
        ' The Form1 instance is never shown and only carries the values to SaveCabin. Val reads
        ' the leading number, so "7a" gives 7 and empty or non-numeric text gives 0.
        Dim tF1 As Form1 = New Form1
        tF1.Cabin(0) = Val(Txt01.Text)
        tF1.Cabin(1) = Val(Txt02.Text)
        tF1.Cabin(2) = Val(Txt03.Text)
        tF1.Cabin(3) = Val(Txt04.Text)
        tF1.Cabin(4) = Val(Txt05.Text)
        tF1.Cabin(5) = Val(Txt06.Text)
        tF1.Cabin(6) = Val(Txt07.Text)
        tF1.Cabin(7) = Val(Txt08.Text)
        tF1.Cabin(8) = Val(Txt09.Text)
        tF1.Cabin(9) = Val(Txt10.Text)
        tF1.Cabin(10) = Val(Txt11.Text)
        tF1.Cabin(11) = Val(Txt12.Text)
        tF1.Cabin(12) = Val(Txt13.Text)
        tF1.Cabin(13) = Val(Txt14.Text)
        tF1.Cabin(14) = Val(Txt15.Text)
        tF1.Cabin(15) = Val(Txt16.Text)
        tF1.Cabin(16) = Val(Txt17.Text)
        tF1.Cabin(17) = Val(Txt18.Text)
        tF1.Cabin(18) = Val(Txt19.Text)
        tF1.Cabin(19) = Val(Txt20.Text)
        tF1.Cabin(20) = Val(Txt21.Text)
        tF1.Cabin(21) = Val(Txt22.Text)
        tF1.Cabin(22) = Val(Txt23.Text)
        tF1.Cabin(23) = Val(Txt24.Text)
        tF1.Cabin(24) = Val(Txt25.Text)
        tF1.Cabin(25) = Val(Txt26.Text)
        tF1.Cabin(26) = Val(Txt27.Text)
        tF1.Cabin(27) = Val(Txt28.Text)
        tF1.Cabin(28) = Val(Txt29.Text)
        tF1.Cabin(29) = Val(Txt30.Text)
        tF1.Cabin(30) = Val(Txt31.Text)
        tF1.SaveCabin(FileName)
        Me.Hide()
    End Sub

	''' <summary>
	''' The preset relies on implicit number-to-text conversion. For example, slot 8 gets 15, the
	''' legend's kitchen, and slots 23 to 26 all get 9.
	''' </summary>
	Private Sub CmdDflt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDflt.Click
        Txt01.Text = 0
        Txt02.Text = 0
        Txt03.Text = 0
        Txt04.Text = 1
        Txt05.Text = 2
        Txt06.Text = 3
        Txt07.Text = 6

        Txt08.Text = 15
        Txt09.Text = 4
        Txt10.Text = 9
        Txt11.Text = 7
        Txt12.Text = 8
        Txt13.Text = 8
        Txt14.Text = 7
        Txt15.Text = 5
        Txt16.Text = 16
        Txt17.Text = 17
        Txt18.Text = 18
        Txt19.Text = 19
        Txt20.Text = 20
        Txt21.Text = 13
        Txt22.Text = 14
        Txt23.Text = 9
        Txt24.Text = 9
        Txt25.Text = 9
        Txt26.Text = 9
        Txt27.Text = 10
        Txt28.Text = 10
        Txt29.Text = 10
        Txt30.Text = 10
        Txt31.Text = 10
	End Sub
	
End Class
