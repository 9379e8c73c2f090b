' Drives a sound board window. Forty play buttons each look up a file choice, a slider and a start
' position through a shared number, and pass them to the embedded media player. The project
' commands read and write all of those settings as a comma-separated Shift-JIS line. Loading,
' saving and creating a new project share DirectoryName, openedname and the list of file names.
' Overwrite saving depends on openedname having been set by opening or by save-as. A stopwatch
' driven by Timer1 and a countdown driven by Timer2 run apart from the player.
Imports System.IO
Imports System.Text
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every play button is named Button plus a multiple of ten, and that number picks its
    ''' controls. For Button30, num is 30, so ComboBox30 gives the file, TrackBar30 the volume and
    ''' ComboBox430 the start position in seconds.
    ''' </summary>
    Private Sub PlayButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button10.Click, Button20.Click, Button30.Click, Button40.Click, Button50.Click, Button60.Click, Button70.Click, Button80.Click, Button160.Click, Button140.Click, Button120.Click, Button100.Click, Button150.Click, Button130.Click, Button110.Click, Button90.Click, Button240.Click, Button220.Click, Button200.Click, Button180.Click, Button230.Click, Button210.Click, Button190.Click, Button170.Click, Button400.Click, Button380.Click, Button360.Click, Button340.Click, Button390.Click, Button370.Click, Button350.Click, Button330.Click, Button320.Click, Button300.Click, Button280.Click, Button260.Click, Button310.Click, Button290.Click, Button270.Click, Button250.Click

        ' The trial check runs before anything plays: with License at 10 or more and Pro at 0, the
        ' whole process ends at once.
        If License >= 10 And Pro = 0 Then
            MsgBox("試用回数が上限です。ライセンスキーを入力してください。")
            Environment.Exit(0)
        End If

        Dim name As String = CType(sender, Button).Name
        name = name.Replace("Button", "")
        ' Integer.Parse needs the name to be Button followed only by digits, which holds for each
        ' button this handler is wired to.
        Dim num As Integer = Integer.Parse(name)


        playname = CType(Controls("ComboBox" & num), ComboBox).SelectedItem

        volume = CType(Controls("TrackBar" & num), TrackBar).Value

        position = CType(Controls("ComboBox" & (num + 400)), ComboBox).SelectedItem

        mediaplay(playname, volume, position)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        新規作成ToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        上書き保存するToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        名前を付けて保存するToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        プロジェクトを開くToolStripMenuItem_Click(sender, e)
    End Sub


    ''' <summary>
    ''' Any error raised while configuring the player ends the method silently at e0, so nothing is
    ''' shown to the user. The path joins DirectoryName, loaded with the project, and the chosen
    ''' file name.
    ''' </summary>
    Sub mediaplay(playname As String, volume As String, position As Double)
        On Error GoTo e0

        AxWindowsMediaPlayer1.URL = (DirectoryName & "\" & playname)

        AxWindowsMediaPlayer1.settings.autoStart = True
        ' Volume and position are applied after the URL is assigned, so they act on the newly
        ' loaded item.
        AxWindowsMediaPlayer1.settings.volume = volume

        AxWindowsMediaPlayer1.Ctlcontrols.currentPosition = position


e0:

    End Sub

    Private Sub プログラムの終了ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles プログラムの終了ToolStripMenuItem.Click
        ' Close raises Form1_Closing, so quitting from the menu also asks for confirmation.
        Me.Close()
    End Sub

    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing
        Dim result As Integer = MsgBox("プログラムを終了しますか？", MsgBoxStyle.YesNo, "確認")
        ' Choosing No cancels closing.
        If result = MsgBoxResult.No Then
            e.Cancel = True
        End If
    End Sub

    Private Sub プロジェクトを開くToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles プロジェクトを開くToolStripMenuItem.Click

        Dim ofd As New OpenFileDialog()
        '[ファイルの種類]に表示される選択肢を指定する
        '指定しないとすべてのファイルが表示される
        ofd.Filter = _
            "MSEP設定ファイル(*.mpr)|*.mpr|すべてのファイル(*.*)|*.*"
        '[ファイルの種類]ではじめに選択されるものを指定する
        ofd.FilterIndex = 1
        'タイトルを設定する
        ofd.Title = "開くファイルを選択してください"
        'ダイアログボックスを閉じる前に現在のディレクトリを復元するようにする
        ofd.RestoreDirectory = True

        If ofd.ShowDialog() = DialogResult.OK Then
        End If

        ' If the dialog was cancelled, FileName is empty and the StreamReader constructor throws.
        ' That jumps to e0 before the list or combo boxes are touched, leaving the form as it was.
        On Error GoTo e0

        ' Shift-JIS matches the encoding both save methods write with, so Japanese text in the
        ' text boxes survives a save and reload.
        Dim sr As New StreamReader(ofd.FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))
        Dim n As Integer
        Dim line As String
        Dim strs() As String
        line = sr.ReadLine()
        ListBox1.Items.Clear()
        combodelate()

        ' Each line is one full project record. The controls keep the values of the last line
        ' read, while file names are added to the combo boxes and list for every line.
        Do While Not IsNothing(line)

            For n = 0 To UBound(Split(line, ","))
                strs = line.Split(",")
            Next
            n = 0
            ' Record layout by field index: 0 is the directory, 1 to 20 the text boxes, 21 to 60
            ' the file choice indexes, 61 to 100 the slider values, 101 to 140 the start position
            ' indexes, and 141 onward the file names. This is the same order the save methods
            ' write.
            DirectoryName = strs(0)
            For n = 0 To 39
                For i = 141 To UBound(strs)
                    ' The names from field 141 on go into all forty file combo boxes, ComboBox10
                    ' for n = 0 up to ComboBox400 for n = 39. This must come before the
                    ' SelectedIndex assignments below, which fail when an index exceeds the items
                    ' present.
                    CType(Controls("ComboBox" & ((n + 1) * 10)), ComboBox).Items.Add(strs(i))
                Next
            Next

            For n = 1 To 20
                CType(Controls("TextBox" & n), TextBox).Text = strs(n)
            Next

            For n = 21 To 60
                ' n = 21 maps to ComboBox10 and n = 60 to ComboBox400. The text field converts to
                ' an index implicitly, and -1, as saved for an empty choice, clears the selection.
                CType(Controls("ComboBox" & ((n - 20) * 10)), ComboBox).SelectedIndex = strs(n)
            Next

            For n = 61 To 100
                ' Slider values are assigned as stored, so a value outside the TrackBar range
                ' raises an error that jumps to e0.
                CType(Controls("TrackBar" & ((n - 60) * 10)), TrackBar).Value = strs(n)
            Next

            For n = 101 To 140
                Dim parsed As Integer = Integer.Parse(strs(n))
                ' n = 101 maps to ComboBox410 and n = 140 to ComboBox800, the same controls a play
                ' button reaches through num plus 400.
                CType(Controls("ComboBox" & ((n - 60) * 10)), ComboBox).SelectedIndex = parsed
            Next

            For i = 141 To UBound(strs)
                ListBox1.Items.Add(strs(i))
            Next
            line = sr.ReadLine()
        Loop
        ' The path is recorded only after the whole file is read, so a failed read leaves
        ' openedname unchanged.
        openedname = ofd.FileName

        sr.Close()
