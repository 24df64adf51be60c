''' <summary>
''' Declares this class, which defines no code or behaviour of its own.
''' </summary>
Public Class What_is_selection_sort
End Class
