''' <summary>
''' Declares the class, which adds no code or state of its own.
''' </summary>
Public Class What_is_juni1
End Class
