<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFlaggen
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PicFlagge0 As PictureBox
    Friend WithEvents PicFlagge1 As PictureBox
    Friend WithEvents PicFlagge2 As PictureBox
    Friend WithEvents PicFlagge3 As PictureBox
    Friend WithEvents PicFlagge4 As PictureBox
    Friend WithEvents PicFlagge5 As PictureBox
    Friend WithEvents PicFlagge6 As PictureBox
    Friend WithEvents PicFlagge7 As PictureBox
    Friend WithEvents PicFlagge8 As PictureBox
    Friend WithEvents PicFlagge9 As PictureBox
    Friend WithEvents PicFlagge10 As PictureBox
    Friend WithEvents PicFlagge11 As PictureBox
    Friend WithEvents PicFlagge12 As PictureBox
End Class
