<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Try
                If disposing AndAlso components IsNot Nothing Then
                    components.Dispose()
                End If
            Finally
            MyBase.Dispose(disposing)
            End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Pic0 As PictureBox
    Friend WithEvents Pic1 As PictureBox
    Friend WithEvents Pic2 As PictureBox
    Friend WithEvents Pic3 As PictureBox
    Friend WithEvents Pic4 As PictureBox
    Friend WithEvents Pic5 As PictureBox
    Friend WithEvents Pic6 As PictureBox
    Friend WithEvents Pic7 As PictureBox
    Friend WithEvents Pic8 As PictureBox
    Friend WithEvents Pic9 As PictureBox
    Friend WithEvents Pic10 As PictureBox
    Friend WithEvents Pic11 As PictureBox
    Friend WithEvents Pic12 As PictureBox
    Friend WithEvents Pic13 As PictureBox
    Friend WithEvents Pic14 As PictureBox
    Friend WithEvents Pic15 As PictureBox
    Friend WithEvents CmdVorschau As Button
    Friend WithEvents CmdEnde As Button
    Friend WithEvents CmdNeu As Button
    Friend WithEvents CmdHilfe As Button
    Friend WithEvents LblInfo As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Timer2 As Timer
    Friend WithEvents Label1 As Label
    Friend WithEvents LblVersuche As Label
    Friend WithEvents Timer3 As Timer
    Friend WithEvents Pic16 As PictureBox
    Friend WithEvents Pic17 As PictureBox
    Friend WithEvents Pic18 As PictureBox
    Friend WithEvents Pic19 As PictureBox
    Friend WithEvents Pic20 As PictureBox
    Friend WithEvents Pic21 As PictureBox
    Friend WithEvents Pic22 As PictureBox
    Friend WithEvents Pic23 As PictureBox
    Friend WithEvents MnuSpiel As MenuStrip
    Friend WithEvents SpielToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MnuVorschau As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents MnuSpielNeu As ToolStripMenuItem
    Friend WithEvents MnuSpielEnde As ToolStripMenuItem
    Friend WithEvents MnuSound As ToolStripMenuItem
    Friend WithEvents MnuInformation As ToolStripMenuItem
    Friend WithEvents MnuSpielAnleitung As ToolStripMenuItem
    Friend WithEvents MnuAllgemeines As ToolStripMenuItem
    Friend WithEvents MnuSoundAn As ToolStripMenuItem
    Friend WithEvents MnuSoundAus As ToolStripMenuItem
End Class
