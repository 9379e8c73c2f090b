''' <summary>
''' Declares an empty form class with no members or behaviour defined here.
''' </summary>
Friend Class Form5

End Class
