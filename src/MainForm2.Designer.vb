Partial Friend NotInheritable Class MainForm2
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm2))
		Me.HelpToolTip = New System.Windows.Forms.ToolTip(Me.Components)
		Me.SourceGroupBox = New System.Windows.Forms.GroupBox
		Me._dLicense_0 = New System.Windows.Forms.Button
		Me.SourceTextBox = New System.Windows.Forms.TextBox
		Me.TargetTextBox = New System.Windows.Forms.TextBox
		Me.SourceLabel = New System.Windows.Forms.Label
		Me.OptionsGroupBox = New System.Windows.Forms.GroupBox
		Me.FirstOptionButton = New System.Windows.Forms.RadioButton
		Me.SecondOptionButton = New System.Windows.Forms.RadioButton
		Me.txtRenewDayCount = New System.Windows.Forms.TextBox
		Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
		Me.ResultLabel = New System.Windows.Forms.Label
		Me.StatusLabel = New System.Windows.Forms.Label
		Me.HintLabel = New System.Windows.Forms.Label
		Me.NoteLabel = New System.Windows.Forms.Label
		Me.Panel = New System.Windows.Forms.Panel
		Me.Button1 = New System.Windows.Forms.Button
		Me.Button2 = New System.Windows.Forms.Button
		Me.Button3 = New System.Windows.Forms.Button
		Me.CheckBox1 = New System.Windows.Forms.CheckBox
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.TextBox1 = New System.Windows.Forms.TextBox
		Me.TextBox2 = New System.Windows.Forms.TextBox
		Me.TextBox3 = New System.Windows.Forms.TextBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.CheckBox2 = New System.Windows.Forms.CheckBox
		Me.CheckBox3 = New System.Windows.Forms.CheckBox
		Me.CheckBox4 = New System.Windows.Forms.CheckBox
		Me.CheckBox5 = New System.Windows.Forms.CheckBox
		Me.CheckBox6 = New System.Windows.Forms.CheckBox
		Me.CheckBox7 = New System.Windows.Forms.CheckBox
		Me.CheckBox8 = New System.Windows.Forms.CheckBox
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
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
		Me.GroupBox4 = New System.Windows.Forms.GroupBox
		Me.CheckBox21 = New System.Windows.Forms.CheckBox
		Me.CheckBox22 = New System.Windows.Forms.CheckBox
		Me.CheckBox23 = New System.Windows.Forms.CheckBox
		Me.CheckBox24 = New System.Windows.Forms.CheckBox
		Me.GroupBox5 = New System.Windows.Forms.GroupBox
		Me.CheckBox25 = New System.Windows.Forms.CheckBox
		Me.CheckBox26 = New System.Windows.Forms.CheckBox
		Me.CheckBox27 = New System.Windows.Forms.CheckBox
		Me.GroupBox6 = New System.Windows.Forms.GroupBox
		Me.CheckBox28 = New System.Windows.Forms.CheckBox
		Me.CheckBox29 = New System.Windows.Forms.CheckBox
		Me.CheckBox30 = New System.Windows.Forms.CheckBox
		Me.GroupBox7 = New System.Windows.Forms.GroupBox
		Me.TextBox4 = New System.Windows.Forms.TextBox
		Me.TextBox5 = New System.Windows.Forms.TextBox
		Me.TextBox6 = New System.Windows.Forms.TextBox
		Me.TextBox7 = New System.Windows.Forms.TextBox
		Me.TextBox8 = New System.Windows.Forms.TextBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.GroupBox8 = New System.Windows.Forms.GroupBox
		Me.ComboBox1 = New System.Windows.Forms.ComboBox
		Me.ComboBox2 = New System.Windows.Forms.ComboBox
		Me.ComboBox3 = New System.Windows.Forms.ComboBox
		Me.ComboBox4 = New System.Windows.Forms.ComboBox
		Me.ComboBox5 = New System.Windows.Forms.ComboBox
		Me.Button4 = New System.Windows.Forms.Button
		Me.Button5 = New System.Windows.Forms.Button
		Me.Button6 = New System.Windows.Forms.Button
		Me.Button7 = New System.Windows.Forms.Button
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.GroupBox9 = New System.Windows.Forms.GroupBox
		Me.CheckBox31 = New System.Windows.Forms.CheckBox
		Me.CheckBox32 = New System.Windows.Forms.CheckBox
		Me.SourceGroupBox.SuspendLayout()
		Me.OptionsGroupBox.SuspendLayout()
		Me.Panel.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		Me.GroupBox4.SuspendLayout()
		Me.GroupBox5.SuspendLayout()
		Me.GroupBox6.SuspendLayout()
		Me.GroupBox7.SuspendLayout()
		Me.GroupBox8.SuspendLayout()
		Me.GroupBox9.SuspendLayout()
		Me.SuspendLayout()
		'
		'SourceGroupBox
		'
		Me.SourceGroupBox.BackColor = System.Drawing.Color.White
		Me.SourceGroupBox.Controls.Add(Me._dLicense_0)
		Me.SourceGroupBox.Controls.Add(Me.SourceTextBox)
		Me.SourceGroupBox.Controls.Add(Me.TargetTextBox)
		Me.SourceGroupBox.Controls.Add(Me.SourceLabel)
		Me.SourceGroupBox.Font = New System.Drawing.Font(ResourceStrings.gtr(136311332), 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SourceGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SourceGroupBox.Location = New System.Drawing.Point(40, 176)
		Me.SourceGroupBox.Name = ResourceStrings.gtr(136311620)
		Me.SourceGroupBox.Padding = New System.Windows.Forms.Padding(0)
		Me.SourceGroupBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SourceGroupBox.Size = New System.Drawing.Size(400, 98)
		Me.SourceGroupBox.TabIndex = 75
		Me.SourceGroupBox.TabStop = False
		Me.SourceGroupBox.Text = ResourceStrings.gtr(136311530)
		'
		'_dLicense_0
		'
		Me._dLicense_0.BackColor = System.Drawing.Color.White
		Me._dLicense_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._dLicense_0.FlatAppearance.BorderSize = 0
		Me._dLicense_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._dLicense_0.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._dLicense_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
		Me._dLicense_0.Location = New System.Drawing.Point(8, 18)
		Me._dLicense_0.Name = ResourceStrings.gtr(136311314)
		Me._dLicense_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._dLicense_0.Size = New System.Drawing.Size(80, 29)
		Me._dLicense_0.TabIndex = 80
		Me._dLicense_0.Text = ResourceStrings.gtr(136311298)
		Me._dLicense_0.UseVisualStyleBackColor = False
		'
		'SourceTextBox
		'
		Me.SourceTextBox.AcceptsReturn = True
		Me.SourceTextBox.BackColor = System.Drawing.SystemColors.Window
		Me.SourceTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SourceTextBox.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SourceTextBox.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SourceTextBox.Location = New System.Drawing.Point(130, 57)
		Me.SourceTextBox.MaxLength = 0
		Me.SourceTextBox.Name = ResourceStrings.gtr(136311351)
		Me.SourceTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SourceTextBox.Size = New System.Drawing.Size(209, 23)
		Me.SourceTextBox.TabIndex = 78
		'
		'TargetTextBox
		'
		Me.TargetTextBox.AcceptsReturn = True
		Me.TargetTextBox.BackColor = System.Drawing.SystemColors.Window
		Me.TargetTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TargetTextBox.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TargetTextBox.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TargetTextBox.Location = New System.Drawing.Point(130, 24)
		Me.TargetTextBox.MaxLength = 0
		Me.TargetTextBox.Name = ResourceStrings.gtr(136310832)
		Me.TargetTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TargetTextBox.Size = New System.Drawing.Size(209, 23)
		Me.TargetTextBox.TabIndex = 77
		'
		'SourceLabel
		'
		Me.SourceLabel.BackColor = System.Drawing.Color.Transparent
		Me.SourceLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.SourceLabel.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SourceLabel.ForeColor = System.Drawing.Color.Black
		Me.SourceLabel.Location = New System.Drawing.Point(24, 60)
		Me.SourceLabel.Name = ResourceStrings.gtr(136311604)
		Me.SourceLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SourceLabel.Size = New System.Drawing.Size(49, 21)
		Me.SourceLabel.TabIndex = 79
		Me.SourceLabel.Tag = ResourceStrings.gtr(136311779)
		Me.SourceLabel.Text = ResourceStrings.gtr(136311682)
		'
		'OptionsGroupBox
		'
		Me.OptionsGroupBox.BackColor = System.Drawing.Color.White
		Me.OptionsGroupBox.Controls.Add(Me.FirstOptionButton)
		Me.OptionsGroupBox.Controls.Add(Me.SecondOptionButton)
		Me.OptionsGroupBox.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OptionsGroupBox.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptionsGroupBox.Location = New System.Drawing.Point(40, 280)
		Me.OptionsGroupBox.Name = ResourceStrings.gtr(136311384)
		Me.OptionsGroupBox.Padding = New System.Windows.Forms.Padding(0)
		Me.OptionsGroupBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptionsGroupBox.Size = New System.Drawing.Size(400, 57)
		Me.OptionsGroupBox.TabIndex = 71
		Me.OptionsGroupBox.TabStop = False
		Me.OptionsGroupBox.Text = ResourceStrings.gtr(136311373)
		'
		'FirstOptionButton
		'
		Me.FirstOptionButton.BackColor = System.Drawing.Color.White
		Me.FirstOptionButton.Cursor = System.Windows.Forms.Cursors.Default
		Me.FirstOptionButton.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FirstOptionButton.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FirstOptionButton.Location = New System.Drawing.Point(24, 24)
		Me.FirstOptionButton.Name = ResourceStrings.gtr(136314249)
		Me.FirstOptionButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FirstOptionButton.Size = New System.Drawing.Size(80, 20)
		Me.FirstOptionButton.TabIndex = 73
		Me.FirstOptionButton.TabStop = True
		Me.FirstOptionButton.Text = ResourceStrings.gtr(136314303)
		Me.FirstOptionButton.UseVisualStyleBackColor = False
		'
		'SecondOptionButton
		'
		Me.SecondOptionButton.BackColor = System.Drawing.Color.White
		Me.SecondOptionButton.Cursor = System.Windows.Forms.Cursors.Default
		Me.SecondOptionButton.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SecondOptionButton.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SecondOptionButton.Location = New System.Drawing.Point(104, 24)
		Me.SecondOptionButton.Name = ResourceStrings.gtr(136311397)
		Me.SecondOptionButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SecondOptionButton.Size = New System.Drawing.Size(80, 20)
		Me.SecondOptionButton.TabIndex = 72
		Me.SecondOptionButton.TabStop = True
		Me.SecondOptionButton.Text = ResourceStrings.gtr(136314267)
		Me.SecondOptionButton.UseVisualStyleBackColor = False
		'
		'txtRenewDayCount
		'
		Me.txtRenewDayCount.AcceptsReturn = True
		Me.txtRenewDayCount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.txtRenewDayCount.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRenewDayCount.Font = New System.Drawing.Font(ResourceStrings.gtr(136311332), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRenewDayCount.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRenewDayCount.Location = New System.Drawing.Point(1056, 9)
		Me.txtRenewDayCount.MaxLength = 0
		Me.txtRenewDayCount.Name = ResourceStrings.gtr(136300288)
		Me.txtRenewDayCount.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRenewDayCount.Size = New System.Drawing.Size(89, 20)
		Me.txtRenewDayCount.TabIndex = 0
		Me.txtRenewDayCount.Visible = False
		'
		'ResultLabel
		'
		Me.ResultLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.ResultLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ResultLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.ResultLabel.Font = New System.Drawing.Font(ResourceStrings.gtr(136311332), 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ResultLabel.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ResultLabel.Location = New System.Drawing.Point(959, 9)
		Me.ResultLabel.Name = ResourceStrings.gtr(136300187)
		Me.ResultLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ResultLabel.Size = New System.Drawing.Size(17, 17)
		Me.ResultLabel.TabIndex = 4
		Me.ResultLabel.Tag = ResourceStrings.gtr(136300382)
		Me.ResultLabel.Visible = False
		'
		'StatusLabel
		'
		Me.StatusLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.StatusLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.StatusLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.StatusLabel.Font = New System.Drawing.Font(ResourceStrings.gtr(136311332), 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.StatusLabel.ForeColor = System.Drawing.SystemColors.WindowText
		Me.StatusLabel.Location = New System.Drawing.Point(975, 9)
		Me.StatusLabel.Name = ResourceStrings.gtr(136300403)
		Me.StatusLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StatusLabel.Size = New System.Drawing.Size(17, 17)
		Me.StatusLabel.TabIndex = 3
		Me.StatusLabel.Tag = ResourceStrings.gtr(136300382)
		Me.StatusLabel.Visible = False
		'
		'HintLabel
		'
		Me.HintLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.HintLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.HintLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.HintLabel.Font = New System.Drawing.Font(ResourceStrings.gtr(136311332), 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.HintLabel.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HintLabel.Location = New System.Drawing.Point(991, 9)
		Me.HintLabel.Name = ResourceStrings.gtr(136300362)
		Me.HintLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HintLabel.Size = New System.Drawing.Size(17, 17)
		Me.HintLabel.TabIndex = 2
		Me.HintLabel.Tag = ResourceStrings.gtr(136300382)
		Me.HintLabel.Visible = False
		'
		'NoteLabel
		'
		Me.NoteLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.NoteLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.NoteLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.NoteLabel.Font = New System.Drawing.Font(ResourceStrings.gtr(136311332), 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.NoteLabel.ForeColor = System.Drawing.SystemColors.WindowText
		Me.NoteLabel.Location = New System.Drawing.Point(1007, 9)
		Me.NoteLabel.Name = ResourceStrings.gtr(136300340)
		Me.NoteLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.NoteLabel.Size = New System.Drawing.Size(17, 17)
		Me.NoteLabel.TabIndex = 1
		Me.NoteLabel.Tag = ResourceStrings.gtr(136300382)
		Me.NoteLabel.Visible = False
		'
		'Panel
		'
		Me.Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
		Me.Panel.CausesValidation = False
		Me.Panel.Controls.Add(Me.Button1)
		Me.Panel.Controls.Add(Me.Button2)
		Me.Panel.Controls.Add(Me.Button3)
		Me.Panel.Controls.Add(Me.CheckBox1)
		Me.Panel.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.Panel.Location = New System.Drawing.Point(0, 592)
		Me.Panel.Name = ResourceStrings.gtr(136308258)
		Me.Panel.Size = New System.Drawing.Size(1234, 69)
		Me.Panel.TabIndex = 92
		'
		'Button1
		'
		Me.Button1.FlatAppearance.BorderSize = 0
		Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button1.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 11.25!)
		Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
		Me.Button1.Image = ImageResources.Bitmap39
		Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Button1.Location = New System.Drawing.Point(322, 10)
		Me.Button1.Name = ResourceStrings.gtr(136308311)
		Me.Button1.Size = New System.Drawing.Size(150, 46)
		Me.Button1.TabIndex = 123
		Me.Button1.Text = ResourceStrings.gtr(136308294)
		Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
		Me.Button1.UseVisualStyleBackColor = True
		'
		'Button2
		'
		Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
		Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button2.FlatAppearance.BorderSize = 0
		Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button2.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
		Me.Button2.Image = ImageResources.Bitmap43
		Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Button2.Location = New System.Drawing.Point(10, 10)
		Me.Button2.Name = ResourceStrings.gtr(136313984)
		Me.Button2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button2.Size = New System.Drawing.Size(150, 46)
		Me.Button2.TabIndex = 68
		Me.Button2.Text = ResourceStrings.gtr(136314032)
		Me.Button2.UseVisualStyleBackColor = False
		'
		'Button3
		'
		Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
		Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button3.FlatAppearance.BorderSize = 0
		Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button3.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
		Me.Button3.Image = CType(resources.GetObject(ResourceStrings.gtr(136314021)), System.Drawing.Image)
		Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Button3.Location = New System.Drawing.Point(166, 10)
		Me.Button3.Name = ResourceStrings.gtr(136314061)
		Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button3.Size = New System.Drawing.Size(150, 46)
		Me.Button3.TabIndex = 67
		Me.Button3.Text = ResourceStrings.gtr(136314111)
		Me.Button3.UseVisualStyleBackColor = False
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
		Me.GroupBox1.Controls.Add(Me.TextBox1)
		Me.GroupBox1.Controls.Add(Me.TextBox2)
		Me.GroupBox1.Controls.Add(Me.TextBox3)
		Me.GroupBox1.Controls.Add(Me.Label1)
		Me.GroupBox1.Controls.Add(Me.Label2)
		Me.GroupBox1.Controls.Add(Me.Label3)
		Me.GroupBox1.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox1.Location = New System.Drawing.Point(40, 40)
		Me.GroupBox1.Name = ResourceStrings.gtr(136314760)
		Me.GroupBox1.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox1.Size = New System.Drawing.Size(400, 130)
		Me.GroupBox1.TabIndex = 128
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = ResourceStrings.gtr(136310799)
		'
		'TextBox1
		'
		Me.TextBox1.AcceptsReturn = True
		Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox1.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox1.Location = New System.Drawing.Point(80, 24)
		Me.TextBox1.MaxLength = 0
		Me.TextBox1.Name = ResourceStrings.gtr(136311711)
		Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox1.Size = New System.Drawing.Size(233, 16)
		Me.TextBox1.TabIndex = 78
		'
		'TextBox2
		'
		Me.TextBox2.AcceptsReturn = True
		Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox2.Location = New System.Drawing.Point(80, 90)
		Me.TextBox2.MaxLength = 0
		Me.TextBox2.Name = ResourceStrings.gtr(136311651)
		Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox2.Size = New System.Drawing.Size(233, 16)
		Me.TextBox2.TabIndex = 77
		'
		'TextBox3
		'
		Me.TextBox3.AcceptsReturn = True
		Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox3.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox3.Location = New System.Drawing.Point(80, 57)
		Me.TextBox3.MaxLength = 0
		Me.TextBox3.Name = ResourceStrings.gtr(136310900)
		Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox3.Size = New System.Drawing.Size(233, 16)
		Me.TextBox3.TabIndex = 76
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.Black
		Me.Label1.Location = New System.Drawing.Point(16, 93)
		Me.Label1.Name = ResourceStrings.gtr(136304371)
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(49, 17)
		Me.Label1.TabIndex = 81
		Me.Label1.Text = ResourceStrings.gtr(136304354)
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.Black
		Me.Label2.Location = New System.Drawing.Point(16, 27)
		Me.Label2.Name = ResourceStrings.gtr(136311788)
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(57, 21)
		Me.Label2.TabIndex = 80
		Me.Label2.Tag = ResourceStrings.gtr(136311779)
		Me.Label2.Text = ResourceStrings.gtr(136311779)
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.Color.Black
		Me.Label3.Location = New System.Drawing.Point(16, 60)
		Me.Label3.Name = ResourceStrings.gtr(136311568)
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(49, 17)
		Me.Label3.TabIndex = 79
		Me.Label3.Text = ResourceStrings.gtr(136311503)
		'
		'GroupBox2
		'
		Me.GroupBox2.BackColor = System.Drawing.Color.White
		Me.GroupBox2.Controls.Add(Me.CheckBox2)
		Me.GroupBox2.Controls.Add(Me.CheckBox3)
		Me.GroupBox2.Controls.Add(Me.CheckBox4)
		Me.GroupBox2.Controls.Add(Me.CheckBox5)
		Me.GroupBox2.Controls.Add(Me.CheckBox6)
		Me.GroupBox2.Controls.Add(Me.CheckBox7)
		Me.GroupBox2.Controls.Add(Me.CheckBox8)
		Me.GroupBox2.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
		Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox2.Location = New System.Drawing.Point(446, 184)
		Me.GroupBox2.Name = ResourceStrings.gtr(136313044)
		Me.GroupBox2.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox2.Size = New System.Drawing.Size(400, 104)
		Me.GroupBox2.TabIndex = 133
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = ResourceStrings.gtr(136313033)
		'
		'CheckBox2
		'
		Me.CheckBox2.BackColor = System.Drawing.Color.White
		Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckBox2.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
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
		Me.CheckBox3.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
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
		Me.CheckBox4.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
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
		Me.CheckBox5.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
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
		Me.CheckBox6.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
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
		Me.CheckBox7.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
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
		Me.CheckBox8.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
		Me.CheckBox8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckBox8.Location = New System.Drawing.Point(112, 63)
		Me.CheckBox8.Name = ResourceStrings.gtr(136313777)
		Me.CheckBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox8.Size = New System.Drawing.Size(81, 23)
		Me.CheckBox8.TabIndex = 45
		Me.CheckBox8.Text = ResourceStrings.gtr(136313763)
		Me.CheckBox8.UseVisualStyleBackColor = False
		'
		'GroupBox3
		'
		Me.GroupBox3.BackColor = System.Drawing.Color.White
		Me.GroupBox3.Controls.Add(Me.CheckBox9)
		Me.GroupBox3.Controls.Add(Me.CheckBox10)
		Me.GroupBox3.Controls.Add(Me.CheckBox11)
		Me.GroupBox3.Controls.Add(Me.CheckBox12)
		Me.GroupBox3.Controls.Add(Me.CheckBox13)
		Me.GroupBox3.Controls.Add(Me.CheckBox14)
		Me.GroupBox3.Controls.Add(Me.CheckBox15)
		Me.GroupBox3.Controls.Add(Me.CheckBox16)
		Me.GroupBox3.Controls.Add(Me.CheckBox17)
		Me.GroupBox3.Controls.Add(Me.CheckBox18)
		Me.GroupBox3.Controls.Add(Me.CheckBox19)
		Me.GroupBox3.Controls.Add(Me.CheckBox20)
		Me.GroupBox3.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
		Me.GroupBox3.ForeColor = System.Drawing.Color.Black
		Me.GroupBox3.Location = New System.Drawing.Point(446, 40)
		Me.GroupBox3.Name = ResourceStrings.gtr(136307884)
		Me.GroupBox3.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox3.Size = New System.Drawing.Size(400, 138)
		Me.GroupBox3.TabIndex = 132
		Me.GroupBox3.TabStop = False
		Me.GroupBox3.Text = ResourceStrings.gtr(136313810)
		'
		'CheckBox9
		'
		Me.CheckBox9.BackColor = System.Drawing.Color.White
		Me.CheckBox9.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckBox9.FlatAppearance.BorderSize = 0
		Me.CheckBox9.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me.CheckBox10.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me.CheckBox11.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me.CheckBox12.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me.CheckBox13.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me.CheckBox14.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me.CheckBox15.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me.CheckBox16.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me.CheckBox17.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me.CheckBox18.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me.CheckBox19.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me.CheckBox20.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox20.ForeColor = System.Drawing.Color.Black
		Me.CheckBox20.Location = New System.Drawing.Point(304, 96)
		Me.CheckBox20.Name = ResourceStrings.gtr(136313386)
		Me.CheckBox20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox20.Size = New System.Drawing.Size(90, 27)
		Me.CheckBox20.TabIndex = 32
		Me.CheckBox20.Text = ResourceStrings.gtr(136313430)
		Me.CheckBox20.UseVisualStyleBackColor = False
		'
		'GroupBox4
		'
		Me.GroupBox4.BackColor = System.Drawing.Color.White
		Me.GroupBox4.Controls.Add(Me.CheckBox21)
		Me.GroupBox4.Controls.Add(Me.CheckBox22)
		Me.GroupBox4.Controls.Add(Me.CheckBox23)
		Me.GroupBox4.Controls.Add(Me.CheckBox24)
		Me.GroupBox4.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox4.Location = New System.Drawing.Point(446, 444)
		Me.GroupBox4.Name = ResourceStrings.gtr(136313413)
		Me.GroupBox4.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox4.Size = New System.Drawing.Size(400, 69)
		Me.GroupBox4.TabIndex = 131
		Me.GroupBox4.TabStop = False
		Me.GroupBox4.Text = ResourceStrings.gtr(136313466)
		'
		'CheckBox21
		'
		Me.CheckBox21.BackColor = System.Drawing.Color.White
		Me.CheckBox21.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckBox21.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me.CheckBox22.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me.CheckBox23.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me.CheckBox24.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		'GroupBox5
		'
		Me.GroupBox5.BackColor = System.Drawing.Color.White
		Me.GroupBox5.Controls.Add(Me.CheckBox25)
		Me.GroupBox5.Controls.Add(Me.CheckBox26)
		Me.GroupBox5.Controls.Add(Me.CheckBox27)
		Me.GroupBox5.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox5.Location = New System.Drawing.Point(446, 369)
		Me.GroupBox5.Name = ResourceStrings.gtr(136299785)
		Me.GroupBox5.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox5.Size = New System.Drawing.Size(400, 69)
		Me.GroupBox5.TabIndex = 130
		Me.GroupBox5.TabStop = False
		Me.GroupBox5.Text = ResourceStrings.gtr(136299838)
		'
		'CheckBox25
		'
		Me.CheckBox25.BackColor = System.Drawing.Color.White
		Me.CheckBox25.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckBox25.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me.CheckBox26.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me.CheckBox27.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckBox27.Location = New System.Drawing.Point(192, 28)
		Me.CheckBox27.Name = ResourceStrings.gtr(136299882)
		Me.CheckBox27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox27.Size = New System.Drawing.Size(89, 20)
		Me.CheckBox27.TabIndex = 57
		Me.CheckBox27.Text = ResourceStrings.gtr(136299673)
		Me.CheckBox27.UseVisualStyleBackColor = False
		'
		'GroupBox6
		'
		Me.GroupBox6.BackColor = System.Drawing.Color.White
		Me.GroupBox6.Controls.Add(Me.CheckBox28)
		Me.GroupBox6.Controls.Add(Me.CheckBox29)
		Me.GroupBox6.Controls.Add(Me.CheckBox30)
		Me.GroupBox6.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox6.Location = New System.Drawing.Point(446, 294)
		Me.GroupBox6.Name = ResourceStrings.gtr(136299662)
		Me.GroupBox6.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox6.Size = New System.Drawing.Size(400, 69)
		Me.GroupBox6.TabIndex = 129
		Me.GroupBox6.TabStop = False
		Me.GroupBox6.Text = ResourceStrings.gtr(136299651)
		'
		'CheckBox28
		'
		Me.CheckBox28.BackColor = System.Drawing.Color.White
		Me.CheckBox28.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckBox28.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me.CheckBox29.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me.CheckBox30.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckBox30.Location = New System.Drawing.Point(192, 28)
		Me.CheckBox30.Name = ResourceStrings.gtr(136299757)
		Me.CheckBox30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox30.Size = New System.Drawing.Size(89, 20)
		Me.CheckBox30.TabIndex = 53
		Me.CheckBox30.Text = ResourceStrings.gtr(136299548)
		Me.CheckBox30.UseVisualStyleBackColor = False
		'
		'GroupBox7
		'
		Me.GroupBox7.BackColor = System.Drawing.Color.White
		Me.GroupBox7.Controls.Add(Me.TextBox4)
		Me.GroupBox7.Controls.Add(Me.TextBox5)
		Me.GroupBox7.Controls.Add(Me.TextBox6)
		Me.GroupBox7.Controls.Add(Me.TextBox7)
		Me.GroupBox7.Controls.Add(Me.TextBox8)
		Me.GroupBox7.Controls.Add(Me.Label4)
		Me.GroupBox7.Controls.Add(Me.Label5)
		Me.GroupBox7.Controls.Add(Me.Label6)
		Me.GroupBox7.Controls.Add(Me.Label7)
		Me.GroupBox7.Controls.Add(Me.Label8)
		Me.GroupBox7.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
		Me.GroupBox7.ForeColor = System.Drawing.Color.Black
		Me.GroupBox7.Location = New System.Drawing.Point(852, 260)
		Me.GroupBox7.Name = ResourceStrings.gtr(136313121)
		Me.GroupBox7.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox7.Size = New System.Drawing.Size(330, 225)
		Me.GroupBox7.TabIndex = 136
		Me.GroupBox7.TabStop = False
		Me.GroupBox7.Text = ResourceStrings.gtr(136313174)
		'
		'TextBox4
		'
		Me.TextBox4.AcceptsReturn = True
		Me.TextBox4.BackColor = System.Drawing.Color.White
		Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox4.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
		Me.TextBox4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox4.Location = New System.Drawing.Point(88, 43)
		Me.TextBox4.MaxLength = 0
		Me.TextBox4.Name = ResourceStrings.gtr(136313158)
		Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox4.Size = New System.Drawing.Size(209, 16)
		Me.TextBox4.TabIndex = 10
		'
		'TextBox5
		'
		Me.TextBox5.AcceptsReturn = True
		Me.TextBox5.BackColor = System.Drawing.Color.White
		Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox5.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
		Me.TextBox5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox5.Location = New System.Drawing.Point(88, 76)
		Me.TextBox5.MaxLength = 0
		Me.TextBox5.Name = ResourceStrings.gtr(136313202)
		Me.TextBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox5.Size = New System.Drawing.Size(209, 16)
		Me.TextBox5.TabIndex = 9
		'
		'TextBox6
		'
		Me.TextBox6.AcceptsReturn = True
		Me.TextBox6.BackColor = System.Drawing.Color.White
		Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox6.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
		Me.TextBox6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox6.Location = New System.Drawing.Point(88, 109)
		Me.TextBox6.MaxLength = 0
		Me.TextBox6.Name = ResourceStrings.gtr(136312989)
		Me.TextBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox6.Size = New System.Drawing.Size(209, 16)
		Me.TextBox6.TabIndex = 8
		'
		'TextBox7
		'
		Me.TextBox7.AcceptsReturn = True
		Me.TextBox7.BackColor = System.Drawing.Color.White
		Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox7.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
		Me.TextBox7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox7.Location = New System.Drawing.Point(88, 142)
		Me.TextBox7.MaxLength = 0
		Me.TextBox7.Name = ResourceStrings.gtr(136312969)
		Me.TextBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox7.Size = New System.Drawing.Size(209, 16)
		Me.TextBox7.TabIndex = 7
		'
		'TextBox8
		'
		Me.TextBox8.AcceptsReturn = True
		Me.TextBox8.BackColor = System.Drawing.Color.White
		Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox8.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
		Me.TextBox8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBox8.Location = New System.Drawing.Point(88, 175)
		Me.TextBox8.MaxLength = 0
		Me.TextBox8.Name = ResourceStrings.gtr(136313014)
		Me.TextBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox8.Size = New System.Drawing.Size(209, 16)
		Me.TextBox8.TabIndex = 6
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.Transparent
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.Color.Black
		Me.Label4.Location = New System.Drawing.Point(17, 177)
		Me.Label4.Name = ResourceStrings.gtr(136308577)
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(41, 23)
		Me.Label4.TabIndex = 15
		Me.Label4.Text = ResourceStrings.gtr(136308029)
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.Transparent
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
		Me.Label5.ForeColor = System.Drawing.Color.Black
		Me.Label5.Location = New System.Drawing.Point(16, 78)
		Me.Label5.Name = ResourceStrings.gtr(136308409)
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(57, 23)
		Me.Label5.TabIndex = 14
		Me.Label5.Text = ResourceStrings.gtr(136308200)
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.Transparent
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
		Me.Label6.ForeColor = System.Drawing.Color.Black
		Me.Label6.Location = New System.Drawing.Point(16, 45)
		Me.Label6.Name = ResourceStrings.gtr(136307924)
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(65, 23)
		Me.Label6.TabIndex = 13
		Me.Label6.Text = ResourceStrings.gtr(136308217)
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.Transparent
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
		Me.Label7.ForeColor = System.Drawing.Color.Black
		Me.Label7.Location = New System.Drawing.Point(16, 144)
		Me.Label7.Name = ResourceStrings.gtr(136313968)
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(65, 23)
		Me.Label7.TabIndex = 12
		Me.Label7.Text = ResourceStrings.gtr(136307981)
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.Color.Transparent
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
		Me.Label8.ForeColor = System.Drawing.Color.Black
		Me.Label8.Location = New System.Drawing.Point(17, 111)
		Me.Label8.Name = ResourceStrings.gtr(136312998)
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(57, 23)
		Me.Label8.TabIndex = 11
		Me.Label8.Text = ResourceStrings.gtr(136307998)
		'
		'GroupBox8
		'
		Me.GroupBox8.BackColor = System.Drawing.Color.White
		Me.GroupBox8.Controls.Add(Me.ComboBox1)
		Me.GroupBox8.Controls.Add(Me.ComboBox2)
		Me.GroupBox8.Controls.Add(Me.ComboBox3)
		Me.GroupBox8.Controls.Add(Me.ComboBox4)
		Me.GroupBox8.Controls.Add(Me.ComboBox5)
		Me.GroupBox8.Controls.Add(Me.Button4)
		Me.GroupBox8.Controls.Add(Me.Button5)
		Me.GroupBox8.Controls.Add(Me.Button6)
		Me.GroupBox8.Controls.Add(Me.Button7)
		Me.GroupBox8.Controls.Add(Me.Label9)
		Me.GroupBox8.Controls.Add(Me.Label10)
		Me.GroupBox8.Controls.Add(Me.Label11)
		Me.GroupBox8.Controls.Add(Me.Label12)
		Me.GroupBox8.Controls.Add(Me.Label13)
		Me.GroupBox8.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
		Me.GroupBox8.ForeColor = System.Drawing.Color.Black
		Me.GroupBox8.Location = New System.Drawing.Point(852, 40)
		Me.GroupBox8.Name = ResourceStrings.gtr(136314285)
		Me.GroupBox8.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox8.Size = New System.Drawing.Size(330, 214)
		Me.GroupBox8.TabIndex = 135
		Me.GroupBox8.TabStop = False
		Me.GroupBox8.Text = ResourceStrings.gtr(136300162)
		'
		'ComboBox1
		'
		Me.ComboBox1.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBox1.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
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
		Me.ComboBox2.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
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
		Me.ComboBox3.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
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
		Me.ComboBox4.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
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
		Me.ComboBox5.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!)
		Me.ComboBox5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBox5.Location = New System.Drawing.Point(88, 98)
		Me.ComboBox5.Name = ResourceStrings.gtr(136314159)
		Me.ComboBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBox5.Size = New System.Drawing.Size(137, 23)
		Me.ComboBox5.TabIndex = 21
		'
		'Button4
		'
		Me.Button4.BackColor = System.Drawing.Color.White
		Me.Button4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button4.FlatAppearance.BorderSize = 0
		Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button4.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
		Me.Button4.Location = New System.Drawing.Point(243, 27)
		Me.Button4.Name = ResourceStrings.gtr(136314113)
		Me.Button4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button4.Size = New System.Drawing.Size(80, 29)
		Me.Button4.TabIndex = 20
		Me.Button4.Text = ResourceStrings.gtr(136314362)
		Me.Button4.UseVisualStyleBackColor = False
		'
		'Button5
		'
		Me.Button5.BackColor = System.Drawing.Color.White
		Me.Button5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button5.FlatAppearance.BorderSize = 0
		Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button5.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
		Me.Button5.Location = New System.Drawing.Point(243, 61)
		Me.Button5.Name = ResourceStrings.gtr(136314132)
		Me.Button5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button5.Size = New System.Drawing.Size(80, 29)
		Me.Button5.TabIndex = 19
		Me.Button5.Text = ResourceStrings.gtr(136314362)
		Me.Button5.UseVisualStyleBackColor = False
		'
		'Button6
		'
		Me.Button6.BackColor = System.Drawing.Color.White
		Me.Button6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button6.FlatAppearance.BorderSize = 0
		Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button6.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
		Me.Button6.Location = New System.Drawing.Point(243, 126)
		Me.Button6.Name = ResourceStrings.gtr(136314349)
		Me.Button6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button6.Size = New System.Drawing.Size(80, 29)
		Me.Button6.TabIndex = 18
		Me.Button6.Text = ResourceStrings.gtr(136314362)
		Me.Button6.UseVisualStyleBackColor = False
		'
		'Button7
		'
		Me.Button7.BackColor = System.Drawing.Color.White
		Me.Button7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button7.FlatAppearance.BorderSize = 0
		Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button7.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
		Me.Button7.Location = New System.Drawing.Point(243, 159)
		Me.Button7.Name = ResourceStrings.gtr(136314312)
		Me.Button7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button7.Size = New System.Drawing.Size(80, 29)
		Me.Button7.TabIndex = 17
		Me.Button7.Text = ResourceStrings.gtr(136314362)
		Me.Button7.UseVisualStyleBackColor = False
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.Color.Transparent
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.Color.Black
		Me.Label9.Location = New System.Drawing.Point(17, 166)
		Me.Label9.Name = ResourceStrings.gtr(136308567)
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(41, 23)
		Me.Label9.TabIndex = 30
		Me.Label9.Text = ResourceStrings.gtr(136308029)
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.Transparent
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.Color.Black
		Me.Label10.Location = New System.Drawing.Point(16, 69)
		Me.Label10.Name = ResourceStrings.gtr(136308538)
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(57, 23)
		Me.Label10.TabIndex = 29
		Me.Label10.Text = ResourceStrings.gtr(136308200)
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.Color.Transparent
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.ForeColor = System.Drawing.Color.Black
		Me.Label11.Location = New System.Drawing.Point(16, 36)
		Me.Label11.Name = ResourceStrings.gtr(136314002)
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(65, 23)
		Me.Label11.TabIndex = 28
		Me.Label11.Text = ResourceStrings.gtr(136308217)
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.Color.Transparent
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.Color.Black
		Me.Label12.Location = New System.Drawing.Point(17, 136)
		Me.Label12.Name = ResourceStrings.gtr(136308709)
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(65, 23)
		Me.Label12.TabIndex = 27
		Me.Label12.Text = ResourceStrings.gtr(136307981)
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.Color.Transparent
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.ForeColor = System.Drawing.Color.Black
		Me.Label13.Location = New System.Drawing.Point(16, 103)
		Me.Label13.Name = ResourceStrings.gtr(136307727)
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(57, 23)
		Me.Label13.TabIndex = 26
		Me.Label13.Text = ResourceStrings.gtr(136307998)
		'
		'GroupBox9
		'
		Me.GroupBox9.BackColor = System.Drawing.Color.White
		Me.GroupBox9.Controls.Add(Me.CheckBox31)
		Me.GroupBox9.Controls.Add(Me.CheckBox32)
		Me.GroupBox9.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox9.Location = New System.Drawing.Point(852, 491)
		Me.GroupBox9.Name = ResourceStrings.gtr(136313916)
		Me.GroupBox9.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox9.Size = New System.Drawing.Size(330, 60)
		Me.GroupBox9.TabIndex = 137
		Me.GroupBox9.TabStop = False
		Me.GroupBox9.Text = ResourceStrings.gtr(136299538)
		'
		'CheckBox31
		'
		Me.CheckBox31.BackColor = System.Drawing.Color.White
		Me.CheckBox31.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckBox31.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
		Me.CheckBox32.Font = New System.Drawing.Font(ResourceStrings.gtr(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckBox32.Location = New System.Drawing.Point(16, 23)
		Me.CheckBox32.Name = ResourceStrings.gtr(136299606)
		Me.CheckBox32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox32.Size = New System.Drawing.Size(120, 20)
		Me.CheckBox32.TabIndex = 94
		Me.CheckBox32.Text = ResourceStrings.gtr(136299585)
		Me.CheckBox32.UseVisualStyleBackColor = False
		'
		'MainForm2
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(1234, 661)
		Me.Controls.Add(Me.GroupBox9)
		Me.Controls.Add(Me.GroupBox7)
		Me.Controls.Add(Me.GroupBox8)
		Me.Controls.Add(Me.GroupBox2)
		Me.Controls.Add(Me.GroupBox3)
		Me.Controls.Add(Me.GroupBox4)
		Me.Controls.Add(Me.GroupBox5)
		Me.Controls.Add(Me.GroupBox6)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.Panel)
		Me.Controls.Add(Me.SourceGroupBox)
		Me.Controls.Add(Me.OptionsGroupBox)
		Me.Controls.Add(Me.txtRenewDayCount)
		Me.Controls.Add(Me.ResultLabel)
		Me.Controls.Add(Me.StatusLabel)
		Me.Controls.Add(Me.HintLabel)
		Me.Controls.Add(Me.NoteLabel)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font(ResourceStrings.gtr(136308346), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject(ResourceStrings.gtr(136308328)), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 23)
		Me.MaximizeBox = False
		Me.Name = ResourceStrings.gtr(136302999)
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = ResourceStrings.gtr(136303030)
		Me.SourceGroupBox.ResumeLayout(False)
		Me.SourceGroupBox.PerformLayout()
		Me.OptionsGroupBox.ResumeLayout(False)
		Me.Panel.ResumeLayout(False)
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox3.ResumeLayout(False)
		Me.GroupBox4.ResumeLayout(False)
		Me.GroupBox5.ResumeLayout(False)
		Me.GroupBox6.ResumeLayout(False)
		Me.GroupBox7.ResumeLayout(False)
		Me.GroupBox7.PerformLayout()
		Me.GroupBox8.ResumeLayout(False)
		Me.GroupBox9.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
