Public Class FlagshipTests

    <Theory>
    <InlineData(3)>
    <InlineData(13)>
    Public Sub TheNpcShipsAreReset(ByVal Major As Byte)
        ' Protagonist 13 (伍丁) has ships of his own table.
        Dim Ships() As Short = If(Major = 13, Offsets.WuDingShipAdd, Offsets.OthShipAdd)
        Dim Path As String = WriteSave(Major, Sub(B)
                                                  For Each Ship In Ships
                                                      For I = 0 To 39
                                                          B(Ship + I) = &H77
                                                      Next
                                                  Next
                                                  B(Ships(1)) = 40
                                              End Sub)
        Using Frm As Form1 = OpenSave(Path)
            Dim Kept() As Byte = IO.File.ReadAllBytes(Path).Skip(Ships(1)).Take(40).ToArray()
            Frm.CmdModiShip.PerformClick()
            Frm.Frm2Obj.Dispose()
            Dim Saved() As Byte = IO.File.ReadAllBytes(Path)
            For Each Idx In {0, 2, 3}
                Dim Want() As Byte = Offsets.OthShipCabin.Clone()
                Want(38) = {0, 4, 5, 6}(Idx)
                Assert.Equal(Want, Saved.Skip(Ships(Idx)).Take(40))
            Next
            Assert.Equal(Kept, Saved.Skip(Ships(1)).Take(40))
        End Using
    End Sub

    <Fact>
    Public Sub TheCabinEditorShowsAndSavesTheLayout()
        Dim Path As String = WriteSave(3, Sub(B)
                                              For I = 0 To 30
                                                  B(Form1.CabinAdd + I) = I
                                              Next
                                          End Sub)
        Using Frm As Form1 = OpenSave(Path)
            ' 推荐's layout, one code a box.
            Dim Layout() As Byte = {0, 0, 0, 1, 2, 3, 6, 15, 4, 9, 7, 8, 8, 7, 5, 16, 17, 18, 19, 20, 13, 14, 9, 9, 9, 9, 10, 10, 10, 10, 10}
            Frm.CmdModiShip.PerformClick()
            Using Cab As Form2 = Frm.Frm2Obj
                Assert.True(Cab.Visible)
                Dim Box = Function(N As Integer) Cab.Controls("Txt" & Format(N, "00"))
                Assert.Equal(Enumerable.Range(0, 31).Select(Function(I) CStr(I)), Enumerable.Range(1, 31).Select(Function(N) Box(N).Text))

                Cab.CmdRem.PerformClick()
                Assert.True(Cab.LblRem.Visible And Cab.TxtRem.Visible)
                Assert.Equal("隐藏", Cab.CmdRem.Text)
                Cab.CmdRem.PerformClick()
                Assert.False(Cab.LblRem.Visible Or Cab.TxtRem.Visible)
                Assert.Equal("说明", Cab.CmdRem.Text)

                Cab.CmdDflt.PerformClick()
                Assert.Equal(Layout.Select(Function(C) CStr(C)), Enumerable.Range(1, 31).Select(Function(N) Box(N).Text))
                Box(31).Text = "99"
                Cab.CmdSubmit.PerformClick()
                Assert.False(Cab.Visible)
                Layout(30) = 24
            End Using
            Dim Saved() As Byte = IO.File.ReadAllBytes(Path)
            Assert.Equal(New Byte() {&H21, 5, 5, 5, &HFC}, Saved.Skip(Form1.MainShipAdd).Take(5))
            ' The 31 codes, then the second fixed table.
            Assert.Equal(Layout.Concat(New Byte() {5, 1, &HFF}), Saved.Skip(Form1.CabinAdd).Take(34))
        End Using
    End Sub

End Class
