''' <summary>
''' Declares the class and gives it no members or behaviour of its own.
''' </summary>
Public Class What_is_bubble_sort
End Class
