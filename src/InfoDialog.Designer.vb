<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InfoDialog
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InfoDialog))
        Me.BottomPanel = New System.Windows.Forms.Panel()
        Me.BackButton = New System.Windows.Forms.Button()
        Me.InfoGroupBox = New System.Windows.Forms.GroupBox()
        Me.HiddenLabel1 = New System.Windows.Forms.Label()
        Me.HiddenLabel2 = New System.Windows.Forms.Label()
        Me.HiddenLabel3 = New System.Windows.Forms.Label()
        Me.HiddenLabel4 = New System.Windows.Forms.Label()
        Me.HiddenLabel5 = New System.Windows.Forms.Label()
        Me.HiddenLabel6 = New System.Windows.Forms.Label()
        Me.HiddenLabel7 = New System.Windows.Forms.Label()
        Me.HiddenLabel8 = New System.Windows.Forms.Label()
        Me.ItemLabel4 = New System.Windows.Forms.Label()
        Me.ItemLabel5 = New System.Windows.Forms.Label()
        Me.ItemLabel2 = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.ItemLabel3 = New System.Windows.Forms.Label()
        Me.ItemLabel1 = New System.Windows.Forms.Label()
        Me.IconPictureBox = New System.Windows.Forms.PictureBox()
        Me.BottomPanel.SuspendLayout()
        Me.InfoGroupBox.SuspendLayout()
        CType(Me.IconPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BottomPanel
        '
        Me.BottomPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.BottomPanel.Controls.Add(Me.BackButton)
        Me.BottomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel.Location = New System.Drawing.Point(0, 422)
        Me.BottomPanel.Name = "ﺧ"
        Me.BottomPanel.Size = New System.Drawing.Size(1081, 60)
        Me.BottomPanel.TabIndex = 129
        '
        'BackButton
        '
        Me.BackButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.BackButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.BackButton.FlatAppearance.BorderSize = 0
        Me.BackButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BackButton.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.BackButton.Image = CType(ImageResources.Bitmap39(), System.Drawing.Image)
        Me.BackButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BackButton.Location = New System.Drawing.Point(10, 10)
        Me.BackButton.Name = "ﺯ"
        Me.BackButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BackButton.Size = New System.Drawing.Size(150, 40)
        Me.BackButton.TabIndex = 26
        Me.BackButton.Text = "Button1"
        Me.BackButton.UseVisualStyleBackColor = False
        '
        'InfoGroupBox
        '
        Me.InfoGroupBox.BackColor = System.Drawing.Color.White
        Me.InfoGroupBox.Controls.Add(Me.HiddenLabel1)
        Me.InfoGroupBox.Controls.Add(Me.HiddenLabel2)
        Me.InfoGroupBox.Controls.Add(Me.HiddenLabel3)
        Me.InfoGroupBox.Controls.Add(Me.HiddenLabel4)
        Me.InfoGroupBox.Controls.Add(Me.HiddenLabel5)
        Me.InfoGroupBox.Controls.Add(Me.HiddenLabel6)
        Me.InfoGroupBox.Controls.Add(Me.HiddenLabel7)
        Me.InfoGroupBox.Controls.Add(Me.HiddenLabel8)
        Me.InfoGroupBox.Controls.Add(Me.ItemLabel4)
        Me.InfoGroupBox.Controls.Add(Me.ItemLabel5)
        Me.InfoGroupBox.Controls.Add(Me.ItemLabel2)
        Me.InfoGroupBox.Controls.Add(Me.TitleLabel)
        Me.InfoGroupBox.Controls.Add(Me.ItemLabel3)
        Me.InfoGroupBox.Controls.Add(Me.ItemLabel1)
        Me.InfoGroupBox.Controls.Add(Me.IconPictureBox)
        Me.InfoGroupBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InfoGroupBox.Location = New System.Drawing.Point(39, 44)
        Me.InfoGroupBox.Name = "ﯔﯩ"
        Me.InfoGroupBox.Padding = New System.Windows.Forms.Padding(0)
        Me.InfoGroupBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InfoGroupBox.Size = New System.Drawing.Size(1000, 350)
        Me.InfoGroupBox.TabIndex = 130
        Me.InfoGroupBox.TabStop = False
        '
        'HiddenLabel1
        '
        Me.HiddenLabel1.AutoSize = True
        Me.HiddenLabel1.Location = New System.Drawing.Point(889, 26)
        Me.HiddenLabel1.Name = "ff"
        Me.HiddenLabel1.Size = New System.Drawing.Size(94, 15)
        Me.HiddenLabel1.TabIndex = 24
        Me.HiddenLabel1.Text = "ff"
        Me.HiddenLabel1.Visible = False
        '
        'HiddenLabel2
        '
        Me.HiddenLabel2.AutoSize = True
        Me.HiddenLabel2.Location = New System.Drawing.Point(889, 54)
        Me.HiddenLabel2.Name = "fg"
        Me.HiddenLabel2.Size = New System.Drawing.Size(71, 15)
        Me.HiddenLabel2.TabIndex = 23
        Me.HiddenLabel2.Text = "fg"
        Me.HiddenLabel2.Visible = False
        '
        'HiddenLabel3
        '
        Me.HiddenLabel3.AutoSize = True
        Me.HiddenLabel3.Location = New System.Drawing.Point(783, 26)
        Me.HiddenLabel3.Name = "fh"
        Me.HiddenLabel3.Size = New System.Drawing.Size(94, 15)
        Me.HiddenLabel3.TabIndex = 22
        Me.HiddenLabel3.Text = "fh"
        Me.HiddenLabel3.Visible = False
        '
        'HiddenLabel4
        '
        Me.HiddenLabel4.AutoSize = True
        Me.HiddenLabel4.Location = New System.Drawing.Point(783, 62)
        Me.HiddenLabel4.Name = "fi"
        Me.HiddenLabel4.Size = New System.Drawing.Size(71, 15)
        Me.HiddenLabel4.TabIndex = 21
        Me.HiddenLabel4.Text = "fi"
        Me.HiddenLabel4.Visible = False
        '
        'HiddenLabel5
        '
        Me.HiddenLabel5.AutoSize = True
        Me.HiddenLabel5.Location = New System.Drawing.Point(670, 26)
        Me.HiddenLabel5.Name = "fj"
        Me.HiddenLabel5.Size = New System.Drawing.Size(94, 15)
        Me.HiddenLabel5.TabIndex = 20
        Me.HiddenLabel5.Text = "fj"
        Me.HiddenLabel5.Visible = False
        '
        'HiddenLabel6
        '
        Me.HiddenLabel6.AutoSize = True
        Me.HiddenLabel6.Location = New System.Drawing.Point(706, 62)
        Me.HiddenLabel6.Name = "f"
        Me.HiddenLabel6.Size = New System.Drawing.Size(71, 15)
        Me.HiddenLabel6.TabIndex = 19
        Me.HiddenLabel6.Text = "f"
        Me.HiddenLabel6.Visible = False
        '
        'HiddenLabel7
        '
        Me.HiddenLabel7.AutoSize = True
        Me.HiddenLabel7.Location = New System.Drawing.Point(570, 26)
        Me.HiddenLabel7.Name = "fl"
        Me.HiddenLabel7.Size = New System.Drawing.Size(94, 15)
        Me.HiddenLabel7.TabIndex = 18
        Me.HiddenLabel7.Text = "fl"
        Me.HiddenLabel7.Visible = False
        '
        'HiddenLabel8
        '
        Me.HiddenLabel8.AutoSize = True
        Me.HiddenLabel8.Location = New System.Drawing.Point(585, 54)
        Me.HiddenLabel8.Name = "fm"
        Me.HiddenLabel8.Size = New System.Drawing.Size(71, 15)
        Me.HiddenLabel8.TabIndex = 17
        Me.HiddenLabel8.Text = "fm"
        Me.HiddenLabel8.Visible = False
        '
        'ItemLabel4
        '
        Me.ItemLabel4.AutoSize = True
        Me.ItemLabel4.Location = New System.Drawing.Point(80, 199)
        Me.ItemLabel4.Name = "fn"
        Me.ItemLabel4.Size = New System.Drawing.Size(94, 15)
        Me.ItemLabel4.TabIndex = 16
        Me.ItemLabel4.Text = "fn"
        '
        'ItemLabel5
        '
        Me.ItemLabel5.AutoSize = True
        Me.ItemLabel5.Location = New System.Drawing.Point(81, 246)
        Me.ItemLabel5.Name = "fo"
        Me.ItemLabel5.Size = New System.Drawing.Size(71, 15)
        Me.ItemLabel5.TabIndex = 15
        Me.ItemLabel5.Text = "fo"
        '
        'ItemLabel2
        '
        Me.ItemLabel2.AutoSize = True
        Me.ItemLabel2.Location = New System.Drawing.Point(81, 132)
        Me.ItemLabel2.Name = "fp"
        Me.ItemLabel2.Size = New System.Drawing.Size(94, 15)
        Me.ItemLabel2.TabIndex = 14
        Me.ItemLabel2.Text = "fp"
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.TitleLabel.ForeColor = System.Drawing.Color.Gray
        Me.TitleLabel.Location = New System.Drawing.Point(80, 50)
        Me.TitleLabel.Name = "fq"
        Me.TitleLabel.Size = New System.Drawing.Size(94, 15)
        Me.TitleLabel.TabIndex = 13
        Me.TitleLabel.Text = "fq"
        '
        'ItemLabel3
        '
        Me.ItemLabel3.AutoSize = True
        Me.ItemLabel3.Location = New System.Drawing.Point(81, 166)
        Me.ItemLabel3.Name = "fr"
        Me.ItemLabel3.Size = New System.Drawing.Size(71, 15)
        Me.ItemLabel3.TabIndex = 11
        Me.ItemLabel3.Text = "fr"
        '
        'ItemLabel1
        '
        Me.ItemLabel1.AutoSize = True
        Me.ItemLabel1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ItemLabel1.Location = New System.Drawing.Point(80, 90)
        Me.ItemLabel1.Name = "fs"
        Me.ItemLabel1.Size = New System.Drawing.Size(71, 15)
        Me.ItemLabel1.TabIndex = 10
        Me.ItemLabel1.Text = "fs"
        '
        'IconPictureBox
        '
        Me.IconPictureBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.IconPictureBox.Image = CType(ImageResources.Bitmap74(), System.Drawing.Image)
        Me.IconPictureBox.Location = New System.Drawing.Point(16, 16)
        Me.IconPictureBox.Name = "ﯮﯾﯯ"
        Me.IconPictureBox.Size = New System.Drawing.Size(48, 48)
        Me.IconPictureBox.TabIndex = 9
        Me.IconPictureBox.TabStop = False
        '
        'InfoDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1081, 482)
        Me.Controls.Add(Me.InfoGroupBox)
        Me.Controls.Add(Me.BottomPanel)
        Me.Icon = CType(resources.GetObject("À.Icon"), System.Drawing.Icon)
        Me.Name = "Â"
        Me.Text = "ê"
        Me.BottomPanel.ResumeLayout(False)
        Me.InfoGroupBox.ResumeLayout(False)
        Me.InfoGroupBox.PerformLayout()
        CType(Me.IconPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BottomPanel As Panel
    Public WithEvents BackButton As Button
    Public WithEvents InfoGroupBox As GroupBox
    Friend WithEvents HiddenLabel1 As Label
    Friend WithEvents HiddenLabel2 As Label
    Friend WithEvents HiddenLabel3 As Label
    Friend WithEvents HiddenLabel4 As Label
    Friend WithEvents HiddenLabel5 As Label
    Friend WithEvents HiddenLabel6 As Label
    Friend WithEvents HiddenLabel7 As Label
    Friend WithEvents HiddenLabel8 As Label
    Friend WithEvents ItemLabel4 As Label
    Friend WithEvents ItemLabel5 As Label
    Friend WithEvents ItemLabel2 As Label
    Friend WithEvents TitleLabel As Label
    Friend WithEvents ItemLabel3 As Label
    Friend WithEvents ItemLabel1 As Label
    Public WithEvents IconPictureBox As PictureBox
End Class
