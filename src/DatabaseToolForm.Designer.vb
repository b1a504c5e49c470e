Partial Class DatabaseToolForm
    Inherits System.Windows.Forms.Form

    Private _components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DatabaseToolForm))
        Me.HelpToolTip = New System.Windows.Forms.ToolTip(Me._components)
        Me.OutputTextBox = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.TitleLabel = New System.Windows.Forms.Label
        Me.PathLabel = New System.Windows.Forms.Label
        Me.ServerLabel = New System.Windows.Forms.Label
        Me.DatabaseLabel = New System.Windows.Forms.Label
        Me.MainPanel = New System.Windows.Forms.Panel
        Me.FirstButton = New System.Windows.Forms.Button
        Me.SecondButton = New System.Windows.Forms.Button
        Me.ThirdButton = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.FourthButton = New System.Windows.Forms.Button
        Me.FifthButton = New System.Windows.Forms.Button
        Me.SixthButton = New System.Windows.Forms.Button
        Me.SeventhButton = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.EighthButton = New System.Windows.Forms.Button
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.MainPanel.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.SuspendLayout()
        '
        'OutputTextBox
        '
        Me.OutputTextBox.AcceptsReturn = True
        Me.OutputTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.OutputTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OutputTextBox.Font = New System.Drawing.Font(ResourceStrings.gtr(136311332), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutputTextBox.Location = New System.Drawing.Point(1050, 16)
        Me.OutputTextBox.MaxLength = 0
        Me.OutputTextBox.Name = ResourceStrings.gtr(136300288)
        Me.OutputTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutputTextBox.Size = New System.Drawing.Size(57, 20)
        Me.OutputTextBox.TabIndex = 0
        Me.OutputTextBox.Visible = False
        '
        'TitleLabel
        '
        Me.TitleLabel.BackColor = System.Drawing.SystemColors.Window
        Me.TitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitleLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.TitleLabel.Font = New System.Drawing.Font(ResourceStrings.gtr(136311332), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TitleLabel.Location = New System.Drawing.Point(1161, 16)
        Me.TitleLabel.Name = ResourceStrings.gtr(136300340)
        Me.TitleLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TitleLabel.Size = New System.Drawing.Size(17, 17)
        Me.TitleLabel.TabIndex = 4
        Me.TitleLabel.Tag = ResourceStrings.gtr(136300382)
        Me.TitleLabel.Visible = False
        '
        'PathLabel
        '
        Me.PathLabel.BackColor = System.Drawing.SystemColors.Window
        Me.PathLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PathLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.PathLabel.Font = New System.Drawing.Font(ResourceStrings.gtr(136311332), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathLabel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PathLabel.Location = New System.Drawing.Point(1145, 16)
        Me.PathLabel.Name = ResourceStrings.gtr(136300362)
        Me.PathLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PathLabel.Size = New System.Drawing.Size(17, 17)
        Me.PathLabel.TabIndex = 3
        Me.PathLabel.Tag = ResourceStrings.gtr(136300382)
        Me.PathLabel.Visible = False
        '
        'ServerLabel
        '
        Me.ServerLabel.BackColor = System.Drawing.SystemColors.Window
        Me.ServerLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ServerLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ServerLabel.Font = New System.Drawing.Font(ResourceStrings.gtr(136311332), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServerLabel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ServerLabel.Location = New System.Drawing.Point(1129, 16)
        Me.ServerLabel.Name = ResourceStrings.gtr(136300403)
        Me.ServerLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ServerLabel.Size = New System.Drawing.Size(17, 17)
        Me.ServerLabel.TabIndex = 2
        Me.ServerLabel.Tag = ResourceStrings.gtr(136300382)
        Me.ServerLabel.Visible = False
        '
        'DatabaseLabel
        '
        Me.DatabaseLabel.BackColor = System.Drawing.SystemColors.Window
        Me.DatabaseLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DatabaseLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.DatabaseLabel.Font = New System.Drawing.Font(ResourceStrings.gtr(136311332), 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatabaseLabel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DatabaseLabel.Location = New System.Drawing.Point(1113, 16)
        Me.DatabaseLabel.Name = ResourceStrings.gtr(136300187)
        Me.DatabaseLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DatabaseLabel.Size = New System.Drawing.Size(17, 17)
        Me.DatabaseLabel.TabIndex = 1
        Me.DatabaseLabel.Tag = ResourceStrings.gtr(136300382)
        Me.DatabaseLabel.Visible = False
        '
        'MainPanel
        '
        Me.MainPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.MainPanel.CausesValidation = False
        Me.MainPanel.Controls.Add(Me.FirstButton)
        Me.MainPanel.Controls.Add(Me.SecondButton)
        Me.MainPanel.Controls.Add(Me.ThirdButton)
        Me.MainPanel.Controls.Add(Me.CheckBox1)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MainPanel.Location = New System.Drawing.Point(0, 592)
        Me.MainPanel.Name = ResourceStrings.gtr(136308258)
        Me.MainPanel.Size = New System.Drawing.Size(1234, 69)
        Me.MainPanel.TabIndex = 92
        '
        'FirstButton
        '
        Me.FirstButton.FlatAppearance.BorderSize = 0
        Me.FirstButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FirstButton.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 11.25!)
        Me.FirstButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.FirstButton.Image = CType(ImageResources.Bitmap39(), System.Drawing.Image)
        Me.FirstButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FirstButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FirstButton.Location = New System.Drawing.Point(322, 10)
        Me.FirstButton.Name = ResourceStrings.gtr(136308311)
        Me.FirstButton.Size = New System.Drawing.Size(150, 46)
        Me.FirstButton.TabIndex = 123
        Me.FirstButton.Text = ResourceStrings.gtr(136308294)
        Me.FirstButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.FirstButton.UseVisualStyleBackColor = True
        '
        'SecondButton
        '
        Me.SecondButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.SecondButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.SecondButton.FlatAppearance.BorderSize = 0
        Me.SecondButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SecondButton.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.SecondButton.Image = CType(ImageResources.Bitmap43(), System.Drawing.Image)
        Me.SecondButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SecondButton.Location = New System.Drawing.Point(10, 10)
        Me.SecondButton.Name = ResourceStrings.gtr(136313984)
        Me.SecondButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SecondButton.Size = New System.Drawing.Size(150, 46)
        Me.SecondButton.TabIndex = 68
        Me.SecondButton.Text = ResourceStrings.gtr(136314032)
        Me.SecondButton.UseVisualStyleBackColor = False
        '
        'ThirdButton
        '
        Me.ThirdButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.ThirdButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.ThirdButton.FlatAppearance.BorderSize = 0
        Me.ThirdButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ThirdButton.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.ThirdButton.Image = CType(resources.GetObject(ResourceStrings.gtr(136314021)), System.Drawing.Image)
        Me.ThirdButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ThirdButton.Location = New System.Drawing.Point(166, 10)
        Me.ThirdButton.Name = ResourceStrings.gtr(136314061)
        Me.ThirdButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ThirdButton.Size = New System.Drawing.Size(150, 46)
        Me.ThirdButton.TabIndex = 67
        Me.ThirdButton.Text = ResourceStrings.gtr(136314111)
        Me.ThirdButton.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox1.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.CheckBox1.Location = New System.Drawing.Point(716, 25)
        Me.CheckBox1.Name = ResourceStrings.gtr(136314094)
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox1.Size = New System.Drawing.Size(145, 29)
        Me.CheckBox1.TabIndex = 65
        Me.CheckBox1.Text = ResourceStrings.gtr(136313881)
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.CheckBox6)
        Me.GroupBox1.Controls.Add(Me.CheckBox7)
        Me.GroupBox1.Controls.Add(Me.CheckBox8)
        Me.GroupBox1.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(446, 184)
        Me.GroupBox1.Name = ResourceStrings.gtr(136313044)
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(400, 104)
        Me.GroupBox1.TabIndex = 132
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ResourceStrings.gtr(136313033)
        '
        'CheckBox2
        '
        Me.CheckBox2.BackColor = System.Drawing.Color.White
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox2.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.CheckBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox2.Location = New System.Drawing.Point(16, 32)
        Me.CheckBox2.Name = ResourceStrings.gtr(136313078)
        Me.CheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox2.Size = New System.Drawing.Size(90, 27)
        Me.CheckBox2.TabIndex = 51
        Me.CheckBox2.Text = ResourceStrings.gtr(136313063)
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'CheckBox3
        '
        Me.CheckBox3.BackColor = System.Drawing.Color.White
        Me.CheckBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox3.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.CheckBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox3.Location = New System.Drawing.Point(208, 30)
        Me.CheckBox3.Name = ResourceStrings.gtr(136312852)
        Me.CheckBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox3.Size = New System.Drawing.Size(89, 23)
        Me.CheckBox3.TabIndex = 50
        Me.CheckBox3.Text = ResourceStrings.gtr(136312832)
        Me.CheckBox3.UseVisualStyleBackColor = False
        '
        'CheckBox4
        '
        Me.CheckBox4.BackColor = System.Drawing.Color.White
        Me.CheckBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox4.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.CheckBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox4.Location = New System.Drawing.Point(112, 32)
        Me.CheckBox4.Name = ResourceStrings.gtr(136312880)
        Me.CheckBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox4.Size = New System.Drawing.Size(73, 23)
        Me.CheckBox4.TabIndex = 49
        Me.CheckBox4.Text = ResourceStrings.gtr(136312865)
        Me.CheckBox4.UseVisualStyleBackColor = False
        '
        'CheckBox5
        '
        Me.CheckBox5.BackColor = System.Drawing.Color.White
        Me.CheckBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox5.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.CheckBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox5.Location = New System.Drawing.Point(16, 63)
        Me.CheckBox5.Name = ResourceStrings.gtr(136312919)
        Me.CheckBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox5.Size = New System.Drawing.Size(89, 23)
        Me.CheckBox5.TabIndex = 48
        Me.CheckBox5.Text = ResourceStrings.gtr(136312899)
        Me.CheckBox5.UseVisualStyleBackColor = False
        '
        'CheckBox6
        '
        Me.CheckBox6.BackColor = System.Drawing.Color.White
        Me.CheckBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox6.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.CheckBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox6.Location = New System.Drawing.Point(304, 29)
        Me.CheckBox6.Name = ResourceStrings.gtr(136312944)
        Me.CheckBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox6.Size = New System.Drawing.Size(73, 23)
        Me.CheckBox6.TabIndex = 47
        Me.CheckBox6.Text = ResourceStrings.gtr(136312929)
        Me.CheckBox6.UseVisualStyleBackColor = False
        '
        'CheckBox7
        '
        Me.CheckBox7.BackColor = System.Drawing.Color.White
        Me.CheckBox7.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox7.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.CheckBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox7.Location = New System.Drawing.Point(208, 63)
        Me.CheckBox7.Name = ResourceStrings.gtr(136313744)
        Me.CheckBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox7.Size = New System.Drawing.Size(65, 23)
        Me.CheckBox7.TabIndex = 46
        Me.CheckBox7.Text = ResourceStrings.gtr(136313788)
        Me.CheckBox7.UseVisualStyleBackColor = False
        '
        'CheckBox8
        '
        Me.CheckBox8.BackColor = System.Drawing.Color.White
        Me.CheckBox8.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox8.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.CheckBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox8.Location = New System.Drawing.Point(112, 63)
        Me.CheckBox8.Name = ResourceStrings.gtr(136313777)
        Me.CheckBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox8.Size = New System.Drawing.Size(81, 23)
        Me.CheckBox8.TabIndex = 45
        Me.CheckBox8.Text = ResourceStrings.gtr(136313763)
        Me.CheckBox8.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.CheckBox9)
        Me.GroupBox2.Controls.Add(Me.CheckBox10)
        Me.GroupBox2.Controls.Add(Me.CheckBox11)
        Me.GroupBox2.Controls.Add(Me.CheckBox12)
        Me.GroupBox2.Controls.Add(Me.CheckBox13)
        Me.GroupBox2.Controls.Add(Me.CheckBox14)
        Me.GroupBox2.Controls.Add(Me.CheckBox15)
        Me.GroupBox2.Controls.Add(Me.CheckBox16)
        Me.GroupBox2.Controls.Add(Me.CheckBox17)
        Me.GroupBox2.Controls.Add(Me.CheckBox18)
        Me.GroupBox2.Controls.Add(Me.CheckBox19)
        Me.GroupBox2.Controls.Add(Me.CheckBox20)
        Me.GroupBox2.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(446, 40)
        Me.GroupBox2.Name = ResourceStrings.gtr(136307884)
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(400, 138)
        Me.GroupBox2.TabIndex = 131
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = ResourceStrings.gtr(136313810)
        '
        'CheckBox9
        '
        Me.CheckBox9.BackColor = System.Drawing.Color.White
        Me.CheckBox9.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox9.FlatAppearance.BorderSize = 0
        Me.CheckBox9.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox9.ForeColor = System.Drawing.Color.Black
        Me.CheckBox9.Location = New System.Drawing.Point(304, 32)
        Me.CheckBox9.Name = ResourceStrings.gtr(136313849)
        Me.CheckBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox9.Size = New System.Drawing.Size(90, 27)
        Me.CheckBox9.TabIndex = 35
        Me.CheckBox9.Text = ResourceStrings.gtr(136313834)
        Me.CheckBox9.UseVisualStyleBackColor = False
        '
        'CheckBox10
        '
        Me.CheckBox10.BackColor = System.Drawing.Color.White
        Me.CheckBox10.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox10.FlatAppearance.BorderSize = 0
        Me.CheckBox10.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox10.ForeColor = System.Drawing.Color.Black
        Me.CheckBox10.Location = New System.Drawing.Point(16, 63)
        Me.CheckBox10.Name = ResourceStrings.gtr(136313630)
        Me.CheckBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox10.Size = New System.Drawing.Size(90, 27)
        Me.CheckBox10.TabIndex = 43
        Me.CheckBox10.Text = ResourceStrings.gtr(136313613)
        Me.CheckBox10.UseVisualStyleBackColor = False
        '
        'CheckBox11
        '
        Me.CheckBox11.BackColor = System.Drawing.Color.White
        Me.CheckBox11.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox11.FlatAppearance.BorderSize = 0
        Me.CheckBox11.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox11.ForeColor = System.Drawing.Color.Black
        Me.CheckBox11.Location = New System.Drawing.Point(112, 96)
        Me.CheckBox11.Name = ResourceStrings.gtr(136313607)
        Me.CheckBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox11.Size = New System.Drawing.Size(90, 27)
        Me.CheckBox11.TabIndex = 42
        Me.CheckBox11.Text = ResourceStrings.gtr(136313650)
        Me.CheckBox11.UseVisualStyleBackColor = False
        '
        'CheckBox12
        '
        Me.CheckBox12.BackColor = System.Drawing.Color.White
        Me.CheckBox12.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox12.FlatAppearance.BorderSize = 0
        Me.CheckBox12.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox12.ForeColor = System.Drawing.Color.Black
        Me.CheckBox12.Location = New System.Drawing.Point(112, 63)
        Me.CheckBox12.Name = ResourceStrings.gtr(136313632)
        Me.CheckBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox12.Size = New System.Drawing.Size(90, 27)
        Me.CheckBox12.TabIndex = 41
        Me.CheckBox12.Text = ResourceStrings.gtr(136313680)
        Me.CheckBox12.UseVisualStyleBackColor = False
        '
        'CheckBox13
        '
        Me.CheckBox13.BackColor = System.Drawing.Color.White
        Me.CheckBox13.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox13.FlatAppearance.BorderSize = 0
        Me.CheckBox13.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox13.ForeColor = System.Drawing.Color.Black
        Me.CheckBox13.Location = New System.Drawing.Point(112, 32)
        Me.CheckBox13.Name = ResourceStrings.gtr(136313675)
        Me.CheckBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox13.Size = New System.Drawing.Size(90, 27)
        Me.CheckBox13.TabIndex = 40
        Me.CheckBox13.Text = ResourceStrings.gtr(136313718)
        Me.CheckBox13.UseVisualStyleBackColor = False
        '
        'CheckBox14
        '
        Me.CheckBox14.BackColor = System.Drawing.Color.White
        Me.CheckBox14.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox14.FlatAppearance.BorderSize = 0
        Me.CheckBox14.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox14.ForeColor = System.Drawing.Color.Black
        Me.CheckBox14.Location = New System.Drawing.Point(208, 96)
        Me.CheckBox14.Name = ResourceStrings.gtr(136313701)
        Me.CheckBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox14.Size = New System.Drawing.Size(90, 27)
        Me.CheckBox14.TabIndex = 39
        Me.CheckBox14.Text = ResourceStrings.gtr(136313489)
        Me.CheckBox14.UseVisualStyleBackColor = False
        '
        'CheckBox15
        '
        Me.CheckBox15.BackColor = System.Drawing.Color.White
        Me.CheckBox15.CausesValidation = False
        Me.CheckBox15.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox15.FlatAppearance.BorderSize = 0
        Me.CheckBox15.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox15.ForeColor = System.Drawing.Color.Black
        Me.CheckBox15.Location = New System.Drawing.Point(16, 96)
        Me.CheckBox15.Name = ResourceStrings.gtr(136313472)
        Me.CheckBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox15.Size = New System.Drawing.Size(90, 27)
        Me.CheckBox15.TabIndex = 38
        Me.CheckBox15.Text = ResourceStrings.gtr(136313517)
        Me.CheckBox15.UseVisualStyleBackColor = False
        '
        'CheckBox16
        '
        Me.CheckBox16.BackColor = System.Drawing.Color.White
        Me.CheckBox16.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox16.FlatAppearance.BorderSize = 0
        Me.CheckBox16.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox16.ForeColor = System.Drawing.Color.Black
        Me.CheckBox16.Location = New System.Drawing.Point(208, 32)
        Me.CheckBox16.Name = ResourceStrings.gtr(136313565)
        Me.CheckBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox16.Size = New System.Drawing.Size(90, 27)
        Me.CheckBox16.TabIndex = 37
        Me.CheckBox16.Text = ResourceStrings.gtr(136313549)
        Me.CheckBox16.UseVisualStyleBackColor = False
        '
        'CheckBox17
        '
        Me.CheckBox17.BackColor = System.Drawing.Color.White
        Me.CheckBox17.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox17.FlatAppearance.BorderSize = 0
        Me.CheckBox17.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox17.ForeColor = System.Drawing.Color.Black
        Me.CheckBox17.Location = New System.Drawing.Point(208, 63)
        Me.CheckBox17.Name = ResourceStrings.gtr(136313537)
        Me.CheckBox17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox17.Size = New System.Drawing.Size(90, 27)
        Me.CheckBox17.TabIndex = 36
        Me.CheckBox17.Text = ResourceStrings.gtr(136313580)
        Me.CheckBox17.UseVisualStyleBackColor = False
        '
        'CheckBox18
        '
        Me.CheckBox18.BackColor = System.Drawing.Color.White
        Me.CheckBox18.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox18.FlatAppearance.BorderSize = 0
        Me.CheckBox18.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox18.ForeColor = System.Drawing.Color.Black
        Me.CheckBox18.Location = New System.Drawing.Point(16, 32)
        Me.CheckBox18.Name = ResourceStrings.gtr(136313575)
        Me.CheckBox18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox18.Size = New System.Drawing.Size(90, 27)
        Me.CheckBox18.TabIndex = 34
        Me.CheckBox18.Text = ResourceStrings.gtr(136313367)
        Me.CheckBox18.UseVisualStyleBackColor = False
        '
        'CheckBox19
        '
        Me.CheckBox19.BackColor = System.Drawing.Color.White
        Me.CheckBox19.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox19.FlatAppearance.BorderSize = 0
        Me.CheckBox19.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox19.ForeColor = System.Drawing.Color.Black
        Me.CheckBox19.Location = New System.Drawing.Point(304, 63)
        Me.CheckBox19.Name = ResourceStrings.gtr(136313349)
        Me.CheckBox19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox19.Size = New System.Drawing.Size(90, 27)
        Me.CheckBox19.TabIndex = 33
        Me.CheckBox19.Text = ResourceStrings.gtr(136313397)
        Me.CheckBox19.UseVisualStyleBackColor = False
        '
        'CheckBox20
        '
        Me.CheckBox20.BackColor = System.Drawing.Color.White
        Me.CheckBox20.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox20.FlatAppearance.BorderSize = 0
        Me.CheckBox20.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox20.ForeColor = System.Drawing.Color.Black
        Me.CheckBox20.Location = New System.Drawing.Point(304, 96)
        Me.CheckBox20.Name = ResourceStrings.gtr(136313386)
        Me.CheckBox20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox20.Size = New System.Drawing.Size(90, 27)
        Me.CheckBox20.TabIndex = 32
        Me.CheckBox20.Text = ResourceStrings.gtr(136313430)
        Me.CheckBox20.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.CheckBox21)
        Me.GroupBox3.Controls.Add(Me.CheckBox22)
        Me.GroupBox3.Controls.Add(Me.CheckBox23)
        Me.GroupBox3.Controls.Add(Me.CheckBox24)
        Me.GroupBox3.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(446, 444)
        Me.GroupBox3.Name = ResourceStrings.gtr(136313413)
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(400, 69)
        Me.GroupBox3.TabIndex = 130
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = ResourceStrings.gtr(136313466)
        '
        'CheckBox21
        '
        Me.CheckBox21.BackColor = System.Drawing.Color.White
        Me.CheckBox21.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox21.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox21.Location = New System.Drawing.Point(16, 28)
        Me.CheckBox21.Name = ResourceStrings.gtr(136313446)
        Me.CheckBox21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox21.Size = New System.Drawing.Size(97, 20)
        Me.CheckBox21.TabIndex = 70
        Me.CheckBox21.Text = ResourceStrings.gtr(136299922)
        Me.CheckBox21.UseVisualStyleBackColor = False
        '
        'CheckBox22
        '
        Me.CheckBox22.BackColor = System.Drawing.Color.White
        Me.CheckBox22.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox22.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox22.Location = New System.Drawing.Point(116, 28)
        Me.CheckBox22.Name = ResourceStrings.gtr(136299964)
        Me.CheckBox22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox22.Size = New System.Drawing.Size(89, 20)
        Me.CheckBox22.TabIndex = 69
        Me.CheckBox22.Text = ResourceStrings.gtr(136299945)
        Me.CheckBox22.UseVisualStyleBackColor = False
        '
        'CheckBox23
        '
        Me.CheckBox23.BackColor = System.Drawing.Color.White
        Me.CheckBox23.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox23.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox23.Location = New System.Drawing.Point(208, 28)
        Me.CheckBox23.Name = ResourceStrings.gtr(136299993)
        Me.CheckBox23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox23.Size = New System.Drawing.Size(89, 20)
        Me.CheckBox23.TabIndex = 68
        Me.CheckBox23.Text = ResourceStrings.gtr(136299974)
        Me.CheckBox23.UseVisualStyleBackColor = False
        '
        'CheckBox24
        '
        Me.CheckBox24.BackColor = System.Drawing.Color.White
        Me.CheckBox24.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox24.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox24.Location = New System.Drawing.Point(299, 28)
        Me.CheckBox24.Name = ResourceStrings.gtr(136300023)
        Me.CheckBox24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox24.Size = New System.Drawing.Size(97, 20)
        Me.CheckBox24.TabIndex = 67
        Me.CheckBox24.Text = ResourceStrings.gtr(136299806)
        Me.CheckBox24.UseVisualStyleBackColor = False
        Me.CheckBox24.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.CheckBox25)
        Me.GroupBox4.Controls.Add(Me.CheckBox26)
        Me.GroupBox4.Controls.Add(Me.CheckBox27)
        Me.GroupBox4.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(446, 369)
        Me.GroupBox4.Name = ResourceStrings.gtr(136299785)
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(400, 69)
        Me.GroupBox4.TabIndex = 129
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = ResourceStrings.gtr(136299838)
        '
        'CheckBox25
        '
        Me.CheckBox25.BackColor = System.Drawing.Color.White
        Me.CheckBox25.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox25.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox25.Location = New System.Drawing.Point(16, 28)
        Me.CheckBox25.Name = ResourceStrings.gtr(136299814)
        Me.CheckBox25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox25.Size = New System.Drawing.Size(89, 20)
        Me.CheckBox25.TabIndex = 59
        Me.CheckBox25.Text = ResourceStrings.gtr(136299862)
        Me.CheckBox25.UseVisualStyleBackColor = False
        '
        'CheckBox26
        '
        Me.CheckBox26.BackColor = System.Drawing.Color.White
        Me.CheckBox26.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox26.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox26.Location = New System.Drawing.Point(112, 28)
        Me.CheckBox26.Name = ResourceStrings.gtr(136299844)
        Me.CheckBox26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox26.Size = New System.Drawing.Size(73, 20)
        Me.CheckBox26.TabIndex = 58
        Me.CheckBox26.Text = ResourceStrings.gtr(136299892)
        Me.CheckBox26.UseVisualStyleBackColor = False
        '
        'CheckBox27
        '
        Me.CheckBox27.BackColor = System.Drawing.Color.White
        Me.CheckBox27.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox27.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox27.Location = New System.Drawing.Point(192, 28)
        Me.CheckBox27.Name = ResourceStrings.gtr(136299882)
        Me.CheckBox27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox27.Size = New System.Drawing.Size(89, 20)
        Me.CheckBox27.TabIndex = 57
        Me.CheckBox27.Text = ResourceStrings.gtr(136299673)
        Me.CheckBox27.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.CheckBox28)
        Me.GroupBox5.Controls.Add(Me.CheckBox29)
        Me.GroupBox5.Controls.Add(Me.CheckBox30)
        Me.GroupBox5.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(446, 294)
        Me.GroupBox5.Name = ResourceStrings.gtr(136299662)
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(400, 69)
        Me.GroupBox5.TabIndex = 128
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = ResourceStrings.gtr(136299651)
        '
        'CheckBox28
        '
        Me.CheckBox28.BackColor = System.Drawing.Color.White
        Me.CheckBox28.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox28.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox28.Location = New System.Drawing.Point(16, 28)
        Me.CheckBox28.Name = ResourceStrings.gtr(136299689)
        Me.CheckBox28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox28.Size = New System.Drawing.Size(89, 20)
        Me.CheckBox28.TabIndex = 55
        Me.CheckBox28.Text = ResourceStrings.gtr(136299737)
        Me.CheckBox28.UseVisualStyleBackColor = False
        '
        'CheckBox29
        '
        Me.CheckBox29.BackColor = System.Drawing.Color.White
        Me.CheckBox29.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox29.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox29.Location = New System.Drawing.Point(112, 28)
        Me.CheckBox29.Name = ResourceStrings.gtr(136299720)
        Me.CheckBox29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox29.Size = New System.Drawing.Size(73, 20)
        Me.CheckBox29.TabIndex = 54
        Me.CheckBox29.Text = ResourceStrings.gtr(136299775)
        Me.CheckBox29.UseVisualStyleBackColor = False
        '
        'CheckBox30
        '
        Me.CheckBox30.BackColor = System.Drawing.Color.White
        Me.CheckBox30.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox30.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox30.Location = New System.Drawing.Point(192, 28)
        Me.CheckBox30.Name = ResourceStrings.gtr(136299757)
        Me.CheckBox30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox30.Size = New System.Drawing.Size(89, 20)
        Me.CheckBox30.TabIndex = 53
        Me.CheckBox30.Text = ResourceStrings.gtr(136299548)
        Me.CheckBox30.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.TextBox1)
        Me.GroupBox6.Controls.Add(Me.TextBox2)
        Me.GroupBox6.Controls.Add(Me.TextBox3)
        Me.GroupBox6.Controls.Add(Me.TextBox4)
        Me.GroupBox6.Controls.Add(Me.TextBox5)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Black
        Me.GroupBox6.Location = New System.Drawing.Point(852, 260)
        Me.GroupBox6.Name = ResourceStrings.gtr(136313121)
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox6.Size = New System.Drawing.Size(330, 225)
        Me.GroupBox6.TabIndex = 136
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = ResourceStrings.gtr(136313174)
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox1.Location = New System.Drawing.Point(88, 43)
        Me.TextBox1.MaxLength = 0
        Me.TextBox1.Name = ResourceStrings.gtr(136313158)
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(209, 16)
        Me.TextBox1.TabIndex = 10
        '
        'TextBox2
        '
        Me.TextBox2.AcceptsReturn = True
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox2.Location = New System.Drawing.Point(88, 76)
        Me.TextBox2.MaxLength = 0
        Me.TextBox2.Name = ResourceStrings.gtr(136313202)
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox2.Size = New System.Drawing.Size(209, 16)
        Me.TextBox2.TabIndex = 9
        '
        'TextBox3
        '
        Me.TextBox3.AcceptsReturn = True
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.TextBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox3.Location = New System.Drawing.Point(88, 109)
        Me.TextBox3.MaxLength = 0
        Me.TextBox3.Name = ResourceStrings.gtr(136312989)
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox3.Size = New System.Drawing.Size(209, 16)
        Me.TextBox3.TabIndex = 8
        '
        'TextBox4
        '
        Me.TextBox4.AcceptsReturn = True
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.TextBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox4.Location = New System.Drawing.Point(88, 142)
        Me.TextBox4.MaxLength = 0
        Me.TextBox4.Name = ResourceStrings.gtr(136312969)
        Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox4.Size = New System.Drawing.Size(209, 16)
        Me.TextBox4.TabIndex = 7
        '
        'TextBox5
        '
        Me.TextBox5.AcceptsReturn = True
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox5.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.TextBox5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox5.Location = New System.Drawing.Point(88, 175)
        Me.TextBox5.MaxLength = 0
        Me.TextBox5.Name = ResourceStrings.gtr(136313014)
        Me.TextBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox5.Size = New System.Drawing.Size(209, 16)
        Me.TextBox5.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(17, 177)
        Me.Label1.Name = ResourceStrings.gtr(136308577)
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(41, 23)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = ResourceStrings.gtr(136308029)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(16, 78)
        Me.Label2.Name = ResourceStrings.gtr(136308409)
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(57, 23)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = ResourceStrings.gtr(136308200)
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(16, 45)
        Me.Label3.Name = ResourceStrings.gtr(136307924)
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(65, 23)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = ResourceStrings.gtr(136308217)
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(16, 144)
        Me.Label4.Name = ResourceStrings.gtr(136313968)
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(65, 23)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = ResourceStrings.gtr(136307981)
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(17, 111)
        Me.Label5.Name = ResourceStrings.gtr(136312998)
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(57, 23)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = ResourceStrings.gtr(136307998)
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.ComboBox1)
        Me.GroupBox7.Controls.Add(Me.ComboBox2)
        Me.GroupBox7.Controls.Add(Me.ComboBox3)
        Me.GroupBox7.Controls.Add(Me.ComboBox4)
        Me.GroupBox7.Controls.Add(Me.ComboBox5)
        Me.GroupBox7.Controls.Add(Me.FourthButton)
        Me.GroupBox7.Controls.Add(Me.FifthButton)
        Me.GroupBox7.Controls.Add(Me.SixthButton)
        Me.GroupBox7.Controls.Add(Me.SeventhButton)
        Me.GroupBox7.Controls.Add(Me.Label6)
        Me.GroupBox7.Controls.Add(Me.Label7)
        Me.GroupBox7.Controls.Add(Me.Label8)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Black
        Me.GroupBox7.Location = New System.Drawing.Point(852, 40)
        Me.GroupBox7.Name = ResourceStrings.gtr(136314285)
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox7.Size = New System.Drawing.Size(330, 214)
        Me.GroupBox7.TabIndex = 135
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = ResourceStrings.gtr(136314274)
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox1.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.ComboBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox1.Location = New System.Drawing.Point(88, 164)
        Me.ComboBox1.Name = ResourceStrings.gtr(136314211)
        Me.ComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox1.Size = New System.Drawing.Size(137, 23)
        Me.ComboBox1.TabIndex = 25
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox2.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.ComboBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox2.Location = New System.Drawing.Point(88, 65)
        Me.ComboBox2.Name = ResourceStrings.gtr(136314225)
        Me.ComboBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox2.Size = New System.Drawing.Size(137, 23)
        Me.ComboBox2.TabIndex = 24
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox3.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.ComboBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox3.Location = New System.Drawing.Point(88, 131)
        Me.ComboBox3.Name = ResourceStrings.gtr(136314181)
        Me.ComboBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox3.Size = New System.Drawing.Size(137, 23)
        Me.ComboBox3.TabIndex = 23
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox4.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.ComboBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox4.Location = New System.Drawing.Point(88, 32)
        Me.ComboBox4.Name = ResourceStrings.gtr(136314202)
        Me.ComboBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox4.Size = New System.Drawing.Size(137, 23)
        Me.ComboBox4.TabIndex = 22
        '
        'ComboBox5
        '
        Me.ComboBox5.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!)
        Me.ComboBox5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox5.Location = New System.Drawing.Point(88, 98)
        Me.ComboBox5.Name = ResourceStrings.gtr(136314159)
        Me.ComboBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox5.Size = New System.Drawing.Size(137, 23)
        Me.ComboBox5.TabIndex = 21
        '
        'FourthButton
        '
        Me.FourthButton.BackColor = System.Drawing.Color.White
        Me.FourthButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.FourthButton.FlatAppearance.BorderSize = 0
        Me.FourthButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FourthButton.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.FourthButton.Location = New System.Drawing.Point(243, 27)
        Me.FourthButton.Name = ResourceStrings.gtr(136314113)
        Me.FourthButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FourthButton.Size = New System.Drawing.Size(80, 29)
        Me.FourthButton.TabIndex = 20
        Me.FourthButton.Text = ResourceStrings.gtr(136314362)
        Me.FourthButton.UseVisualStyleBackColor = False
        '
        'FifthButton
        '
        Me.FifthButton.BackColor = System.Drawing.Color.White
        Me.FifthButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.FifthButton.FlatAppearance.BorderSize = 0
        Me.FifthButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FifthButton.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FifthButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.FifthButton.Location = New System.Drawing.Point(243, 61)
        Me.FifthButton.Name = ResourceStrings.gtr(136314132)
        Me.FifthButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FifthButton.Size = New System.Drawing.Size(80, 29)
        Me.FifthButton.TabIndex = 19
        Me.FifthButton.Text = ResourceStrings.gtr(136314362)
        Me.FifthButton.UseVisualStyleBackColor = False
        '
        'SixthButton
        '
        Me.SixthButton.BackColor = System.Drawing.Color.White
        Me.SixthButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.SixthButton.FlatAppearance.BorderSize = 0
        Me.SixthButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SixthButton.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SixthButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.SixthButton.Location = New System.Drawing.Point(243, 126)
        Me.SixthButton.Name = ResourceStrings.gtr(136314349)
        Me.SixthButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SixthButton.Size = New System.Drawing.Size(80, 29)
        Me.SixthButton.TabIndex = 18
        Me.SixthButton.Text = ResourceStrings.gtr(136314362)
        Me.SixthButton.UseVisualStyleBackColor = False
        '
        'SeventhButton
        '
        Me.SeventhButton.BackColor = System.Drawing.Color.White
        Me.SeventhButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.SeventhButton.FlatAppearance.BorderSize = 0
        Me.SeventhButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SeventhButton.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeventhButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.SeventhButton.Location = New System.Drawing.Point(243, 159)
        Me.SeventhButton.Name = ResourceStrings.gtr(136314312)
        Me.SeventhButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SeventhButton.Size = New System.Drawing.Size(80, 29)
        Me.SeventhButton.TabIndex = 17
        Me.SeventhButton.Text = ResourceStrings.gtr(136314362)
        Me.SeventhButton.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(17, 166)
        Me.Label6.Name = ResourceStrings.gtr(136308567)
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(41, 23)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = ResourceStrings.gtr(136308029)
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(16, 69)
        Me.Label7.Name = ResourceStrings.gtr(136308538)
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(57, 23)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = ResourceStrings.gtr(136308200)
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(16, 36)
        Me.Label8.Name = ResourceStrings.gtr(136314002)
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(65, 23)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = ResourceStrings.gtr(136308217)
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(17, 136)
        Me.Label9.Name = ResourceStrings.gtr(136308709)
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(65, 23)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = ResourceStrings.gtr(136307981)
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(16, 103)
        Me.Label10.Name = ResourceStrings.gtr(136307727)
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(57, 23)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = ResourceStrings.gtr(136307998)
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.White
        Me.GroupBox8.Controls.Add(Me.CheckBox31)
        Me.GroupBox8.Controls.Add(Me.CheckBox32)
        Me.GroupBox8.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox8.Location = New System.Drawing.Point(852, 491)
        Me.GroupBox8.Name = ResourceStrings.gtr(136314760)
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox8.Size = New System.Drawing.Size(330, 60)
        Me.GroupBox8.TabIndex = 137
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = ResourceStrings.gtr(136299538)
        '
        'CheckBox31
        '
        Me.CheckBox31.BackColor = System.Drawing.Color.White
        Me.CheckBox31.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox31.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox31.Location = New System.Drawing.Point(142, 23)
        Me.CheckBox31.Name = ResourceStrings.gtr(136300255)
        Me.CheckBox31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox31.Size = New System.Drawing.Size(181, 20)
        Me.CheckBox31.TabIndex = 95
        Me.CheckBox31.Text = ResourceStrings.gtr(136300234)
        Me.CheckBox31.UseVisualStyleBackColor = False
        '
        'CheckBox32
        '
        Me.CheckBox32.BackColor = System.Drawing.Color.White
        Me.CheckBox32.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox32.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox32.Location = New System.Drawing.Point(16, 23)
        Me.CheckBox32.Name = ResourceStrings.gtr(136299606)
        Me.CheckBox32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox32.Size = New System.Drawing.Size(120, 20)
        Me.CheckBox32.TabIndex = 94
        Me.CheckBox32.Text = ResourceStrings.gtr(136299585)
        Me.CheckBox32.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.White
        Me.GroupBox9.Controls.Add(Me.RadioButton1)
        Me.GroupBox9.Controls.Add(Me.RadioButton2)
        Me.GroupBox9.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(40, 279)
        Me.GroupBox9.Name = ResourceStrings.gtr(136311384)
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox9.Size = New System.Drawing.Size(400, 57)
        Me.GroupBox9.TabIndex = 143
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = ResourceStrings.gtr(136311373)
        '
        'RadioButton1
        '
        Me.RadioButton1.BackColor = System.Drawing.Color.White
        Me.RadioButton1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton1.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton1.Location = New System.Drawing.Point(19, 24)
        Me.RadioButton1.Name = ResourceStrings.gtr(136314249)
        Me.RadioButton1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton1.Size = New System.Drawing.Size(80, 20)
        Me.RadioButton1.TabIndex = 73
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = ResourceStrings.gtr(136314303)
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.BackColor = System.Drawing.Color.White
        Me.RadioButton2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton2.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton2.Location = New System.Drawing.Point(105, 22)
        Me.RadioButton2.Name = ResourceStrings.gtr(136311397)
        Me.RadioButton2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton2.Size = New System.Drawing.Size(80, 20)
        Me.RadioButton2.TabIndex = 72
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = ResourceStrings.gtr(136314267)
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.White
        Me.GroupBox10.Controls.Add(Me.TextBox6)
        Me.GroupBox10.Controls.Add(Me.TextBox7)
        Me.GroupBox10.Controls.Add(Me.TextBox8)
        Me.GroupBox10.Controls.Add(Me.Label11)
        Me.GroupBox10.Controls.Add(Me.Label12)
        Me.GroupBox10.Controls.Add(Me.Label13)
        Me.GroupBox10.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox10.Location = New System.Drawing.Point(40, 40)
        Me.GroupBox10.Name = ResourceStrings.gtr(136313916)
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox10.Size = New System.Drawing.Size(400, 129)
        Me.GroupBox10.TabIndex = 142
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = ResourceStrings.gtr(136310799)
        '
        'TextBox6
        '
        Me.TextBox6.AcceptsReturn = True
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox6.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox6.Location = New System.Drawing.Point(130, 57)
        Me.TextBox6.MaxLength = 0
        Me.TextBox6.Name = ResourceStrings.gtr(136310900)
        Me.TextBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox6.Size = New System.Drawing.Size(233, 23)
        Me.TextBox6.TabIndex = 82
        '
        'TextBox7
        '
        Me.TextBox7.AcceptsReturn = True
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox7.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox7.Location = New System.Drawing.Point(130, 90)
        Me.TextBox7.MaxLength = 0
        Me.TextBox7.Name = ResourceStrings.gtr(136311651)
        Me.TextBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox7.Size = New System.Drawing.Size(233, 23)
        Me.TextBox7.TabIndex = 81
        '
        'TextBox8
        '
        Me.TextBox8.AcceptsReturn = True
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox8.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox8.Location = New System.Drawing.Point(130, 24)
        Me.TextBox8.MaxLength = 0
        Me.TextBox8.Name = ResourceStrings.gtr(136311711)
        Me.TextBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox8.Size = New System.Drawing.Size(233, 23)
        Me.TextBox8.TabIndex = 80
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(16, 64)
        Me.Label11.Name = ResourceStrings.gtr(136311568)
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(49, 17)
        Me.Label11.TabIndex = 85
        Me.Label11.Text = ResourceStrings.gtr(136311503)
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(16, 32)
        Me.Label12.Name = ResourceStrings.gtr(136311788)
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(57, 21)
        Me.Label12.TabIndex = 84
        Me.Label12.Tag = ResourceStrings.gtr(136311779)
        Me.Label12.Text = ResourceStrings.gtr(136311779)
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(16, 96)
        Me.Label13.Name = ResourceStrings.gtr(136304371)
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(49, 17)
        Me.Label13.TabIndex = 83
        Me.Label13.Text = ResourceStrings.gtr(136303245)
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.White
        Me.GroupBox11.Controls.Add(Me.EighthButton)
        Me.GroupBox11.Controls.Add(Me.TextBox9)
        Me.GroupBox11.Controls.Add(Me.TextBox10)
        Me.GroupBox11.Controls.Add(Me.Label14)
        Me.GroupBox11.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox11.Location = New System.Drawing.Point(40, 176)
        Me.GroupBox11.Name = ResourceStrings.gtr(136311620)
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox11.Size = New System.Drawing.Size(400, 97)
        Me.GroupBox11.TabIndex = 144
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = ResourceStrings.gtr(136311530)
        '
        'EighthButton
        '
        Me.EighthButton.BackColor = System.Drawing.Color.White
        Me.EighthButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.EighthButton.FlatAppearance.BorderSize = 0
        Me.EighthButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EighthButton.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EighthButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.EighthButton.Location = New System.Drawing.Point(16, 19)
        Me.EighthButton.Name = ResourceStrings.gtr(136311314)
        Me.EighthButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EighthButton.Size = New System.Drawing.Size(80, 29)
        Me.EighthButton.TabIndex = 80
        Me.EighthButton.Text = ResourceStrings.gtr(136311298)
        Me.EighthButton.UseVisualStyleBackColor = False
        '
        'TextBox9
        '
        Me.TextBox9.AcceptsReturn = True
        Me.TextBox9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox9.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox9.Location = New System.Drawing.Point(130, 57)
        Me.TextBox9.MaxLength = 0
        Me.TextBox9.Name = ResourceStrings.gtr(136311351)
        Me.TextBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox9.Size = New System.Drawing.Size(233, 23)
        Me.TextBox9.TabIndex = 78
        '
        'TextBox10
        '
        Me.TextBox10.AcceptsReturn = True
        Me.TextBox10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox10.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox10.Location = New System.Drawing.Point(130, 24)
        Me.TextBox10.MaxLength = 0
        Me.TextBox10.Name = ResourceStrings.gtr(136310832)
        Me.TextBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox10.Size = New System.Drawing.Size(233, 23)
        Me.TextBox10.TabIndex = 77
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(16, 59)
        Me.Label14.Name = ResourceStrings.gtr(136311604)
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(49, 21)
        Me.Label14.TabIndex = 79
        Me.Label14.Tag = ResourceStrings.gtr(136311779)
        Me.Label14.Text = ResourceStrings.gtr(136311682)
        '
        'DatabaseToolForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1234, 661)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.OutputTextBox)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.PathLabel)
        Me.Controls.Add(Me.ServerLabel)
        Me.Controls.Add(Me.DatabaseLabel)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font(ResourceStrings.gtr(136308346), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject(ResourceStrings.gtr(136308328)), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximizeBox = False
        Me.Name = ResourceStrings.gtr(136303347)
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ResourceStrings.gtr(136303120)
        Me.MainPanel.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    Friend WithEvents ThirdButton As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents FourthButton As System.Windows.Forms.Button
    Friend WithEvents FifthButton As System.Windows.Forms.Button
    Friend WithEvents SixthButton As System.Windows.Forms.Button
    Friend WithEvents SeventhButton As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents EighthButton As System.Windows.Forms.Button
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label

End Class
