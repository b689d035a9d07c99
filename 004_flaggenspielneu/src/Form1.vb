''' <summary>
''' Declares Form1 with an empty body, adding no fields, methods or event handlers.
''' </summary>
Public Class Form1

End Class
