''' <summary>
''' Declares the class FrmFlaggen with an empty body and no members.
''' </summary>
Public Class FrmFlaggen
End Class
