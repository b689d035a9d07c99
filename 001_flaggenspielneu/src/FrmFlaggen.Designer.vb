<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmFlaggen
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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


    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmFlaggen))
        Me.PicFlagge0 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge1 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge2 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge3 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge4 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge5 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge6 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge7 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge8 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge9 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge10 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge11 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge12 = New System.Windows.Forms.PictureBox()
        CType(Me.PicFlagge0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PicFlagge0
        '
        Me.PicFlagge0.Image = My.Resources.Resources.uni
        Me.PicFlagge0.Location = New System.Drawing.Point(44, 30)
        Me.PicFlagge0.Name = "PicFlagge0"
        Me.PicFlagge0.Size = New System.Drawing.Size(130, 90)
        Me.PicFlagge0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge0.TabIndex = 0
        Me.PicFlagge0.TabStop = False
        '
        'PicFlagge1
        '
        Me.PicFlagge1.Image = CType(resources.GetObject("PicFlagge1.Image"), System.Drawing.Image)
        Me.PicFlagge1.Location = New System.Drawing.Point(191, 30)
        Me.PicFlagge1.Name = "PicFlagge1"
        Me.PicFlagge1.Size = New System.Drawing.Size(130, 90)
        Me.PicFlagge1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge1.TabIndex = 1
        Me.PicFlagge1.TabStop = False
        '
        'PicFlagge2
        '
        Me.PicFlagge2.Image = CType(resources.GetObject("PicFlagge2.Image"), System.Drawing.Image)
        Me.PicFlagge2.Location = New System.Drawing.Point(348, 30)
        Me.PicFlagge2.Name = "PicFlagge2"
        Me.PicFlagge2.Size = New System.Drawing.Size(130, 90)
        Me.PicFlagge2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge2.TabIndex = 2
        Me.PicFlagge2.TabStop = False
        '
        'PicFlagge3
        '
        Me.PicFlagge3.Image = CType(resources.GetObject("PicFlagge3.Image"), System.Drawing.Image)
        Me.PicFlagge3.Location = New System.Drawing.Point(501, 30)
        Me.PicFlagge3.Name = "PicFlagge3"
        Me.PicFlagge3.Size = New System.Drawing.Size(130, 90)
        Me.PicFlagge3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge3.TabIndex = 3
        Me.PicFlagge3.TabStop = False
        '
        'PicFlagge4
        '
        Me.PicFlagge4.Image = CType(resources.GetObject("PicFlagge4.Image"), System.Drawing.Image)
        Me.PicFlagge4.Location = New System.Drawing.Point(44, 142)
        Me.PicFlagge4.Name = "PicFlagge4"
        Me.PicFlagge4.Size = New System.Drawing.Size(130, 90)
        Me.PicFlagge4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge4.TabIndex = 4
        Me.PicFlagge4.TabStop = False
        '
        'PicFlagge5
        '
        Me.PicFlagge5.Image = CType(resources.GetObject("PicFlagge5.Image"), System.Drawing.Image)
        Me.PicFlagge5.Location = New System.Drawing.Point(191, 142)
        Me.PicFlagge5.Name = "PicFlagge5"
        Me.PicFlagge5.Size = New System.Drawing.Size(130, 90)
        Me.PicFlagge5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge5.TabIndex = 5
        Me.PicFlagge5.TabStop = False
        '
        'PicFlagge6
        '
        Me.PicFlagge6.Image = CType(resources.GetObject("PicFlagge6.Image"), System.Drawing.Image)
        Me.PicFlagge6.Location = New System.Drawing.Point(348, 142)
        Me.PicFlagge6.Name = "PicFlagge6"
        Me.PicFlagge6.Size = New System.Drawing.Size(130, 90)
        Me.PicFlagge6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge6.TabIndex = 6
        Me.PicFlagge6.TabStop = False
        '
        'PicFlagge7
        '
        Me.PicFlagge7.Image = CType(resources.GetObject("PicFlagge7.Image"), System.Drawing.Image)
        Me.PicFlagge7.Location = New System.Drawing.Point(501, 142)
        Me.PicFlagge7.Name = "PicFlagge7"
        Me.PicFlagge7.Size = New System.Drawing.Size(130, 90)
        Me.PicFlagge7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge7.TabIndex = 7
        Me.PicFlagge7.TabStop = False
        '
        'PicFlagge8
        '
        Me.PicFlagge8.Image = CType(resources.GetObject("PicFlagge8.Image"), System.Drawing.Image)
        Me.PicFlagge8.Location = New System.Drawing.Point(44, 255)
        Me.PicFlagge8.Name = "PicFlagge8"
        Me.PicFlagge8.Size = New System.Drawing.Size(130, 90)
        Me.PicFlagge8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge8.TabIndex = 8
        Me.PicFlagge8.TabStop = False
        '
        'PicFlagge9
        '
        Me.PicFlagge9.Image = CType(resources.GetObject("PicFlagge9.Image"), System.Drawing.Image)
        Me.PicFlagge9.Location = New System.Drawing.Point(191, 255)
        Me.PicFlagge9.Name = "PicFlagge9"
        Me.PicFlagge9.Size = New System.Drawing.Size(130, 90)
        Me.PicFlagge9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge9.TabIndex = 9
        Me.PicFlagge9.TabStop = False
        '
        'PicFlagge10
        '
        Me.PicFlagge10.Image = CType(resources.GetObject("PicFlagge10.Image"), System.Drawing.Image)
        Me.PicFlagge10.Location = New System.Drawing.Point(358, 255)
        Me.PicFlagge10.Name = "PicFlagge10"
        Me.PicFlagge10.Size = New System.Drawing.Size(130, 90)
        Me.PicFlagge10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge10.TabIndex = 10
        Me.PicFlagge10.TabStop = False
        '
        'PicFlagge11
        '
        Me.PicFlagge11.Image = CType(resources.GetObject("PicFlagge11.Image"), System.Drawing.Image)
        Me.PicFlagge11.Location = New System.Drawing.Point(501, 255)
        Me.PicFlagge11.Name = "PicFlagge11"
        Me.PicFlagge11.Size = New System.Drawing.Size(130, 90)
        Me.PicFlagge11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge11.TabIndex = 11
        Me.PicFlagge11.TabStop = False
        '
        'PicFlagge12
        '
        Me.PicFlagge12.Image = CType(resources.GetObject("PicFlagge12.Image"), System.Drawing.Image)
        Me.PicFlagge12.Location = New System.Drawing.Point(648, 255)
        Me.PicFlagge12.Name = "PicFlagge12"
        Me.PicFlagge12.Size = New System.Drawing.Size(130, 90)
        Me.PicFlagge12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge12.TabIndex = 12
        Me.PicFlagge12.TabStop = False
        '
        'FrmFlaggen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(821, 350)
        Me.Controls.Add(Me.PicFlagge12)
        Me.Controls.Add(Me.PicFlagge11)
        Me.Controls.Add(Me.PicFlagge10)
        Me.Controls.Add(Me.PicFlagge9)
        Me.Controls.Add(Me.PicFlagge8)
        Me.Controls.Add(Me.PicFlagge7)
        Me.Controls.Add(Me.PicFlagge6)
        Me.Controls.Add(Me.PicFlagge5)
        Me.Controls.Add(Me.PicFlagge4)
        Me.Controls.Add(Me.PicFlagge3)
        Me.Controls.Add(Me.PicFlagge2)
        Me.Controls.Add(Me.PicFlagge1)
        Me.Controls.Add(Me.PicFlagge0)
        Me.Name = "FrmFlaggen"
        Me.Text = "FrmFlaggen"
        CType(Me.PicFlagge0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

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
