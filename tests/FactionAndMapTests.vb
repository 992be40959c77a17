Public Class FactionAndMapTests

    <Fact>
    Public Sub AFactionsGoldIsShownAndSaved()
        Dim Path As String = WriteSave(3, Sub(B) BitConverter.GetBytes(4321).CopyTo(B, Offsets.MoneyAdd(7)))
        Using Frm As Form1 = OpenSave(Path)
            Frm.CmbShiLi.SelectedIndex = 7
            Assert.Equal("4321", Frm.TxtMoney.Text)
            Frm.TxtMoney.Text = "1000000001"
            Frm.CmdEdtMoney.PerformClick()
            Assert.Equal(1000000001, BitConverter.ToInt32(IO.File.ReadAllBytes(Path), Offsets.MoneyAdd(7)))

            Dim Before() As Byte = IO.File.ReadAllBytes(Path)
            Frm.TxtMoney.Text = "1000000002"
            Assert.Equal("你太贪了！", CloseMsgBox(AddressOf Frm.CmdEdtMoney.PerformClick))
            Assert.Equal(Before, IO.File.ReadAllBytes(Path))
        End Using
    End Sub

    <Fact>
    Public Sub TheWorldMapIsOpened()
        Dim Path As String = WriteSave(3, Sub(B) B(Form1.MapAdd + 3) = &H55)
        Using Frm As Form1 = OpenSave(Path)
            Assert.Equal("世界地图打开成功！", CloseMsgBox(AddressOf Frm.CmdShowMap.PerformClick))
            Assert.Equal(New Byte() {&HFF, &HFF, &HFF, 0}, IO.File.ReadAllBytes(Path).Skip(Form1.MapAdd).Take(4))
        End Using
    End Sub

End Class
