''' <summary>
''' Friend form class Form2, declaring no members of its own here.
''' </summary>
Friend Class Form2

End Class
