Imports System.IO

''' <summary>The drop list, the slots and the player.</summary>
Public Class PlayerTests
    ''' <summary>
    ''' Every one of the 40 file combos, ComboBox10 to ComboBox400 in steps of 10, gets the same
    ''' names as the list.
    ''' </summary>
    <Fact>
    Public Sub DroppedFilesGoIntoTheListAndEveryFileCombo()
        Dim list As String() = Nothing
        Dim combos As New List(Of String())
        Dim ui As New Ui(Ui.Press(DialogResult.Cancel))
        ui.Run(Sub()
                   Dim main = Ui.Start()
                   ' Drop calls OnDragDrop directly, so the files need not exist and no drag-enter
                   ' step runs.
                   Ui.Drop(main, Path.Combine(Ui.Folder, "入場.mp3"), Path.Combine(Ui.Folder, "b.wav"))
                   list = main.ListBox1.Items.Cast(Of String).ToArray()
                   For n = 10 To 400 Step 10
                       combos.Add(DirectCast(main.Controls("ComboBox" & n), ComboBox).Items.Cast(Of String).ToArray())
                   Next
               End Sub)
        ' Only the file names are listed, without the folder.
        Assert.Equal({"入場.mp3", "b.wav"}, list)
        Assert.Equal(40, combos.Count)
        Assert.All(combos, Sub(c) Assert.Equal({"入場.mp3", "b.wav"}, c))
    End Sub

    <Fact>
    Public Sub PlayButtonHandsTheSlotToThePlayer()
        Dim url As String = Nothing, volume As Integer, position As Double, face As String = Nothing
        Dim ui As New Ui(Ui.Press(DialogResult.Cancel))
        ui.Run(Sub()
                   Dim main = Ui.Start()
                   Ui.Drop(main, Path.Combine(Ui.Folder, "a.mp3"), Path.Combine(Ui.Folder, "b.wav"))
                   ' Index 1 picks b.wav, the second file dropped. Slot 70 lies below 90, so the
                   ' trial leaves it enabled.
                   main.ComboBox70.SelectedIndex = 1
                   main.TrackBar70.Value = 80
                   ' ComboBox470 is slot 70's start combo: index 12 becomes a current position of
                   ' 12.0 seconds.
                   main.ComboBox470.SelectedIndex = 12
                   main.Button70.PerformClick()
                   url = main.AxWindowsMediaPlayer1.URL
                   volume = main.AxWindowsMediaPlayer1.settings.volume
                   position = main.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition
                   face = main.AxWindowsMediaPlayer1.Text
               End Sub)
        ' The player's URL is the dropped folder joined back to the chosen name with a backslash.
        Assert.Equal(Ui.Folder & "\b.wav", url)
        Assert.Equal(80, volume)
        Assert.Equal(12.0, position)
        Assert.StartsWith("再生中", face)
    End Sub

    <Fact>
    Public Sub MasterButtonsPlayStopAndLoop()
        Dim faces As New List(Of String)
        Dim ui As New Ui(Ui.Press(DialogResult.Cancel))
        ui.Run(Sub()
                   Dim main = Ui.Start()
                   Dim player = main.AxWindowsMediaPlayer1
                   main.Button01.PerformClick()
                   faces.Add(player.Text)
                   ' Ticking CheckBox1 turns loop on while the player is playing.
                   main.CheckBox1.Checked = True
                   faces.Add(player.Text)
                   ' Stopping does not clear loop: the third face reads 停止中 (繰り返し).
                   main.Button02.PerformClick()
                   faces.Add(player.Text)
                   main.CheckBox1.Checked = False
                   faces.Add(player.Text)
               End Sub)
        ' Each face is cut at the carriage return, so only its first line, the state and loop
        ' mode, is compared.
        Assert.Equal({"再生中", "再生中 (繰り返し)", "停止中 (繰り返し)", "停止中"}, faces.Select(Function(f) f.Split(ChrW(13))(0)))
    End Sub

    <Fact>
    Public Sub DeleteEmptiesTheListAndTheFileCombos()
        Dim left As New List(Of Integer)
        Dim ui As New Ui(Ui.Press(DialogResult.Cancel))
        ui.Run(Sub()
                   Dim main = Ui.Start()
                   Ui.Drop(main, Path.Combine(Ui.Folder, "a.mp3"))
                   ' Button13 empties the list and all 40 file combos.
                   main.Button13.PerformClick()
                   left.Add(main.ListBox1.Items.Count)
                   For n = 10 To 400 Step 10
                       left.Add(DirectCast(main.Controls("ComboBox" & n), ComboBox).Items.Count)
                   Next
                   left.Add(main.ComboBox410.Items.Count)
               End Sub)
        ' This gives 41 zeros: the list plus the 40 file combos. ComboBox410 keeps its 301 items,
        ' so the start combos are left alone.
        Assert.Equal(Enumerable.Repeat(0, 41).Concat({301}), left)
    End Sub
End Class
