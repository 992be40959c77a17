Public Class ChooseTests

    <Fact>
    Public Sub TheChosenFileFillsTheBoxAndEnterMovesToOpen()
        Dim Path As String = WriteSave(3)
        Using Frm As New Form1
            Frm.Show()
            ' Types the name into Mono's open dialog and clicks its Open button, as a user would.
            Dim Tmr As New Timer With {.Interval = 50}
            AddHandler Tmr.Tick, Sub()
                                     Dim Dlg As Object = Frm.DlgFileOpen
                                     Dim Shown As Form = GetType(FileDialog).GetField("form", Hidden).GetValue(Dlg)
                                     If Shown Is Nothing OrElse Not Shown.Visible Then Exit Sub
                                     Tmr.Stop()
                                     CType(GetType(FileDialog).GetField("fileNameComboBox", Hidden).GetValue(Dlg), ComboBox).Text = Path
                                     CType(GetType(FileDialog).GetField("openSaveButton", Hidden).GetValue(Dlg), Button).PerformClick()
                                 End Sub
            Tmr.Start()
            Frm.CmdSelFile.PerformClick()
            Tmr.Dispose()
            Assert.Equal(Path, Frm.TxtFileName.Text)

            Frm.TxtFileName.Focus()
            GetType(Control).GetMethod("OnKeyPress", Hidden).Invoke(Frm.TxtFileName, {New KeyPressEventArgs(Chr(13))})
            Assert.Same(Frm.CmdOpenFile, Frm.ActiveControl)
        End Using
    End Sub

End Class
