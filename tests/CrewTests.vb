Public Class CrewTests

    <Fact>
    Public Sub AMemberIsReadFromItsRecordAndSavedBack()
        Dim Rec As Integer = Offsets.AttrAdd(10)
        Dim Path As String = WriteSave(1, Sub(B)
                                              B(Form1.MajorAdd + 2) = 61
                                              B(Offsets.AttrAdd(2) + 2) = 99
                                              Array.Copy(New Byte() {10, 11, 12, 13, 14, 15}, 0, B, Rec + 2, 6)
                                              BitConverter.GetBytes(200000).CopyTo(B, Rec + 8)
                                              BitConverter.GetBytes(1234).CopyTo(B, Rec + 12)
                                              BitConverter.GetBytes(CShort(500)).CopyTo(B, Rec + 16)
                                              Array.Copy(New Byte() {3, 4, &H30, &H48, 77}, 0, B, Rec + 18, 5)
                                          End Sub)
        Using Frm As Form1 = OpenSave(Path)
            ' 丽璐 (protagonist 1) is item 2, and her record is the protagonist's, not AttrAdd(2).
            Assert.Equal(2, Frm.CmbMember.SelectedIndex)
            Assert.Equal("61", Frm.TxtTiLi.Text)

            Frm.CmbMember.SelectedIndex = 10
            Assert.Equal({"10", "11", "12", "13", "14", "15", "200000", "1234", "500"},
                         {Frm.TxtTiLi.Text, Frm.TxtMinJie.Text, Frm.TxtMeiLi.Text, Frm.TxtZhiLi.Text, Frm.TxtJingshen.Text, Frm.TxtYunQi.Text, Frm.TxtExp1.Text, Frm.TxtExp2.Text, Frm.TxtCurMing.Text})
            Assert.Equal({3, 4, 0}, {Frm.CmbHealth.SelectedIndex, Frm.CmbXinQing.SelectedIndex, Frm.CmbEquip.SelectedIndex})

            Frm.TxtTiLi.Text = "255" : Frm.TxtMinJie.Text = "1" : Frm.TxtMeiLi.Text = "2"
            Frm.TxtZhiLi.Text = "3" : Frm.TxtJingshen.Text = "4" : Frm.TxtYunQi.Text = "5"
            Frm.TxtExp1.Text = "300000" : Frm.TxtExp2.Text = "7" : Frm.TxtCurMing.Text = "999"
            Frm.CmbHealth.SelectedIndex = 6 : Frm.CmbXinQing.SelectedIndex = 5 : Frm.CmbEquip.SelectedIndex = 1
            Frm.CmdSaveFile.PerformClick()
            Dim Saved() As Byte = IO.File.ReadAllBytes(Path)
            Assert.Equal(New Byte() {255, 1, 2, 3, 4, 5}, Saved.Skip(Rec + 2).Take(6))
            Assert.Equal({300000, 7}, {BitConverter.ToInt32(Saved, Rec + 8), BitConverter.ToInt32(Saved, Rec + 12)})
            Assert.Equal(999, BitConverter.ToInt16(Saved, Rec + 16))
            Assert.Equal(New Byte() {6, 5, &HD1, &HD1, 77}, Saved.Skip(Rec + 18).Take(5))

            Frm.CmbEquip.SelectedIndex = 0
            Frm.CmdSaveFile.PerformClick()
            Assert.Equal(New Byte() {&H30, &H48}, IO.File.ReadAllBytes(Path).Skip(Rec + 20).Take(2))
        End Using
    End Sub

    <Fact>
    Public Sub ASecondSaveShowsItsOwnRecords()
        Dim First As String = WriteSave(1, Sub(B) B(Form1.MajorAdd + 2) = 61)
        Dim Second As String = WriteSave(0, Sub(B)
                                                B(Form1.MajorAdd + 2) = 62
                                                B(Offsets.AttrAdd(2) + 2) = 99
                                            End Sub)
        Using Frm As Form1 = OpenSave(First)
            Frm.TxtFileName.Text = Second
            Frm.CmdOpenFile.PerformClick()
            Assert.Equal("62", Frm.TxtTiLi.Text)
            ' 丽璐 is no longer the protagonist, so item 2 is her own record again.
            Frm.CmbMember.SelectedIndex = 2
            Assert.Equal("99", Frm.TxtTiLi.Text)
            ' The first save selects item 2 as well, which is already selected.
            Frm.TxtFileName.Text = First
            Frm.CmdOpenFile.PerformClick()
            Assert.Equal("61", Frm.TxtTiLi.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AnAttributeOutOfRangeIsNotSaved()
        Dim Path As String = WriteSave(3)
        Using Frm As Form1 = OpenSave(Path)
            Dim Before() As Byte = IO.File.ReadAllBytes(Path)
            Frm.TxtTiLi.Text = "300"
            Assert.Equal("人物属性值越界！", CloseMsgBox(AddressOf Frm.CmdSaveFile.PerformClick))
            Assert.Equal(Before, IO.File.ReadAllBytes(Path))
        End Using
    End Sub

    <Fact>
    Public Sub AddingCrewTicksTheCrewHeldAndWritesTheChoice()
        Dim Path As String = WriteSave(3, Sub(B)
                                              For Each N In {2, 5, 32}
                                                  B(Offsets.AttrAdd(6 + N)) = 3
                                              Next
                                          End Sub)
        Using Frm As Form1 = OpenSave(Path)
            Assert.Equal("请根据主角添加合法海员，否则可能引起混乱！", CloseMsgBox(AddressOf Frm.CmdAddMem.PerformClick))
            Using Dlg As Form3 = Frm.Frm3Obj
                Assert.True(Dlg.Visible)
                Dim Box = Function(N As Integer) CType(Dlg.Controls("CheckBox" & N), CheckBox)
                Assert.Equal({2, 5, 32}, Enumerable.Range(1, 32).Where(Function(N) Box(N).Checked))
                Box(10).Checked = True
                Box(5).Checked = False
                Dlg.CmdSubmit.PerformClick()
                Assert.False(Dlg.Visible)
                ' Another save's crew replaces these ticks.
                Frm.TxtFileName.Text = WriteSave(20, Sub(B) B(Offsets.AttrAdd(6 + 7)) = 20)
                Frm.CmdOpenFile.PerformClick()
                CloseMsgBox(AddressOf Frm.CmdAddMem.PerformClick)
                Assert.Equal({7}, Enumerable.Range(1, 32).Where(Function(N) Box(N).Checked))
            End Using
            Dim Saved() As Byte = IO.File.ReadAllBytes(Path)
            For N = 1 To 32
                Assert.Equal(If(N = 2 Or N = 10 Or N = 32, 3, &H1A), Saved(Offsets.AttrAdd(6 + N)))
            Next
        End Using
    End Sub

End Class
