''' <summary>
''' Shows how many of ten trial uses remain and checks a typed license key. A matching key sets Pro
''' and saves it with the key to My.Settings. A special code resets the saved trial count, and any
''' other entry clears Pro.
''' </summary>
Public Class Form3
    Public Pro As Integer
    Private fl As Integer

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This keeps the remaining count from going below zero: a License of 7 shows 3, and a
        ' License of 12 shows 0.
        If Form1.License >= 10 Then
            Label2.Text = 0
        Else : Dim i As Integer = 10 - Form1.License
            Label2.Text = i
        End If

    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim textval As String
        textval = TextBox1.Text

        Pro = 0
        'ライセンスキーを認証する。
        Select Case textval
            ' The typed text is compared numerically against these Integer keys.
            Case 95162190, 55834766, 54065319, 50303862, 19549112, 34596975, 53448037,
                78662158, 79175056, 23104802, 37498401, 91454963, 62855426, 66289610,
                75291624, 96048937, 78188977, 78111500, 28945370, 47151459, 79170403,
                77331525, 67401372, 38631432, 93940754, 66999300, 30549250, 43006437,
                57849654, 98092827, 30463537, 71388390, 93295048, 69980564, 20046664,
                14959114, 24710012, 76189460, 74649532, 28826920, 88596218, 29960103,
                16382429, 18191688, 11442907, 78644465, 47567875, 68063678, 28150010,
                33772603
                Pro = 1
                My.Settings.Pro = Pro
                My.Settings.key = textval
                My.Settings.Save()

                MsgBox("認証に成功しました。どうぞご活用ください。")
                Me.Close()

            Case 128128     '試用回数のみ初期化
                ' This resets only the trial count, leaving Pro and the saved key unchanged, and
                ' the form stays open.
                Form1.License = 0
                My.Settings.Lice = Form1.License
                My.Settings.Save()
                MsgBox("試用回数がリセットされました。")

            Case Else
                ' A wrong entry also revokes an earlier activation, because Pro is saved as 0.
                Pro = 0
                My.Settings.Pro = Pro
                My.Settings.Save()
                MsgBox("ライセンスキーが違います。")
        End Select
    End Sub

End Class
