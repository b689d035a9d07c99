''' <summary>
''' Declares the class FrmFlaggen with an empty body, adding no members or behavior.
''' </summary>
Public Class FrmFlaggen

End Class