e0:
        ' An error jumps past the Close above, so the file is closed here too.
        If sr IsNot Nothing Then sr.Close()

    End Sub

    Private Sub サポートToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles サポートToolStripMenuItem.Click
        Dim nFrm As New Form2()
        nFrm.ShowDialog(Me)
        nFrm.Dispose()


    End Sub

    Private Sub 上書き保存するToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 上書き保存するToolStripMenuItem.Click

        ' If openedname is Nothing or the write fails, the error jumps to あ and the save-as dialog
        ' takes over.
        On Error GoTo あ

        Dim sw As New StreamWriter(openedname, False, System.Text.Encoding.GetEncoding("shift_jis"))

        sw.Write(DirectoryName)
        sw.Write(",")

        Dim c As Integer
        For c = 0 To 19
            ' Commas are stripped because the loader splits on them; a comma left in would shift
            ' every later field.
            sw.Write(CType(Controls("TextBox" & (c + 1)), TextBox).Text.Replace(",", ""))
            sw.Write(",")
        Next
        c = 0

        For c = 0 To 39
            ' SelectedIndex is written, so the record stores positions within the combo box items
            ' rather than names, with -1 for no selection.
            sw.Write(CType(Controls("ComboBox" & ((c + 1) * 10)), ComboBox).SelectedIndex)
            sw.Write(",")
        Next
        c = 0
        For c = 0 To 39
            sw.Write(CType(Controls("TrackBar" & ((c + 1) * 10)), TrackBar).Value)
            sw.Write(",")
        Next
        c = 0
        ' c = 40 to 79 gives ComboBox410 to ComboBox800, the start position boxes.
        For c = 40 To 79
            sw.Write(CType(Controls("ComboBox" & ((c + 1) * 10)), ComboBox).SelectedIndex)
            sw.Write(",")
        Next
        savelist = ""
        For i = 0 To ListBox1.Items.Count - 1

            ' Each item gets a trailing comma: for items a and b this builds a,b, and the trim
            ' below leaves a,b.
            savelist += ListBox1.Items(i) + ","
        Next
        savelist = savelist.Replace(",,", "")
        If savelist.Length > 0 Then
            savelist = savelist.Remove(savelist.Length - 1)
        End If
        sw.Write(savelist)

        sw.Close()

        Exit Sub
