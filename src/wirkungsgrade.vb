''' <summary>
''' Declares an empty class with no members; nothing in it runs.
''' </summary>
Public Class wirkungsgrade

End Class
