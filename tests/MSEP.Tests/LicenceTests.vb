''' <summary>The licence rules: the licence dialog, the licence info, and the codes that 停止 reads.</summary>
Public Class LicenceTests
    ''' <summary>
    ''' Reload drops the in-memory values before they are read, so assertions see only what the
    ''' program persisted with Save.
    ''' </summary>
    Private Shared ReadOnly Property Saved As Global.MSEP.My.MySettings
        Get
            Global.MSEP.My.MySettings.Default.Reload()
            Return Global.MSEP.My.MySettings.Default
        End Get
    End Property

    <Fact>
    Public Sub WrongKeyIsRefusedAndTheDialogStays()
        Dim stayed As Boolean
        ' This answer handles the trial dialog that Start opens. Button1 opens the wrong-key box
        ' while this step runs. The next answer, OK, closes that box before PerformClick returns,
        ' and the step then records that the dialog is still visible.
        Dim ui As New Ui(Sub(f)
                             Dim trial = DirectCast(f, Global.MSEP.Form3)
                             trial.TextBox1.Text = "12345"
                             trial.Button1.PerformClick()
                             stayed = trial.Visible
                             trial.DialogResult = DialogResult.Cancel
                         End Sub,
                         Ui.Press(DialogResult.OK),
                         Ui.Press(DialogResult.Cancel))
        ' The licence menu opens Form3 again, and the Cancel answer takes it. That is why the
        ' trial title appears twice in Said, around the error.
        ui.Run(Sub() Ui.Start().ライセンスToolStripMenuItem.PerformClick())
        Assert.Equal({"試用中の制限について", "ライセンスキーが違います。", "試用中の制限について"}, ui.Said)
        Assert.True(stayed)
        ' A refused key leaves Pro at 0 in the saved settings.
        Assert.Equal(0, Saved.Pro)
    End Sub

    <Fact>
    Public Sub ResetCodeInTheTrialDialogResetsTheUseCount()
        Dim remaining As String = Nothing
        Dim license As Integer = -1
        ' Starting from 7 uses, Label2 reads 2; StartTests reads 6 from 3 uses. In both cases the
        ' label plus the use count makes 9.
        Dim ui As New Ui(Sub(f)
                             Dim trial = DirectCast(f, Global.MSEP.Form3)
                             remaining = trial.Label2.Text
                             trial.TextBox1.Text = "128128"
                             trial.Button1.PerformClick()
                             trial.DialogResult = DialogResult.Cancel
                         End Sub,
                         Ui.Press(DialogResult.OK))
        ' License is read after Start returns, which is after the trial dialog with the reset code
        ' has closed.
        ui.Run(Sub() license = Ui.Start().License, 7)
        Assert.Equal({"試用中の制限について", "試用回数がリセットされました。"}, ui.Said)
        Assert.Equal("2", remaining)
        ' Both the in-memory License and the saved Lice drop to 0 after the reset code.
        Assert.Equal(0, license)
        Assert.Equal(0, Saved.Lice)
        Assert.Equal(0, Saved.Pro)
    End Sub

    <Fact>
    Public Sub LicenceInfoShowsTheKeyAndReleasesTheActivation()
        Dim shownKey As String = Nothing
        ' Only one answer is needed, because Form6 is shown without Form1, so no trial dialog
        ' opens.
        Dim ui As New Ui(Ui.Press(DialogResult.OK))
        ui.Run(Sub()
                   ' The key is set in memory only, yet Form6 shows it, so Form6 reads the live
                   ' settings object rather than the saved file.
                   Global.MSEP.My.MySettings.Default.key = "12345678"
                   Dim info As New Global.MSEP.Form6()
                   info.Show()
                   shownKey = info.TextBox1.Text
                   info.Button1.PerformClick()
               End Sub, 4)
        Assert.Equal({"認証が解除されました。"}, ui.Said)
        Assert.Equal("12345678", shownKey)
        Assert.Equal(0, Saved.Lice)
        Assert.Equal(0, Saved.Pro)
    End Sub

    ''' <summary>停止 reads the combos 410, 430, 450, 420, 440 and 460 as one number.</summary>
    <Theory>
    <InlineData("128,128,,,,", "試用回数がリセットされました。")>
    <InlineData("128,0,128,0,,", "認証が解除されました。")>
    <InlineData("1,1,1,1,1,1", "入力されたライセンスキーは「12345678」です。")>
    <InlineData("5,,,,,", Nothing)>
    <InlineData(",,,,,", Nothing)>
    Public Sub StopReadsTheStartPositionsAsACode(code As String, message As String)
        Dim license As Integer = -1
        Dim face As String = Nothing
        ' The first answer always closes the trial dialog; the OK answer is added only when the
        ' code should bring up a message.
        Dim ui As Ui = If(message Is Nothing, New Ui(Ui.Press(DialogResult.Cancel)), New Ui(Ui.Press(DialogResult.Cancel), Ui.Press(DialogResult.OK)))
        ui.Run(Sub()
                   Global.MSEP.My.MySettings.Default.key = "12345678"
                   Dim main = Ui.Start()
                   ' An empty pick leaves that combo untouched at its default. "5,,,,," therefore
                   ' sets only ComboBox410, and ",,,,," sets none; neither gives a message.
                   Dim picks = code.Split(","c)
                   Dim combos = {410, 430, 450, 420, 440, 460}
                   For n = 0 To 5
                       ' The picks go to the combos in the order 410, 430, 450, 420, 440, 460. For
                       ' example, "128,0,128,0,," puts 128 in 410 and 450, and 0 in 430 and 420.
                       If picks(n) <> "" Then DirectCast(main.Controls("ComboBox" & combos(n)), ComboBox).SelectedIndex = CInt(picks(n))
                   Next
                   main.Button01.PerformClick()
                   ' Button02 is the stop that reads the code; Button01 first puts the player into
                   ' the playing state.
                   main.Button02.PerformClick()
                   license = main.License
                   face = main.AxWindowsMediaPlayer1.Text
               End Sub, 5)
        Assert.Equal(If(message Is Nothing, {"試用中の制限について"}, {"試用中の制限について", message}), ui.Said)
        ' A run begun at 5 uses leaves License at 6, one above the stored count. Only the reset
        ' code brings it to 0.
        Assert.Equal(If(code = "128,128,,,,", 0, 6), license)
        If code = "128,128,,,," Then Assert.Equal(0, Saved.Lice)
        ' Whatever the code does, the player still ends stopped.
        Assert.StartsWith("停止中", face)
    End Sub
End Class