あ:
        名前を付けて保存するToolStripMenuItem_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Writes the same record layout as overwrite saving to a chosen file and reports completion.
    ''' </summary>
    Private Sub 名前を付けて保存するToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 名前を付けて保存するToolStripMenuItem.Click

        Dim sfd As New SaveFileDialog()

        'ダイアログのタイトルを指定する
        sfd.Title = "名前を付けて保存する"

        'フィルタを設定する
        sfd.Filter = _
            "MSEP設定ファイル|*.mpr|すべてのファイル|*.*"
        '[ファイルの種類]ではじめに選択されるものを指定する
        sfd.FilterIndex = 1

        'ダイアログボックスを閉じる前に現在のディレクトリを復元するようにする
        sfd.RestoreDirectory = True

        If sfd.ShowDialog() = DialogResult.OK Then

            Dim fileName As String
            fileName = sfd.FileName

            Dim c As Integer


            Dim sw As New StreamWriter(fileName, False, System.Text.Encoding.GetEncoding("shift_jis"))

            ' Setting openedname here sends later overwrite saves to this file without asking
            ' again.
            openedname = fileName
            sw.Write(DirectoryName)
            sw.Write(",")

            For c = 0 To 19
                sw.Write(CType(Controls("TextBox" & (c + 1)), TextBox).Text.Replace(",", ""))
                sw.Write(",")
            Next
            c = 0

            For c = 0 To 39
                sw.Write(CType(Controls("ComboBox" & ((c + 1) * 10)), ComboBox).SelectedIndex)
                sw.Write(",")
            Next
            c = 0
            For c = 0 To 39
                sw.Write(CType(Controls("TrackBar" & ((c + 1) * 10)), TrackBar).Value)
                sw.Write(",")
            Next
            c = 0
            For c = 40 To 79
                sw.Write(CType(Controls("ComboBox" & ((c + 1) * 10)), ComboBox).SelectedIndex)
                sw.Write(",")
            Next

            savelist = ""
            For i = 0 To ListBox1.Items.Count - 1

                savelist += ListBox1.Items(i) + ","
            Next
            savelist = savelist.Replace(",,", "")
            If savelist.Length > 0 Then
                savelist = savelist.Remove(savelist.Length - 1)
            End If
            sw.Write(savelist)


            sw.Close()

            MsgBox("保存が完了しました。")
        Else
            Exit Sub
        End If

        sfd.Dispose()
    End Sub

    Private Sub ライセンスToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ライセンスToolStripMenuItem.Click

        Dim nFrm As New Form3()
        Dim nFrm1 As New Form6()
        ' Pro chooses the form: 0 shows Form3, 1 shows Form6, and any other value shows neither.
        ' Both forms are created either way.
        If Pro = 0 Then
            nFrm.ShowDialog(Me)
            nFrm.Dispose()
        End If
        If Pro = 1 Then
            nFrm1.ShowDialog(Me)
            nFrm1.Dispose()
        End If

    End Sub


    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ListBox1.Items.Clear()
        combodelate()
        listn = 0
    End Sub

    Private Sub コントロールバーの表示ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles コントロールバーの表示ToolStripMenuItem.Click
        ' Toggles the title bar buttons for minimize, maximize and close.
        ControlBox = Not ControlBox
    End Sub

    Private Sub 新規作成ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 新規作成ToolStripMenuItem.Click
        ListBox1.Items.Clear()
        ListBox1.Items.Clear()
        combodelate()
        ' A new project sets every slider to 50, clears all start positions and empties the text
        ' fields. It has no file yet, so overwrite saving asks for a name.
        openedname = Nothing
        For n As Integer = 0 To 39
            CType(Controls("TrackBar" & ((n + 1) * 10)), TrackBar).Value = 50
        Next
        For n As Integer = 101 To 140
            CType(Controls("ComboBox" & ((n - 60) * 10)), ComboBox).SelectedIndex = -1
        Next
        For n As Integer = 0 To 19
            CType(Controls("TextBox" & (n + 1)), TextBox).Clear()
        Next

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Stopwatch.Start continues from the time already elapsed, so after Button6 pauses it,
        ' this resumes rather than restarts. Timer1 refreshes the display every 100 ms.
        sw1.Start()
        'Timer1 を定期的に動かす
        Timer1.Interval = 100
        Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' Only hours, minutes and seconds of the elapsed time are shown, each padded to two digits, so
    ''' 1 h 2 min 5 s reads 01:02:05.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        'ラベルに経過時間を表示し続ける
        Label44.Text = sw1.Elapsed.Hours.ToString("00") + ":" + sw1.Elapsed.Minutes.ToString("00") + ":" + sw1.Elapsed.Seconds.ToString("00")
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        '計測中の場合に一時停止する
        sw1.Stop()
        Timer1.Enabled = False
        '計測を再開する場合は sw1.Start() ですればよい
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        'リセットボタンが押されたとき
        'ストップウォッチをリセットする
        sw1.Reset()
        ' Reset stops and zeroes the stopwatch, so the label reads 00:00:00 even if Timer1 keeps
        ' ticking.
        Label44.Text = sw1.Elapsed.Hours.ToString("00") + ":" + sw1.Elapsed.Minutes.ToString("00") + ":" + sw1.Elapsed.Seconds.ToString("00")
    End Sub
    Private Sub Form_Load()
        Label45.Text = "0:00:00"
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' The three combo boxes give hours, minutes and seconds, joined as h:m:s text. For 0, 1
        ' and 30 this is 0:1:30, which CDate turns into the time 0:01:30.
        h = Int32.Parse(ComboBox1.SelectedItem)
        m = Int32.Parse(ComboBox2.SelectedItem)
        s = Int32.Parse(ComboBox3.SelectedItem)
        Dim sTime As String = h & ":" & m & ":" & s
        '(1)文字列をDateへキャスト
        dTime = CDate(sTime)
        '(2)Dateを表示
        Label45.Text = dTime
        'タイマー間隔を設定
        Timer2.Interval = 1000
        'タイマー開始
        Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Resumes counting down from the current dTime without reading the combo boxes again.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        'タイマーを再開する(一時停止と同じ)
        Timer2.Enabled = True
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Any error during a tick is dropped at e0, leaving the timer running as before.
        On Error GoTo e0
        ' Each tick removes one second. From 0:00:02 the label shows 0:00:01, then 0:00:00, where
        ' the timer stops and the message appears.
        dTime = dTime.AddSeconds(-1)
        Label45.Text = dTime
        If dTime = CDate("0:0:0") Then
            Timer2.Enabled = False
            MessageBox.Show("終了しました。")
        End If
e0:
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        'タイマーを一時停止する
        Timer2.Enabled = False
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        '初期化する(00:00:00)
        Timer2.Enabled = False
        ' dTime returns to the zero time, the same value the tick compares against to finish.
        dTime = CDate("0:0:0")
        Label45.Text = "0:00:00"
    End Sub
End Class
