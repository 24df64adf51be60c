''' <summary>
''' Declares the class and adds no members, state or handlers to it.
''' </summary>
Public Class What_is_senkei
End Class
