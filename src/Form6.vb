''' <summary>
''' Shows the key stored in settings in a text box on load. Its button sets the Pro and Lice
''' settings to 0, saves them and reports that authentication was removed.
''' </summary>
Friend Class Form6

    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Dim keys As String
        keys = My.Settings.key
        TextBox1.Text = keys

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim p As Integer = 0
        Dim q As Integer = 0

        My.Settings.Pro = p
        My.Settings.Lice = q
        My.Settings.Save()
        MsgBox("認証が解除されました。")

    End Sub
End Class
