''' <summary>The stopwatch and the countdown.</summary>
Public Class TimerTests
    ''' <summary>
    ''' Button5 starts or resumes, Button6 pauses and Button7 resets.
    ''' </summary>
    <Fact>
    Public Sub StopwatchCountsPausesResumesAndResets()
        Dim shown As New List(Of String)
        Dim ui As New Ui(Ui.Press(DialogResult.Cancel))
        ui.Run(Sub()
                   Dim main = Ui.Start()
                   main.Button5.PerformClick()
                   Ui.Wait(1500)
                   ' The label moves in whole seconds, so 1.5 seconds reads 00:00:01.
                   shown.Add(main.Label44.Text)
                   main.Button6.PerformClick()
                   Ui.Wait(1000)
                   ' While paused, a further second leaves the label unchanged.
                   shown.Add(main.Label44.Text)
                   main.Button5.PerformClick()
                   Ui.Wait(1000)
                   shown.Add(main.Label44.Text)
                   main.Button7.PerformClick()
                   ' A reset shows 00:00:00 at once.
                   shown.Add(main.Label44.Text)
               End Sub)
        Assert.Equal({"00:00:01", "00:00:01", "00:00:02", "00:00:00"}, shown)
    End Sub

    <Fact>
    Public Sub CountdownCountsDownPausesResumesAndEndsAtZero()
        Dim shown As New List(Of TimeSpan)
        Dim ui As New Ui(Ui.Press(DialogResult.Cancel), Ui.Press(DialogResult.OK))
        ui.Run(Sub()
                   Dim main = Ui.Start()
                   ' Index 3 makes the countdown show 3 seconds when Button11 sets it. Counting
                   ' starts from Button11, since 1.5 seconds later the label reads 2.
                   main.ComboBox3.SelectedIndex = 3
                   main.Button11.PerformClick()
                   shown.Add(CDate(main.Label45.Text).TimeOfDay)
                   Ui.Wait(1500)
                   shown.Add(CDate(main.Label45.Text).TimeOfDay)
                   ' Button9 pauses, and Button12 resumes.
                   main.Button9.PerformClick()
                   Ui.Wait(1500)
                   shown.Add(CDate(main.Label45.Text).TimeOfDay)
                   main.Button12.PerformClick()
                   ' After resuming, the count reaches 0 within 2.5 seconds and shows the 終了しました。
                   ' box, which the OK answer closes.
                   Ui.Wait(2500)
                   shown.Add(CDate(main.Label45.Text).TimeOfDay)
                   Ui.Wait(1500)
                   shown.Add(CDate(main.Label45.Text).TimeOfDay)
                   main.ComboBox2.SelectedIndex = 1
                   main.Button11.PerformClick()
                   ' Button8 brings a newly set countdown to 0 at once. It stays at 0 with no
                   ' second end box.
                   main.Button8.PerformClick()
                   shown.Add(CDate(main.Label45.Text).TimeOfDay)
                   Ui.Wait(1500)
                   shown.Add(CDate(main.Label45.Text).TimeOfDay)
               End Sub)
        ' Only one end message appears, so stopping with Button8 does not report an end.
        Assert.Equal({"試用中の制限について", "終了しました。"}, ui.Said)
        Assert.Equal({3, 2, 2, 0, 0, 0, 0}, shown.Select(Function(t) CInt(t.TotalSeconds)))
    End Sub
End Class
