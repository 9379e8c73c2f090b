<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The start, the trial limits and the window's menus.</summary>
Public Class StartTests
    ''' <summary>
    ''' This test runs the program's own startup through My.Application rather than Ui.Start. It
    ''' checks that the trial dialog comes first and that the use count is saved one higher.
    ''' </summary>
    <Fact>
    Public Sub LaunchShowsTheTrialDialogFirstAndKeepsTheUseCount()
        Dim remaining As String = Nothing
        Dim mainShown As Boolean
        Dim ui As New Ui(Sub(f)
                             remaining = DirectCast(f, Global.MSEP.Form3).Label2.Text
                             f.DialogResult = DialogResult.Cancel
                         End Sub,
                         Ui.Press(DialogResult.Yes))
        ui.Run(Sub()
                   ' Run below blocks in its own message loop on this thread, so a WinForms timer
                   ' is how the test gets to act on Form1.
                   Dim closer As New System.Windows.Forms.Timer With {.Interval = 100}
                   AddHandler closer.Tick,
                       Sub()
                           ' Form1_Load ends by disabling the trial's locked slots, once the trial
                           ' dialog has closed and enabled the window again.
                           Dim main = Application.OpenForms.OfType(Of Global.MSEP.Form1).FirstOrDefault()
                           ' Form1 is taken as fully loaded only when it is the only open form,
                           ' enabled, and Button400 already disabled.
                           If main IsNot Nothing AndAlso Application.OpenForms.Count = 1 AndAlso main.Enabled AndAlso Not main.Button400.Enabled Then
                               closer.Stop()
                               mainShown = True
                               ' Closing Form1 asks whether to quit, and Ui's Yes answer lets it
                               ' close, which ends Run.
                               main.Close()
                           End If
                       End Sub
                   closer.Start()
                   Global.MSEP.My.MyProject.Application.Run(New String() {})
                   closer.Dispose()
               End Sub, 3)
        Assert.Equal({"試用中の制限について", "プログラムを終了しますか？"}, ui.Said)
        ' With 3 uses, Label2 reads 6.
        Assert.Equal("6", remaining)
        Assert.True(mainShown)
        Global.MSEP.My.MySettings.Default.Reload()
        ' Launching raised the saved count from 3 to 4.
        Assert.Equal(4, Global.MSEP.My.MySettings.Default.Lice)
    End Sub

    <Fact>
    Public Sub TrialDisablesTheSlotsFrom90On()
        Dim enabled As New List(Of Integer)
        Dim ui As New Ui(Ui.Press(DialogResult.Cancel))
        ui.Run(Sub()
                   Dim main = Ui.Start()
                   For n = 10 To 400 Step 10
                       If main.Controls("Button" & n).Enabled Then enabled.Add(n)
                   Next
               End Sub)
        ' During the trial only the eight slots 10 to 80 stay enabled.
        Assert.Equal({10, 20, 30, 40, 50, 60, 70, 80}, enabled)
    End Sub

    <Fact>
    Public Sub ControlBarMenuHidesAndShowsTheControlBox()
        Dim shown As New List(Of Boolean)
        Dim ui As New Ui(Ui.Press(DialogResult.Cancel))
        ui.Run(Sub()
                   Dim main = Ui.Start()
                   ' The first click hides the control box and the second shows it again.
                   main.コントロールバーの表示ToolStripMenuItem.PerformClick()
                   shown.Add(main.ControlBox)
                   main.コントロールバーの表示ToolStripMenuItem.PerformClick()
                   shown.Add(main.ControlBox)
               End Sub)
        Assert.Equal({False, True}, shown)
    End Sub

    <Fact>
    Public Sub VersionMenuOpensForm2()
        Dim opened As Boolean
        ' The second answer checks the form's type, since Said keeps only a title.
        Dim ui As New Ui(Ui.Press(DialogResult.Cancel),
                         Sub(f)
                             opened = TypeOf f Is Global.MSEP.Form2
                             f.DialogResult = DialogResult.Cancel
                         End Sub)
        ui.Run(Sub() Ui.Start().サポートToolStripMenuItem.PerformClick())
        Assert.True(opened)
    End Sub

    <Fact>
    Public Sub ExitAsksFirstAndNoKeepsTheWindow()
        Dim openAfterNo As Boolean, closedAfterYes As Boolean
        ' The answers are Cancel for the trial dialog, then No for the first exit and Yes for the
        ' second.
        Dim ui As New Ui(Ui.Press(DialogResult.Cancel), Ui.Press(DialogResult.No), Ui.Press(DialogResult.Yes))
        ui.Run(Sub()
                   Dim main = Ui.Start()
                   main.プログラムの終了ToolStripMenuItem.PerformClick()
                   ' After No, the window must be both visible and not disposed.
                   openAfterNo = main.Visible AndAlso Not main.IsDisposed
                   main.プログラムの終了ToolStripMenuItem.PerformClick()
                   closedAfterYes = main.IsDisposed
               End Sub)
        Assert.Equal({"試用中の制限について", "プログラムを終了しますか？", "プログラムを終了しますか？"}, ui.Said)
        Assert.True(openAfterNo)
        Assert.True(closedAfterYes)
    End Sub
End Class
