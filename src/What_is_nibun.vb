''' <summary>
''' Declares the class; it carries no fields, methods or handlers here.
''' </summary>
Public Class What_is_nibun
End Class
