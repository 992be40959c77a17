' Forms on two threads at once crashed the test host under Mono, so the tests run one by one.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a save file that FileVerify accepts, Form1 shown as the program shows
''' it, and the message boxes that a job ends in.
''' </summary>
Module Editor

    ''' <summary>
    ''' Form1's offset tables, from a Form1 that is never shown.
    ''' </summary>
    Public ReadOnly Offsets As New Form1

    ''' <summary>
    ''' Where the tests reach into Mono's forms: protected members and dialog internals.
    ''' </summary>
    Public Const Hidden As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

    ''' <summary>
    ''' Writes a save whose protagonist is Major; Edit sets any other bytes first.
    ''' </summary>
    Function WriteSave(ByVal Major As Byte, Optional ByVal Edit As Action(Of Byte()) = Nothing) As String
        Dim Bytes(39999) As Byte
        Text.Encoding.ASCII.GetBytes(Form1.StdFileHeader).CopyTo(Bytes, 0)
        Bytes(Form1.MajorAdd) = Major
        If Edit IsNot Nothing Then Edit(Bytes)
        Dim Path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllBytes(Path, Bytes)
        Return Path
    End Function

    ''' <summary>
    ''' Shows Form1 as the program does and reads the save in with 读入.
    ''' </summary>
    Function OpenSave(ByVal Path As String) As Form1
        Dim Frm As New Form1
        Frm.Show()
        Frm.TxtFileName.Text = Path
        Frm.CmdOpenFile.PerformClick()
        Return Frm
    End Function

    ''' <summary>
    ''' Runs Act, closes the message box that it shows and returns the box's text; Nothing when no
    ''' box came up.
    ''' </summary>
    Function CloseMsgBox(ByVal Act As Action) As String
        Dim Shown As String = Nothing
        Dim Tmr As New Timer With {.Interval = 50}
        AddHandler Tmr.Tick, Sub()
                                 For Each Box As Form In Application.OpenForms
                                     If Box.GetType().Name = "MessageBoxForm" Then
                                         Shown = Box.GetType().GetField("msgbox_text", Hidden).GetValue(Box)
                                         Tmr.Stop()
                                         Box.Close()
                                         Exit For
                                     End If
                                 Next
                             End Sub
        Tmr.Start()
        Act()
        Tmr.Dispose()
        Return Shown
    End Function

    ''' <summary>
    ''' The controls that Form1_Load disables and a good save enables.
    ''' </summary>
    Function EditControls(ByVal Frm As Form1) As Control()
        Return {Frm.CmdSaveFile, Frm.CmdEdtMoney, Frm.CmdShowMap, Frm.CmdModiShip, Frm.CmdAddMem, Frm.CmbMember, Frm.CmbShiLi}
    End Function

End Module
