''' <summary>
''' Declares this class and defines no members or event handlers of its own.
''' </summary>
Public Class What_is_juni2
End Class
