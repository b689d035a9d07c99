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
        Me.CmdEnde = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CmdCE = New System.Windows.Forms.Button()
        Me.CmdZ9 = New System.Windows.Forms.Button()
        Me.CmdZ8 = New System.Windows.Forms.Button()
        Me.CmdZ7 = New System.Windows.Forms.Button()
        Me.CmdZ6 = New System.Windows.Forms.Button()
        Me.CmdZ5 = New System.Windows.Forms.Button()
        Me.CmdZ4 = New System.Windows.Forms.Button()
        Me.CmdZ3 = New System.Windows.Forms.Button()
        Me.CmdZ2 = New System.Windows.Forms.Button()
        Me.CmdZ1 = New System.Windows.Forms.Button()
        Me.CmdZ0 = New System.Windows.Forms.Button()
        Me.CmdNeu = New System.Windows.Forms.Button()
        Me.LblInfo = New System.Windows.Forms.Label()
        Me.TxtEingabe = New System.Windows.Forms.TextBox()
        Me.CmdRichtig = New System.Windows.Forms.Button()
        Me.LblZufall = New System.Windows.Forms.Label()
        Me.LblA = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CmdEnde
        '
        Me.CmdEnde.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.CmdEnde.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CmdEnde.Location = New System.Drawing.Point(175, 471)
        Me.CmdEnde.Name = "CmdEnde"
        Me.CmdEnde.Size = New System.Drawing.Size(125, 55)
        Me.CmdEnde.TabIndex = 16
        Me.CmdEnde.Text = "B&eenden"
        Me.CmdEnde.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CmdCE)
        Me.GroupBox1.Controls.Add(Me.CmdZ9)
        Me.GroupBox1.Controls.Add(Me.CmdZ8)
        Me.GroupBox1.Controls.Add(Me.CmdZ7)
        Me.GroupBox1.Controls.Add(Me.CmdZ6)
        Me.GroupBox1.Controls.Add(Me.CmdZ5)
        Me.GroupBox1.Controls.Add(Me.CmdZ4)
        Me.GroupBox1.Controls.Add(Me.CmdZ3)
        Me.GroupBox1.Controls.Add(Me.CmdZ2)
        Me.GroupBox1.Controls.Add(Me.CmdZ1)
        Me.GroupBox1.Controls.Add(Me.CmdZ0)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.GroupBox1.Location = New System.Drawing.Point(59, 79)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 270)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "      Eingabehilfe"
        '
        'CmdCE
        '
        Me.CmdCE.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.CmdCE.ForeColor = System.Drawing.Color.Red
        Me.CmdCE.Location = New System.Drawing.Point(135, 204)
        Me.CmdCE.Name = "CmdCE"
        Me.CmdCE.Size = New System.Drawing.Size(50, 50)
        Me.CmdCE.TabIndex = 10
        Me.CmdCE.Text = "CE"
        Me.CmdCE.UseVisualStyleBackColor = True
        '
        'CmdZ9
        '
        Me.CmdZ9.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.CmdZ9.Location = New System.Drawing.Point(135, 40)
        Me.CmdZ9.Name = "CmdZ9"
        Me.CmdZ9.Size = New System.Drawing.Size(50, 48)
        Me.CmdZ9.TabIndex = 9
        Me.CmdZ9.Text = "9"
        Me.CmdZ9.UseVisualStyleBackColor = True
        '
        'CmdZ8
        '
        Me.CmdZ8.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.CmdZ8.Location = New System.Drawing.Point(79, 38)
        Me.CmdZ8.Name = "CmdZ8"
        Me.CmdZ8.Size = New System.Drawing.Size(50, 50)
        Me.CmdZ8.TabIndex = 8
        Me.CmdZ8.Text = "8"
        Me.CmdZ8.UseVisualStyleBackColor = True
        '
        'CmdZ7
        '
        Me.CmdZ7.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.CmdZ7.Location = New System.Drawing.Point(23, 38)
        Me.CmdZ7.Name = "CmdZ7"
        Me.CmdZ7.Size = New System.Drawing.Size(50, 50)
        Me.CmdZ7.TabIndex = 7
        Me.CmdZ7.Text = "7"
        Me.CmdZ7.UseVisualStyleBackColor = True
        '
        'CmdZ6
        '
        Me.CmdZ6.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.CmdZ6.Location = New System.Drawing.Point(135, 94)
        Me.CmdZ6.Name = "CmdZ6"
        Me.CmdZ6.Size = New System.Drawing.Size(50, 48)
        Me.CmdZ6.TabIndex = 6
        Me.CmdZ6.Text = "6"
        Me.CmdZ6.UseVisualStyleBackColor = True
        '
        'CmdZ5
        '
        Me.CmdZ5.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.CmdZ5.Location = New System.Drawing.Point(79, 94)
        Me.CmdZ5.Name = "CmdZ5"
        Me.CmdZ5.Size = New System.Drawing.Size(50, 48)
        Me.CmdZ5.TabIndex = 5
        Me.CmdZ5.Text = "5"
        Me.CmdZ5.UseVisualStyleBackColor = True
        '
        'CmdZ4
        '
        Me.CmdZ4.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.CmdZ4.Location = New System.Drawing.Point(23, 94)
        Me.CmdZ4.Name = "CmdZ4"
        Me.CmdZ4.Size = New System.Drawing.Size(50, 48)
        Me.CmdZ4.TabIndex = 4
        Me.CmdZ4.Text = "4"
        Me.CmdZ4.UseVisualStyleBackColor = True
        '
        'CmdZ3
        '
        Me.CmdZ3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.CmdZ3.Location = New System.Drawing.Point(135, 148)
        Me.CmdZ3.Name = "CmdZ3"
        Me.CmdZ3.Size = New System.Drawing.Size(50, 48)
        Me.CmdZ3.TabIndex = 3
        Me.CmdZ3.Text = "3"
        Me.CmdZ3.UseVisualStyleBackColor = True
        '
        'CmdZ2
        '
        Me.CmdZ2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.CmdZ2.Location = New System.Drawing.Point(79, 148)
        Me.CmdZ2.Name = "CmdZ2"
        Me.CmdZ2.Size = New System.Drawing.Size(50, 48)
        Me.CmdZ2.TabIndex = 2
        Me.CmdZ2.Text = "2"
        Me.CmdZ2.UseVisualStyleBackColor = True
        '
        'CmdZ1
        '
        Me.CmdZ1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.CmdZ1.Location = New System.Drawing.Point(23, 148)
        Me.CmdZ1.Name = "CmdZ1"
        Me.CmdZ1.Size = New System.Drawing.Size(50, 48)
        Me.CmdZ1.TabIndex = 1
        Me.CmdZ1.Text = "1"
        Me.CmdZ1.UseVisualStyleBackColor = True
        '
        'CmdZ0
        '
        Me.CmdZ0.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.CmdZ0.Location = New System.Drawing.Point(23, 206)
        Me.CmdZ0.Name = "CmdZ0"
        Me.CmdZ0.Size = New System.Drawing.Size(50, 48)
        Me.CmdZ0.TabIndex = 0
        Me.CmdZ0.Text = "0"
        Me.CmdZ0.UseVisualStyleBackColor = True
        '
        'CmdNeu
        '
        Me.CmdNeu.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.CmdNeu.ForeColor = System.Drawing.Color.Blue
        Me.CmdNeu.Location = New System.Drawing.Point(23, 471)
        Me.CmdNeu.Name = "CmdNeu"
        Me.CmdNeu.Size = New System.Drawing.Size(146, 55)
        Me.CmdNeu.TabIndex = 14
        Me.CmdNeu.Text = "&Neues Spiel"
        Me.CmdNeu.UseVisualStyleBackColor = True
        '
        'LblInfo
        '
        Me.LblInfo.AutoSize = True
        Me.LblInfo.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.LblInfo.Location = New System.Drawing.Point(12, 352)
        Me.LblInfo.Name = "LblInfo"
        Me.LblInfo.Size = New System.Drawing.Size(254, 17)
        Me.LblInfo.TabIndex = 3
        Me.LblInfo.Text = "Gib eine Zahl zwischen 1 und 999 ein!"
        '
        'TxtEingabe
        '
        Me.TxtEingabe.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TxtEingabe.Enabled = False
        Me.TxtEingabe.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.TxtEingabe.Location = New System.Drawing.Point(114, 10)
        Me.TxtEingabe.Name = "TxtEingabe"
        Me.TxtEingabe.Size = New System.Drawing.Size(95, 63)
        Me.TxtEingabe.TabIndex = 17
        Me.TxtEingabe.Text = "0"
        Me.TxtEingabe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CmdRichtig
        '
        Me.CmdRichtig.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.CmdRichtig.ForeColor = System.Drawing.Color.Blue
        Me.CmdRichtig.Location = New System.Drawing.Point(76, 410)
        Me.CmdRichtig.Name = "CmdRichtig"
        Me.CmdRichtig.Size = New System.Drawing.Size(185, 55)
        Me.CmdRichtig.TabIndex = 18
        Me.CmdRichtig.Text = "&Richtige Zahl?"
        Me.CmdRichtig.UseVisualStyleBackColor = True
        '
        'LblZufall
        '
        Me.LblZufall.AutoSize = True
        Me.LblZufall.Location = New System.Drawing.Point(220, 23)
        Me.LblZufall.Name = "LblZufall"
        Me.LblZufall.Size = New System.Drawing.Size(53, 15)
        Me.LblZufall.TabIndex = 19
        Me.LblZufall.Text = "LblZufall"
        '
        'LblA
        '
        Me.LblA.AutoSize = True
        Me.LblA.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.LblA.Location = New System.Drawing.Point(281, 65)
        Me.LblA.Name = "LblA"
        Me.LblA.Size = New System.Drawing.Size(53, 56)
        Me.LblA.TabIndex = 20
        Me.LblA.Text = "?"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(335, 536)
        Me.Controls.Add(Me.LblA)
        Me.Controls.Add(Me.LblZufall)
        Me.Controls.Add(Me.CmdRichtig)
        Me.Controls.Add(Me.TxtEingabe)
        Me.Controls.Add(Me.LblInfo)
        Me.Controls.Add(Me.CmdNeu)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CmdEnde)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zahlen raten"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CmdEnde As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents CmdZ0 As Button
    Friend WithEvents CmdZ1 As Button
    Friend WithEvents CmdZ2 As Button
    Friend WithEvents CmdZ4 As Button
    Friend WithEvents CmdZ3 As Button
    Friend WithEvents CmdZ9 As Button
    Friend WithEvents CmdZ8 As Button
    Friend WithEvents CmdZ7 As Button
    Friend WithEvents CmdZ6 As Button
    Friend WithEvents CmdZ5 As Button
    Friend WithEvents CmdCE As Button
    Friend WithEvents CmdNeu As Button
    Friend WithEvents LblInfo As Label
    Friend WithEvents TxtEingabe As TextBox
    Friend WithEvents CmdRichtig As Button
    Friend WithEvents LblZufall As Label
    Friend WithEvents LblA As Label
End Class
