''' <summary>
''' Declares this class; it holds no members, fields or handlers of its own.
''' </summary>
Public Class What_is_insertion_sort
End Class
