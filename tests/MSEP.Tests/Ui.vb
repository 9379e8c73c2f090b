Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs each test on one thread kept for all of them, as the program's UI thread (My.Forms and
''' My.Application belong to it), from a fresh trial, and answers the modal dialogs (Form3, MsgBox,
''' file dialogs) that open there, in the order given. What each dialog said is kept in Said.
''' </summary>
Friend Class Ui
    Private Shared ReadOnly work As New BlockingCollection(Of Action)
    Private Shared ReadOnly worker As Thread = StartWorker()
    Private ReadOnly answers As New Queue(Of Action(Of Form))
    Private ReadOnly answered As New List(Of Form)
    Public ReadOnly Said As New List(Of String)

    Public Sub New(ParamArray steps As Action(Of Form)())
        For Each [step] In steps
            answers.Enqueue([step])
        Next
    End Sub

    Private Shared Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each item In work.GetConsumingEnumerable()
                                    item()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Closes a dialog with the given result: OK, Yes, No or Cancel.</summary>
    Public Shared Function Press(result As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = result
    End Function

    ''' <summary>Types a path into a file dialog and presses its Open or Save button.</summary>
    Public Shared Function TypePath(path As String) As Action(Of Form)
        Return Sub(f)
                   Dim box = Find(Of ComboBox)(f).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                   box.Text = path
                   DirectCast(f.AcceptButton, Button).PerformClick()
               End Sub
    End Function

    Private Shared Function Find(Of T As Control)(parent As Control) As List(Of T)
        Dim found As New List(Of T)
        For Each child As Control In parent.Controls
            If TypeOf child Is T Then found.Add(DirectCast(child, T))
            found.AddRange(Find(Of T)(child))
        Next
        Return found
    End Function

    ''' <summary>
    ''' Runs body on the UI thread from a fresh trial with the given use count, answering dialogs;
    ''' then closes every window it left. Throws what body threw.
    ''' </summary>
    Public Sub Run(body As Action, Optional uses As Integer = 0)
        Dim failure As Exception = Nothing
        Dim finished As New ManualResetEventSlim()
        work.Add(Sub()
                     Using timer As New System.Windows.Forms.Timer With {.Interval = 30}
                         AddHandler timer.Tick, AddressOf Tick
                         timer.Start()
                         Try
                             FreshTrial(uses)
                             body()
                         Catch ex As Exception
                             failure = ex
                         End Try
                     End Using
                     For Each f In Application.OpenForms.Cast(Of Form).ToList()
                         f.Dispose()
                     Next
                     finished.Set()
                 End Sub)
        If Not finished.Wait(30000) Then Throw New TimeoutException("the test did not end; dialogs: " & String.Join(" | ", Said))
        If failure IsNot Nothing Then Throw New Exception("the test failed; dialogs: " & String.Join(" | ", Said), failure)
        Assert.Empty(answers)
    End Sub

    ''' <summary>The settings as after a new install, with the given use count.</summary>
    Private Shared Sub FreshTrial(uses As Integer)
        Dim s = Global.MSEP.My.MySettings.Default
        s.Lice = uses
        s.Pro = 0
        s.key = ""
        s.Save()
    End Sub

    ''' <summary>The program's main window as the program opens it, past the trial dialog.</summary>
    Public Shared Function Start() As Global.MSEP.Form1
        Dim main = Global.MSEP.My.MyProject.Forms.Form1
        main.Show()
        Return main
    End Function

    ''' <summary>The folder the dropped files are named in; none of them need exist.</summary>
    Public Shared ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "曲")

    ''' <summary>Drops files on the main window's list, as a file manager does.</summary>
    Public Shared Sub Drop(main As Global.MSEP.Form1, ParamArray paths As String())
        Dim data As New DataObject(DataFormats.FileDrop, paths)
        DirectCast(main.ListBox1, IDropTarget).OnDragDrop(New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
    End Sub

    ''' <summary>Lets the windows' timers run for the given time.</summary>
    Public Shared Sub Wait(milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do While DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal AndAlso f.Visible AndAlso Not answered.Contains(f) Then
                answered.Add(f)
                Said.Add(MessageOf(f))
                If answers.Count = 0 Then
                    Said.Add("(unexpected)")
                    f.DialogResult = DialogResult.Cancel
                Else
                    ' Run from a timer of its own, so that this one ticks again for a dialog the
                    ' answer opens.
                    Dim [step] = answers.Dequeue()
                    Dim once As New System.Windows.Forms.Timer With {.Interval = 1}
                    AddHandler once.Tick, Sub()
                                              once.Dispose()
                                              [step](f)
                                          End Sub
                    once.Start()
                End If
                Return
            End If
        Next
    End Sub

    ''' <summary>A message box's text, or any other dialog's title.</summary>
    Private Shared Function MessageOf(f As Form) As String
        Dim message = f.GetType().GetProperty("UIAMessage", BindingFlags.Instance Or BindingFlags.NonPublic)
        Return If(message Is Nothing, f.Text, CStr(message.GetValue(f)))
    End Function
End Class
