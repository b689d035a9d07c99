<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Pic0 = New PictureBox()
        Pic1 = New PictureBox()
        Pic2 = New PictureBox()
        Pic3 = New PictureBox()
        Pic4 = New PictureBox()
        Pic5 = New PictureBox()
        Pic6 = New PictureBox()
        Pic7 = New PictureBox()
        Pic8 = New PictureBox()
        Pic9 = New PictureBox()
        Pic10 = New PictureBox()
        Pic11 = New PictureBox()
        Pic12 = New PictureBox()
        Pic13 = New PictureBox()
        Pic14 = New PictureBox()
        Pic15 = New PictureBox()
        CmdVorschau = New Button()
        CmdEnde = New Button()
        CmdNeu = New Button()
        CmdHilfe = New Button()
        LblInfo = New Label()
        Timer1 = New Timer(components)
        Timer2 = New Timer(components)
        Label1 = New Label()
        LblVersuche = New Label()
        Timer3 = New Timer(components)
        Pic16 = New PictureBox()
        Pic17 = New PictureBox()
        Pic18 = New PictureBox()
        Pic19 = New PictureBox()
        Pic20 = New PictureBox()
        Pic21 = New PictureBox()
        Pic22 = New PictureBox()
        Pic23 = New PictureBox()
        MnuSpiel = New MenuStrip()
        SpielToolStripMenuItem = New ToolStripMenuItem()
        MnuVorschau = New ToolStripMenuItem()
        ToolStripSeparator1 = New ToolStripSeparator()
        MnuSpielNeu = New ToolStripMenuItem()
        MnuSpielEnde = New ToolStripMenuItem()
        MnuSound = New ToolStripMenuItem()
        MnuSoundAn = New ToolStripMenuItem()
        MnuSoundAus = New ToolStripMenuItem()
        MnuInformation = New ToolStripMenuItem()
        MnuSpielAnleitung = New ToolStripMenuItem()
        MnuAllgemeines = New ToolStripMenuItem()
        CType(Pic0, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic2, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic3, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic4, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic5, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic6, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic7, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic8, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic9, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic10, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic11, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic12, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic13, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic14, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic15, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic16, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic17, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic18, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic19, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic20, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic21, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic22, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic23, ComponentModel.ISupportInitialize).BeginInit()
        MnuSpiel.SuspendLayout()
        SuspendLayout()
        ' 
        ' Pic0
        ' 
        Pic0.Image = My.Resources.Resources.uni
        Pic0.Location = New Point(35, 36)
        Pic0.Name = "Pic0"
        Pic0.Size = New Size(130, 90)
        Pic0.SizeMode = PictureBoxSizeMode.StretchImage
        Pic0.TabIndex = 1
        Pic0.TabStop = False
        ' 
        ' Pic1
        ' 
        Pic1.Image = My.Resources.Resources.uni
        Pic1.Location = New Point(171, 36)
        Pic1.Name = "Pic1"
        Pic1.Size = New Size(130, 90)
        Pic1.SizeMode = PictureBoxSizeMode.StretchImage
        Pic1.TabIndex = 2
        Pic1.TabStop = False
        ' 
        ' Pic2
        ' 
        Pic2.Image = My.Resources.Resources.uni
        Pic2.Location = New Point(307, 36)
        Pic2.Name = "Pic2"
        Pic2.Size = New Size(130, 90)
        Pic2.SizeMode = PictureBoxSizeMode.StretchImage
        Pic2.TabIndex = 3
        Pic2.TabStop = False
        ' 
        ' Pic3
        ' 
        Pic3.Image = My.Resources.Resources.uni
        Pic3.Location = New Point(443, 36)
        Pic3.Name = "Pic3"
        Pic3.Size = New Size(130, 90)
        Pic3.SizeMode = PictureBoxSizeMode.StretchImage
        Pic3.TabIndex = 4
        Pic3.TabStop = False
        ' 
        ' Pic4
        ' 
        Pic4.Image = My.Resources.Resources.uni
        Pic4.Location = New Point(35, 132)
        Pic4.Name = "Pic4"
        Pic4.Size = New Size(130, 90)
        Pic4.SizeMode = PictureBoxSizeMode.StretchImage
        Pic4.TabIndex = 5
        Pic4.TabStop = False
        ' 
        ' Pic5
        ' 
        Pic5.Image = My.Resources.Resources.uni
        Pic5.Location = New Point(171, 132)
        Pic5.Name = "Pic5"
        Pic5.Size = New Size(130, 90)
        Pic5.SizeMode = PictureBoxSizeMode.StretchImage
        Pic5.TabIndex = 6
        Pic5.TabStop = False
        ' 
        ' Pic6
        ' 
        Pic6.Image = My.Resources.Resources.uni
        Pic6.Location = New Point(307, 132)
        Pic6.Name = "Pic6"
        Pic6.Size = New Size(130, 90)
        Pic6.SizeMode = PictureBoxSizeMode.StretchImage
        Pic6.TabIndex = 7
        Pic6.TabStop = False
        ' 
        ' Pic7
        ' 
        Pic7.Image = My.Resources.Resources.uni
        Pic7.Location = New Point(443, 132)
        Pic7.Name = "Pic7"
        Pic7.Size = New Size(130, 90)
        Pic7.SizeMode = PictureBoxSizeMode.StretchImage
        Pic7.TabIndex = 8
        Pic7.TabStop = False
        ' 
        ' Pic8
        ' 
        Pic8.Image = My.Resources.Resources.uni
        Pic8.Location = New Point(35, 228)
        Pic8.Name = "Pic8"
        Pic8.Size = New Size(130, 90)
        Pic8.SizeMode = PictureBoxSizeMode.StretchImage
        Pic8.TabIndex = 9
        Pic8.TabStop = False
        ' 
        ' Pic9
        ' 
        Pic9.Image = My.Resources.Resources.uni
        Pic9.Location = New Point(171, 228)
        Pic9.Name = "Pic9"
        Pic9.Size = New Size(130, 90)
        Pic9.SizeMode = PictureBoxSizeMode.StretchImage
        Pic9.TabIndex = 10
        Pic9.TabStop = False
        ' 
        ' Pic10
        ' 
        Pic10.Image = My.Resources.Resources.uni
        Pic10.Location = New Point(307, 228)
        Pic10.Name = "Pic10"
        Pic10.Size = New Size(130, 90)
        Pic10.SizeMode = PictureBoxSizeMode.StretchImage
        Pic10.TabIndex = 11
        Pic10.TabStop = False
        ' 
        ' Pic11
        ' 
        Pic11.Image = My.Resources.Resources.uni
        Pic11.Location = New Point(443, 228)
        Pic11.Name = "Pic11"
        Pic11.Size = New Size(130, 90)
        Pic11.SizeMode = PictureBoxSizeMode.StretchImage
        Pic11.TabIndex = 12
        Pic11.TabStop = False
        ' 
        ' Pic12
        ' 
        Pic12.Image = My.Resources.Resources.uni
        Pic12.Location = New Point(35, 324)
        Pic12.Name = "Pic12"
        Pic12.Size = New Size(130, 90)
        Pic12.SizeMode = PictureBoxSizeMode.StretchImage
        Pic12.TabIndex = 13
        Pic12.TabStop = False
        ' 
        ' Pic13
        ' 
        Pic13.Image = My.Resources.Resources.uni
        Pic13.Location = New Point(171, 324)
        Pic13.Name = "Pic13"
        Pic13.Size = New Size(130, 90)
        Pic13.SizeMode = PictureBoxSizeMode.StretchImage
        Pic13.TabIndex = 14
        Pic13.TabStop = False
        ' 
        ' Pic14
        ' 
        Pic14.Image = My.Resources.Resources.uni
        Pic14.Location = New Point(307, 324)
        Pic14.Name = "Pic14"
        Pic14.Size = New Size(130, 90)
        Pic14.SizeMode = PictureBoxSizeMode.StretchImage
        Pic14.TabIndex = 15
        Pic14.TabStop = False
        ' 
        ' Pic15
        ' 
        Pic15.Image = My.Resources.Resources.uni
        Pic15.Location = New Point(443, 324)
        Pic15.Name = "Pic15"
        Pic15.Size = New Size(130, 90)
        Pic15.SizeMode = PictureBoxSizeMode.StretchImage
        Pic15.TabIndex = 16
        Pic15.TabStop = False
        ' 
        ' CmdVorschau
        ' 
        CmdVorschau.Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        CmdVorschau.Location = New Point(50, 482)
        CmdVorschau.Name = "CmdVorschau"
        CmdVorschau.Size = New Size(130, 53)
        CmdVorschau.TabIndex = 1
        CmdVorschau.Text = "CmdVorschau"
        CmdVorschau.UseVisualStyleBackColor = True
        ' 
        ' CmdEnde
        ' 
        CmdEnde.Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        CmdEnde.Location = New Point(703, 482)
        CmdEnde.Name = "CmdEnde"
        CmdEnde.Size = New Size(130, 53)
        CmdEnde.TabIndex = 4
        CmdEnde.Text = "CmdEnde"
        CmdEnde.UseVisualStyleBackColor = True
        ' 
        ' CmdNeu
        ' 
        CmdNeu.Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        CmdNeu.Location = New Point(292, 482)
        CmdNeu.Name = "CmdNeu"
        CmdNeu.Size = New Size(130, 53)
        CmdNeu.TabIndex = 2
        CmdNeu.Text = "CmdNeu"
        CmdNeu.UseVisualStyleBackColor = True
        ' 
        ' CmdHilfe
        ' 
        CmdHilfe.Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        CmdHilfe.Location = New Point(562, 482)
        CmdHilfe.Name = "CmdHilfe"
        CmdHilfe.Size = New Size(130, 53)
        CmdHilfe.TabIndex = 3
        CmdHilfe.Text = "CmdHilfe"
        CmdHilfe.UseVisualStyleBackColor = True
        ' 
        ' LblInfo
        ' 
        LblInfo.AutoSize = True
        LblInfo.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblInfo.ForeColor = Color.Green
        LblInfo.Location = New Point(35, 428)
        LblInfo.Name = "LblInfo"
        LblInfo.Size = New Size(62, 19)
        LblInfo.TabIndex = 17
        LblInfo.Text = "LblInfo"
        ' 
        ' Timer1
        ' 
        ' 
        ' Timer2
        ' 
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label1.ForeColor = Color.Black
        Label1.Location = New Point(562, 438)
        Label1.Name = "Label1"
        Label1.Size = New Size(87, 19)
        Label1.TabIndex = 18
        Label1.Text = "Versuche:"
        ' 
        ' LblVersuche
        ' 
        LblVersuche.AutoSize = True
        LblVersuche.Font = New Font("Arial", 20.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        LblVersuche.ForeColor = Color.IndianRed
        LblVersuche.Location = New Point(655, 428)
        LblVersuche.Name = "LblVersuche"
        LblVersuche.Size = New Size(178, 32)
        LblVersuche.TabIndex = 19
        LblVersuche.Text = "LblVersuche"
        ' 
        ' Timer3
        ' 
        ' 
        ' Pic16
        ' 
        Pic16.Image = My.Resources.Resources.uni
        Pic16.Location = New Point(579, 36)
        Pic16.Name = "Pic16"
        Pic16.Size = New Size(130, 90)
        Pic16.SizeMode = PictureBoxSizeMode.StretchImage
        Pic16.TabIndex = 21
        Pic16.TabStop = False
        ' 
        ' Pic17
        ' 
        Pic17.Image = My.Resources.Resources.uni
        Pic17.Location = New Point(579, 132)
        Pic17.Name = "Pic17"
        Pic17.Size = New Size(130, 90)
        Pic17.SizeMode = PictureBoxSizeMode.StretchImage
        Pic17.TabIndex = 22
        Pic17.TabStop = False
        ' 
        ' Pic18
        ' 
        Pic18.Image = My.Resources.Resources.uni
        Pic18.Location = New Point(579, 228)
        Pic18.Name = "Pic18"
        Pic18.Size = New Size(130, 90)
        Pic18.SizeMode = PictureBoxSizeMode.StretchImage
        Pic18.TabIndex = 23
        Pic18.TabStop = False
        ' 
        ' Pic19
        ' 
        Pic19.Image = My.Resources.Resources.uni
        Pic19.Location = New Point(579, 324)
        Pic19.Name = "Pic19"
        Pic19.Size = New Size(130, 90)
        Pic19.SizeMode = PictureBoxSizeMode.StretchImage
        Pic19.TabIndex = 24
        Pic19.TabStop = False
        ' 
        ' Pic20
        ' 
        Pic20.Image = My.Resources.Resources.uni
        Pic20.Location = New Point(715, 36)
        Pic20.Name = "Pic20"
        Pic20.Size = New Size(130, 90)
        Pic20.SizeMode = PictureBoxSizeMode.StretchImage
        Pic20.TabIndex = 25
        Pic20.TabStop = False
        ' 
        ' Pic21
        ' 
        Pic21.Image = My.Resources.Resources.uni
        Pic21.Location = New Point(715, 132)
        Pic21.Name = "Pic21"
        Pic21.Size = New Size(130, 90)
        Pic21.SizeMode = PictureBoxSizeMode.StretchImage
        Pic21.TabIndex = 26
        Pic21.TabStop = False
        ' 
        ' Pic22
        ' 
        Pic22.Image = My.Resources.Resources.uni
        Pic22.Location = New Point(715, 228)
        Pic22.Name = "Pic22"
        Pic22.Size = New Size(130, 90)
        Pic22.SizeMode = PictureBoxSizeMode.StretchImage
        Pic22.TabIndex = 27
        Pic22.TabStop = False
        ' 
        ' Pic23
        ' 
        Pic23.Image = My.Resources.Resources.uni
        Pic23.Location = New Point(715, 324)
        Pic23.Name = "Pic23"
        Pic23.Size = New Size(130, 90)
        Pic23.SizeMode = PictureBoxSizeMode.StretchImage
        Pic23.TabIndex = 28
        Pic23.TabStop = False
        ' 
        ' MnuSpiel
        ' 
        MnuSpiel.Font = New Font("Arial", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        MnuSpiel.Items.AddRange(New ToolStripItem() {SpielToolStripMenuItem, MnuSound, MnuInformation})
        MnuSpiel.Location = New Point(0, 0)
        MnuSpiel.Name = "MnuSpiel"
        MnuSpiel.Size = New Size(891, 25)
        MnuSpiel.TabIndex = 29
        MnuSpiel.Text = "&Spiel"
        ' 
        ' SpielToolStripMenuItem
        ' 
        SpielToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {MnuVorschau, ToolStripSeparator1, MnuSpielNeu, MnuSpielEnde})
        SpielToolStripMenuItem.Name = "SpielToolStripMenuItem"
        SpielToolStripMenuItem.Size = New Size(52, 21)
        SpielToolStripMenuItem.Text = "&Spiel"
        ' 
        ' MnuVorschau
        ' 
        MnuVorschau.Name = "MnuVorschau"
        MnuVorschau.Size = New Size(168, 22)
        MnuVorschau.Text = "&Vorschau"
        ' 
        ' ToolStripSeparator1
        ' 
        ToolStripSeparator1.Name = "ToolStripSeparator1"
        ToolStripSeparator1.Size = New Size(165, 6)
        ' 
        ' MnuSpielNeu
        ' 
        MnuSpielNeu.Name = "MnuSpielNeu"
        MnuSpielNeu.Size = New Size(168, 22)
        MnuSpielNeu.Text = "&Neues Spiel"
        ' 
        ' MnuSpielEnde
        ' 
        MnuSpielEnde.Name = "MnuSpielEnde"
        MnuSpielEnde.Size = New Size(168, 22)
        MnuSpielEnde.Text = "Spiel b&eenden"
        ' 
        ' MnuSound
        ' 
        MnuSound.DropDownItems.AddRange(New ToolStripItem() {MnuSoundAn, MnuSoundAus})
        MnuSound.Name = "MnuSound"
        MnuSound.Size = New Size(62, 21)
        MnuSound.Text = "S&ound"
        ' 
        ' MnuSoundAn
        ' 
        MnuSoundAn.Checked = True
        MnuSoundAn.CheckState = CheckState.Checked
        MnuSoundAn.Name = "MnuSoundAn"
        MnuSoundAn.Size = New Size(146, 22)
        MnuSoundAn.Text = "Sound &an"
        ' 
        ' MnuSoundAus
        ' 
        MnuSoundAus.Name = "MnuSoundAus"
        MnuSoundAus.Size = New Size(146, 22)
        MnuSoundAus.Text = "Sound a&us"
        ' 
        ' MnuInformation
        ' 
        MnuInformation.DropDownItems.AddRange(New ToolStripItem() {MnuSpielAnleitung, MnuAllgemeines})
        MnuInformation.Name = "MnuInformation"
        MnuInformation.Size = New Size(97, 21)
        MnuInformation.Text = "Inforrmation"
        ' 
        ' MnuSpielAnleitung
        ' 
        MnuSpielAnleitung.Name = "MnuSpielAnleitung"
        MnuSpielAnleitung.Size = New Size(180, 22)
        MnuSpielAnleitung.Text = "S&pielanleitung"
        ' 
        ' MnuAllgemeines
        ' 
        MnuAllgemeines.Name = "MnuAllgemeines"
        MnuAllgemeines.Size = New Size(180, 22)
        MnuAllgemeines.Text = "&Allgemeines"
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(891, 547)
        Controls.Add(Pic23)
        Controls.Add(Pic22)
        Controls.Add(Pic21)
        Controls.Add(Pic20)
        Controls.Add(Pic19)
        Controls.Add(Pic18)
        Controls.Add(Pic17)
        Controls.Add(Pic16)
        Controls.Add(LblVersuche)
        Controls.Add(Label1)
        Controls.Add(LblInfo)
        Controls.Add(CmdHilfe)
        Controls.Add(CmdNeu)
        Controls.Add(CmdEnde)
        Controls.Add(CmdVorschau)
        Controls.Add(Pic15)
        Controls.Add(Pic14)
        Controls.Add(Pic13)
        Controls.Add(Pic12)
        Controls.Add(Pic11)
        Controls.Add(Pic10)
        Controls.Add(Pic9)
        Controls.Add(Pic8)
        Controls.Add(Pic7)
        Controls.Add(Pic6)
        Controls.Add(Pic5)
        Controls.Add(Pic4)
        Controls.Add(Pic3)
        Controls.Add(Pic2)
        Controls.Add(Pic1)
        Controls.Add(Pic0)
        Controls.Add(MnuSpiel)
        KeyPreview = True
        MainMenuStrip = MnuSpiel
        MaximizeBox = False
        MinimizeBox = False
        Name = "Form1"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Flaggenspiel"
        CType(Pic0, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic1, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic2, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic3, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic4, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic5, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic6, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic7, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic8, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic9, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic10, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic11, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic12, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic13, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic14, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic15, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic16, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic17, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic18, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic19, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic20, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic21, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic22, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic23, ComponentModel.ISupportInitialize).EndInit()
        MnuSpiel.ResumeLayout(False)
        MnuSpiel.PerformLayout()
        ResumeLayout(False)
        PerformLayout()
    End Sub
    Friend WithEvents Pic0 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic6 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic7 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic8 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic9 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic10 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic11 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic12 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic13 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic14 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic15 As System.Windows.Forms.PictureBox
    Friend WithEvents CmdVorschau As System.Windows.Forms.Button
    Friend WithEvents CmdEnde As System.Windows.Forms.Button
    Friend WithEvents CmdNeu As System.Windows.Forms.Button
    Friend WithEvents CmdHilfe As System.Windows.Forms.Button
    Friend WithEvents LblInfo As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblVersuche As System.Windows.Forms.Label
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Pic16 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic17 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic18 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic19 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic20 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic21 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic22 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic23 As System.Windows.Forms.PictureBox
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
