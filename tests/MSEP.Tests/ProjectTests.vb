Imports System.IO
Imports System.Text

''' <summary>New project, save as, overwrite and open, and the .mpr line they share.</summary>
Public Class ProjectTests
    ''' <summary>
    ''' The saved project is read back as Shift-JIS, the encoding the save test names.
    ''' </summary>
    Private Shared ReadOnly ShiftJis As Encoding = Encoding.GetEncoding("Shift-JIS")

    ''' <summary>
    ''' A fresh temp name for each test keeps runs from reading each other's project files.
    ''' </summary>
    Private Shared Function NewFile() As String
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".mpr")
    End Function

    ''' <summary>A project: two files dropped, a title, a file choice, a volume and a start position.</summary>
    Private Shared Function Fill() As Global.MSEP.Form1
        ' Fill leaves the trial dialog answered by whatever the caller's first answer is.
        Dim main = Ui.Start()
        Ui.Drop(main, Path.Combine(Ui.Folder, "入場.mp3"), Path.Combine(Ui.Folder, "b.wav"))
        main.TextBox1.Text = "開会式"
        main.ComboBox20.SelectedIndex = 1
        main.TrackBar30.Value = 80
        main.ComboBox440.SelectedIndex = 12
        Return main
    End Function

    Private Shared Function Fields(name As String) As String()
        ' Fields split on every comma; a comma inside a title would shift all later fields.
        Return File.ReadAllText(name, ShiftJis).Split(","c)
    End Function

    <Fact>
    Public Sub NewProjectClearsTheListTitlesAndStartsAndSetsSlidersTo50()
        Dim state As New List(Of String)
        Dim ui As New Ui(Ui.Press(DialogResult.Cancel))
        ui.Run(Sub()
                   Dim main = Fill()
                   ' After the menu's New, ListBox1 and ComboBox20 are empty, ComboBox440 is at
                   ' -1, TrackBar30 is at 50 and the title is empty; the empty title gives the
                   ' trailing space in "0 0 -1 50 ".
                   main.新規作成ToolStripMenuItem.PerformClick()
                   state.Add(main.ListBox1.Items.Count & " " & main.ComboBox20.Items.Count & " " & main.ComboBox440.SelectedIndex & " " & main.TrackBar30.Value & " " & main.TextBox1.Text)
                   main.TextBox20.Text = "閉会式"
                   main.TrackBar400.Value = 10
                   main.ComboBox800.SelectedIndex = 3
                   ' Button1 is a second way to start a new project and resets TextBox20,
                   ' TrackBar400 and ComboBox800 the same way.
                   main.Button1.PerformClick()
                   state.Add(main.TextBox20.Text & " " & main.TrackBar400.Value & " " & main.ComboBox800.SelectedIndex)
               End Sub)
        Assert.Equal({"0 0 -1 50 ", " 50 -1"}, state)
    End Sub

    <Fact>
    Public Sub SaveAsWritesTheProjectLineInShiftJis()
        Dim file = NewFile()
        ' The answers, in order, are Cancel for the trial dialog, a typed path for the save
        ' dialog, and OK for the completion box.
        Dim ui As New Ui(Ui.Press(DialogResult.Cancel), Ui.TypePath(file), Ui.Press(DialogResult.OK))
        ui.Run(Sub() Fill().Button3.PerformClick())
        Assert.Equal({"試用中の制限について", "名前を付けて保存する", "保存が完了しました。"}, ui.Said)
        Dim line = Fields(file)
        ' From the asserted offsets, 143 fields are 1 folder, 20 titles (1–20), 40 file choices
        ' (21–60), 40 volumes (61–100), 40 start positions (101–140) and the 2 dropped names
        ' (141–142).
        Assert.Equal(143, line.Length)
        Assert.Equal(Ui.Folder, line(0))
        Assert.Equal({"開会式", ""}, line.Skip(1).Take(2))
        ' An unchosen combo is saved as -1. Field 22 holds ComboBox20's index, 1.
        Assert.Equal({"-1", "1", "-1"}, line.Skip(21).Take(3))
        ' Field 63 is TrackBar30 at 80; untouched sliders are saved as 50.
        Assert.Equal({"50", "50", "80", "50"}, line.Skip(61).Take(4))
        ' Field 104 is ComboBox440's index, 12, the fourth of the start combos from field 101.
        Assert.Equal({"-1", "-1", "-1", "12", "-1"}, line.Skip(101).Take(5))
        Assert.Equal({"入場.mp3", "b.wav"}, line.Skip(141))
    End Sub

    <Fact>
    Public Sub OverwriteGoesToTheFileSavedAsAndWithNoneFallsBackToSaveAs()
        Dim file = NewFile()
        Dim first As String() = Nothing
        Dim ui As New Ui(Ui.Press(DialogResult.Cancel), Ui.TypePath(file), Ui.Press(DialogResult.OK), Ui.Press(DialogResult.Cancel))
        ui.Run(Sub()
                   Dim main = Fill()
                   ' With no file yet, overwrite falls back to save as, and the typed path and the
                   ' OK box answer it.
                   main.上書き保存するToolStripMenuItem.PerformClick()
                   first = Fields(file)
                   main.TextBox1.Text = "閉会式"
                   ' Overwriting the file already named writes silently: no dialog opens, and none
                   ' is added to Said.
                   main.Button2.PerformClick()
                   ' After New, the saved file is no longer the project's: overwrite asks for a name.
                   main.Button1.PerformClick()
                   ' This save-as dialog is cancelled, so the file keeps 閉会式.
                   main.Button2.PerformClick()
               End Sub)
        Assert.Equal({"試用中の制限について", "名前を付けて保存する", "保存が完了しました。", "名前を付けて保存する"}, ui.Said)
        Assert.Equal("開会式", first(1))
        Assert.Equal("閉会式", Fields(file)(1))
    End Sub

    <Fact>
    Public Sub OpenReadsBackWhatSaveAsWrote()
        Dim file = NewFile()
        Dim state As String = Nothing
        Dim ui As New Ui(Ui.Press(DialogResult.Cancel), Ui.TypePath(file), Ui.Press(DialogResult.OK), Ui.TypePath(file))
        ui.Run(Sub()
                   Dim main = Fill()
                   ' The comma in this title comes back removed: it is reopened as 表彰 閉会, and the
                   ' field count stays whole.
                   main.TextBox20.Text = "表彰, 閉会"
                   main.名前を付けて保存するToolStripMenuItem.PerformClick()
                   main.Button1.PerformClick()
                   ' Button4 opens; its dialog takes the last answer, the same path.
                   main.Button4.PerformClick()
                   ' Button20 plays slot 20. The URL shows that the folder was restored from field
                   ' 0.
                   main.Button20.PerformClick()
                   state = String.Join("|", main.TextBox1.Text, main.TextBox20.Text, main.ComboBox20.SelectedItem,
                                       main.TrackBar30.Value, main.ComboBox440.SelectedIndex, String.Join(" ", main.ListBox1.Items.Cast(Of String)),
                                       main.AxWindowsMediaPlayer1.URL)
                   main.ComboBox10.SelectedIndex = 0
                   ' The overwrite goes to the file just opened, so field 21 now holds
                   ' ComboBox10's new index, 0.
                   main.Button2.PerformClick()
               End Sub)
        Assert.Equal({"試用中の制限について", "名前を付けて保存する", "保存が完了しました。", "開くファイルを選択してください"}, ui.Said)
        Assert.Equal("開会式|表彰 閉会|b.wav|80|12|入場.mp3 b.wav|" & Ui.Folder & "\b.wav", state)
        Assert.Equal("0", Fields(file)(21))
    End Sub
End Class
