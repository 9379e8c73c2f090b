Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'アプリケーション起動時実行手順
        'コンボボックス生成
        Dim a As Integer
        For a = 0 To 39
            For i = 0 To 300
                ' These fill ComboBox410 to ComboBox800, each with 0 to 300. Controls() only finds
                ' direct children of the form, so a renamed or nested control makes DirectCast
                ' give Nothing, and Items then throws.
                DirectCast(Controls("ComboBox" & (a + 41) * 10), ComboBox).Items.Add(i)
            Next
        Next
        ' The choices run 0 to 23 for hours, then 0 to 59.
        For i = 0 To 23
            ComboBox1.Items.Add(i)
        Next
        For i = 0 To 59
            ComboBox2.Items.Add(i)
            ComboBox3.Items.Add(i)
        Next
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0


        'ライセンス状況読み込み
        License = My.Settings.Lice
        Pro = My.Settings.Pro
        ' Every launch adds one to the stored trial count.
        License += 1
        My.Settings.Lice = License
        If Pro = 0 Then
            Dim OtherForm As New Form3
            OtherForm.ShowDialog(Me)
            OtherForm.Dispose()
        End If
        ' Pro is read again because Form3 may have changed the setting while it was open.
        Pro = My.Settings.Pro
        If Pro = 0 Then
            For g = 9 To 40
                ' Button90 to Button400 stay disabled until activation.
                DirectCast(Controls("Button" & g * 10), Button).Enabled = False
            Next
        End If
        My.Settings.Pro = Pro
    End Sub

    Private Sub ListBox1_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles ListBox1.DragEnter
        'IMPORTANT! NEEDS A LISTBOX WITH Form1.Allowdrop = TRUE.

        'Every time the mouse/icon is dragged over the listbox, it calls this function. 
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            ' Copy is offered only for file drops. Any other data is refused, so DragDrop never
            ' runs for it.
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub ListBox1_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles ListBox1.DragDrop
        Dim fileList() As String 'We declare an Array of 'files'. This is where the files will be stored. 
        ' This is resized below to hold every name in the drop.
        Dim fileList2(100) As String 'We declare an Array of 'files'. This is where the files will be stored. 
        fileList = e.Data.GetData(DataFormats.FileDrop, False) 'We create a true copy of the array. 
        ReDim fileList2(UBound(fileList))
        ' Only the first file's folder is kept. Files from other folders in the same drop share
        ' it.
        DirectoryName = System.IO.Path.GetDirectoryName(fileList(0))
        Dim b As Integer
        For b = 0 To 39
            For i = 0 To UBound(fileList)
                fileList2(i) = System.IO.Path.GetFileName(fileList(i))
                ' Each name goes into every slot list, ComboBox10 through ComboBox400.
                DirectCast(Controls("ComboBox" & (b + 1) * 10), ComboBox).Items.Add(fileList2(i))
            Next
        Next
        For i = 0 To UBound(fileList)
            fileList2(i) = System.IO.Path.GetFileName(fileList(i))
            ' The names build up with a trailing comma, so a.mp3 and b.wav give "a.mp3,b.wav,".
            savelist += fileList2(i) & ","
        Next
        i = 0
        For i = 0 To UBound(fileList)
            ListBox1.Items.Add(fileList2(i)) 'Here we add all the 'files' into the listbox in the next line and return to the for loop again until 'I' greater than the Number of Indexes of the 'files' Array. 
        Next
        ' This is the last index, not the count, so three files give 2.
        sum = UBound(fileList)
    End Sub

    Private Sub combodelate()
        For a = 0 To 39
            ' This empties only the file slot lists, ComboBox10 to ComboBox400. The number lists
            ' are left as they are.
            DirectCast(Controls("ComboBox" & (a + 1) * 10), ComboBox).Items.Clear()
        Next
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Select Case CheckBox1.Checked
            Case True
                AxWindowsMediaPlayer1.settings.setMode("loop", True)
            Case Else
                AxWindowsMediaPlayer1.settings.setMode("loop", False)
        End Select
    End Sub

    Private Sub Button02_Click(sender As System.Object, e As System.EventArgs) Handles Button02.Click
        'ライセンスリセット関連
        On Error GoTo ERROR01
        ' The six selections are joined as text, then read as one number: 3, 0, 15, 0, 0, 7 gives
        ' "3015007", or 3015007. An empty selection, or six picks too long for an Integer, makes
        ' CInt throw, and On Error sends control straight to ERROR01.
        Select Case CInt(ComboBox410.SelectedItem & ComboBox430.SelectedItem & ComboBox450.SelectedItem & ComboBox420.SelectedItem & ComboBox440.SelectedItem & ComboBox460.SelectedItem)
            Case 128128
                License = 0
                My.Settings.Lice = License
                My.Settings.Save()
                MsgBox("試用回数がリセットされました。")
            Case 12801280
                Pro = 0
                My.Settings.Pro = Pro
                My.Settings.Save()
                MsgBox("認証が解除されました。")
            Case 111111
                Dim k As Integer = My.Settings.key
                MsgBox("入力されたライセンスキーは「" & k & "」です。")
            Case Else
        End Select
' The normal path also falls through to this label, so playback stops after every click, whether
' or not a code matched.
ERROR01:
        AxWindowsMediaPlayer1.Ctlcontrols.stop()
    End Sub

    Private Sub Button01_Click(sender As System.Object, e As System.EventArgs) Handles Button01.Click
        AxWindowsMediaPlayer1.Ctlcontrols.play()
    End Sub
End Class
