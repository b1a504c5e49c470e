Partial Friend NotInheritable Class MainForm5
	Inherits System.Windows.Forms.Form

	Friend WithEvents StartupGroup As System.Windows.Forms.GroupBox
	Friend WithEvents RadioAuto As System.Windows.Forms.RadioButton
	Friend WithEvents RadioManual As System.Windows.Forms.RadioButton
	Friend WithEvents ServiceNameBox As System.Windows.Forms.TextBox
	Friend WithEvents DisplayNameBox As System.Windows.Forms.TextBox
	Friend WithEvents BinaryPathBox As System.Windows.Forms.TextBox
	Friend WithEvents AccountBox As System.Windows.Forms.TextBox
	Friend WithEvents NameLabel As System.Windows.Forms.Label
	Friend WithEvents StartupLabel As System.Windows.Forms.Label
	Friend WithEvents PathLabel As System.Windows.Forms.Label
	Friend WithEvents AccountLabel As System.Windows.Forms.Label
	Friend WithEvents PasswordLabel As System.Windows.Forms.Label
	Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
	Friend WithEvents StatusLabel As System.Windows.Forms.Label
	Friend WithEvents MainPanel As System.Windows.Forms.Panel
	Friend WithEvents FirstButton As System.Windows.Forms.Button
	Friend WithEvents SecondButton As System.Windows.Forms.Button
	Friend WithEvents ThirdButton As System.Windows.Forms.Button
	Friend WithEvents CheckBox01 As System.Windows.Forms.CheckBox
	Friend WithEvents TextBox01 As System.Windows.Forms.TextBox
	Friend WithEvents FourthButton As System.Windows.Forms.Button
	Friend WithEvents GroupBox01 As System.Windows.Forms.GroupBox
	Friend WithEvents TextBox02 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox03 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox04 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox05 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox06 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox07 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox08 As System.Windows.Forms.TextBox
	Friend WithEvents Label01 As System.Windows.Forms.Label
	Friend WithEvents Label02 As System.Windows.Forms.Label
	Friend WithEvents Label03 As System.Windows.Forms.Label
	Friend WithEvents Label04 As System.Windows.Forms.Label
	Friend WithEvents Label05 As System.Windows.Forms.Label
	Friend WithEvents Label06 As System.Windows.Forms.Label
	Friend WithEvents Label07 As System.Windows.Forms.Label
	Friend WithEvents GroupBox02 As System.Windows.Forms.GroupBox
	Friend WithEvents CheckBox02 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox03 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox04 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox05 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox06 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox07 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox08 As System.Windows.Forms.CheckBox
	Friend WithEvents GroupBox03 As System.Windows.Forms.GroupBox
	Friend WithEvents CheckBox09 As System.Windows.Forms.CheckBox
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
	Friend WithEvents GroupBox04 As System.Windows.Forms.GroupBox
	Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
	Friend WithEvents GroupBox05 As System.Windows.Forms.GroupBox
	Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
	Friend WithEvents GroupBox06 As System.Windows.Forms.GroupBox
	Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
	Friend WithEvents GroupBox07 As System.Windows.Forms.GroupBox
	Friend WithEvents TextBox09 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
	Friend WithEvents Label08 As System.Windows.Forms.Label
	Friend WithEvents Label09 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents GroupBox08 As System.Windows.Forms.GroupBox
	Friend WithEvents ComboBox01 As System.Windows.Forms.ComboBox
	Friend WithEvents ComboBox02 As System.Windows.Forms.ComboBox
	Friend WithEvents ComboBox03 As System.Windows.Forms.ComboBox
	Friend WithEvents ComboBox04 As System.Windows.Forms.ComboBox
	Friend WithEvents ComboBox05 As System.Windows.Forms.ComboBox
	Friend WithEvents FifthButton As System.Windows.Forms.Button
	Friend WithEvents SixthButton As System.Windows.Forms.Button
	Friend WithEvents SeventhButton As System.Windows.Forms.Button
	Friend WithEvents EighthButton As System.Windows.Forms.Button
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents Label15 As System.Windows.Forms.Label
	Friend WithEvents Label16 As System.Windows.Forms.Label
	Friend WithEvents Label17 As System.Windows.Forms.Label
	Friend WithEvents GroupBox09 As System.Windows.Forms.GroupBox
	Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		_components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm5))
		_toolTip = New System.Windows.Forms.ToolTip(_components)
		StartupGroup = New System.Windows.Forms.GroupBox
		RadioAuto = New System.Windows.Forms.RadioButton
		RadioManual = New System.Windows.Forms.RadioButton
		ServiceNameBox = New System.Windows.Forms.TextBox
		DisplayNameBox = New System.Windows.Forms.TextBox
		BinaryPathBox = New System.Windows.Forms.TextBox
		AccountBox = New System.Windows.Forms.TextBox
		_openFileDialog = New System.Windows.Forms.OpenFileDialog
		NameLabel = New System.Windows.Forms.Label
		StartupLabel = New System.Windows.Forms.Label
		PathLabel = New System.Windows.Forms.Label
		AccountLabel = New System.Windows.Forms.Label
		PasswordLabel = New System.Windows.Forms.Label
		DescriptionLabel = New System.Windows.Forms.Label
		StatusLabel = New System.Windows.Forms.Label
		MainPanel = New System.Windows.Forms.Panel
		FirstButton = New System.Windows.Forms.Button
		SecondButton = New System.Windows.Forms.Button
		ThirdButton = New System.Windows.Forms.Button
		CheckBox01 = New System.Windows.Forms.CheckBox
		TextBox01 = New System.Windows.Forms.TextBox
		FourthButton = New System.Windows.Forms.Button
		GroupBox01 = New System.Windows.Forms.GroupBox
		TextBox02 = New System.Windows.Forms.TextBox
		TextBox03 = New System.Windows.Forms.TextBox
		TextBox04 = New System.Windows.Forms.TextBox
		TextBox05 = New System.Windows.Forms.TextBox
		TextBox06 = New System.Windows.Forms.TextBox
		TextBox07 = New System.Windows.Forms.TextBox
		TextBox08 = New System.Windows.Forms.TextBox
		Label01 = New System.Windows.Forms.Label
		Label02 = New System.Windows.Forms.Label
		Label03 = New System.Windows.Forms.Label
		Label04 = New System.Windows.Forms.Label
		Label05 = New System.Windows.Forms.Label
		Label06 = New System.Windows.Forms.Label
		Label07 = New System.Windows.Forms.Label
		GroupBox02 = New System.Windows.Forms.GroupBox
		CheckBox02 = New System.Windows.Forms.CheckBox
		CheckBox03 = New System.Windows.Forms.CheckBox
		CheckBox04 = New System.Windows.Forms.CheckBox
		CheckBox05 = New System.Windows.Forms.CheckBox
		CheckBox06 = New System.Windows.Forms.CheckBox
		CheckBox07 = New System.Windows.Forms.CheckBox
		CheckBox08 = New System.Windows.Forms.CheckBox
		GroupBox03 = New System.Windows.Forms.GroupBox
		CheckBox09 = New System.Windows.Forms.CheckBox
		CheckBox10 = New System.Windows.Forms.CheckBox
		CheckBox11 = New System.Windows.Forms.CheckBox
		CheckBox12 = New System.Windows.Forms.CheckBox
		CheckBox13 = New System.Windows.Forms.CheckBox
		CheckBox14 = New System.Windows.Forms.CheckBox
		CheckBox15 = New System.Windows.Forms.CheckBox
		CheckBox16 = New System.Windows.Forms.CheckBox
		CheckBox17 = New System.Windows.Forms.CheckBox
		CheckBox18 = New System.Windows.Forms.CheckBox
		CheckBox19 = New System.Windows.Forms.CheckBox
		CheckBox20 = New System.Windows.Forms.CheckBox
		GroupBox04 = New System.Windows.Forms.GroupBox
		CheckBox21 = New System.Windows.Forms.CheckBox
		CheckBox22 = New System.Windows.Forms.CheckBox
		CheckBox23 = New System.Windows.Forms.CheckBox
		CheckBox24 = New System.Windows.Forms.CheckBox
		GroupBox05 = New System.Windows.Forms.GroupBox
		CheckBox25 = New System.Windows.Forms.CheckBox
		CheckBox26 = New System.Windows.Forms.CheckBox
		CheckBox27 = New System.Windows.Forms.CheckBox
		GroupBox06 = New System.Windows.Forms.GroupBox
		CheckBox28 = New System.Windows.Forms.CheckBox
		CheckBox29 = New System.Windows.Forms.CheckBox
		CheckBox30 = New System.Windows.Forms.CheckBox
		GroupBox07 = New System.Windows.Forms.GroupBox
		TextBox09 = New System.Windows.Forms.TextBox
		TextBox10 = New System.Windows.Forms.TextBox
		TextBox11 = New System.Windows.Forms.TextBox
		TextBox12 = New System.Windows.Forms.TextBox
		TextBox13 = New System.Windows.Forms.TextBox
		Label08 = New System.Windows.Forms.Label
		Label09 = New System.Windows.Forms.Label
		Label10 = New System.Windows.Forms.Label
		Label11 = New System.Windows.Forms.Label
		Label12 = New System.Windows.Forms.Label
		GroupBox08 = New System.Windows.Forms.GroupBox
		ComboBox01 = New System.Windows.Forms.ComboBox
		ComboBox02 = New System.Windows.Forms.ComboBox
		ComboBox03 = New System.Windows.Forms.ComboBox
		ComboBox04 = New System.Windows.Forms.ComboBox
		ComboBox05 = New System.Windows.Forms.ComboBox
		FifthButton = New System.Windows.Forms.Button
		SixthButton = New System.Windows.Forms.Button
		SeventhButton = New System.Windows.Forms.Button
		EighthButton = New System.Windows.Forms.Button
		Label13 = New System.Windows.Forms.Label
		Label14 = New System.Windows.Forms.Label
		Label15 = New System.Windows.Forms.Label
		Label16 = New System.Windows.Forms.Label
		Label17 = New System.Windows.Forms.Label
		GroupBox09 = New System.Windows.Forms.GroupBox
		CheckBox31 = New System.Windows.Forms.CheckBox
		CheckBox32 = New System.Windows.Forms.CheckBox
		StartupGroup.SuspendLayout()
		MainPanel.SuspendLayout()
		GroupBox01.SuspendLayout()
		GroupBox02.SuspendLayout()
		GroupBox03.SuspendLayout()
		GroupBox04.SuspendLayout()
		GroupBox05.SuspendLayout()
		GroupBox06.SuspendLayout()
		GroupBox07.SuspendLayout()
		GroupBox08.SuspendLayout()
		GroupBox09.SuspendLayout()
		Me.SuspendLayout()
		StartupGroup.BackColor = System.Drawing.Color.White
		StartupGroup.Controls.Add(RadioAuto)
		StartupGroup.Controls.Add(RadioManual)
		StartupGroup.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		StartupGroup.ForeColor = System.Drawing.SystemColors.ControlText
		StartupGroup.Location = New System.Drawing.Point(40, 366)
		StartupGroup.Name = ResourceStrings.GetString(136311384)
		StartupGroup.Padding = New System.Windows.Forms.Padding(0)
		StartupGroup.RightToLeft = System.Windows.Forms.RightToLeft.No
		StartupGroup.Size = New System.Drawing.Size(400, 57)
		StartupGroup.TabIndex = 96
		StartupGroup.TabStop = False
		StartupGroup.Text = ResourceStrings.GetString(136300458)
		RadioAuto.BackColor = System.Drawing.Color.White
		RadioAuto.Cursor = System.Windows.Forms.Cursors.Default
		RadioAuto.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		RadioAuto.ForeColor = System.Drawing.SystemColors.ControlText
		RadioAuto.Location = New System.Drawing.Point(24, 24)
		RadioAuto.Name = ResourceStrings.GetString(136314249)
		RadioAuto.RightToLeft = System.Windows.Forms.RightToLeft.No
		RadioAuto.Size = New System.Drawing.Size(80, 20)
		RadioAuto.TabIndex = 98
		RadioAuto.TabStop = True
		RadioAuto.Text = ResourceStrings.GetString(136300541)
		RadioAuto.UseVisualStyleBackColor = False
		RadioManual.BackColor = System.Drawing.Color.White
		RadioManual.Cursor = System.Windows.Forms.Cursors.Default
		RadioManual.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		RadioManual.ForeColor = System.Drawing.SystemColors.ControlText
		RadioManual.Location = New System.Drawing.Point(112, 24)
		RadioManual.Name = ResourceStrings.GetString(136311397)
		RadioManual.RightToLeft = System.Windows.Forms.RightToLeft.No
		RadioManual.Size = New System.Drawing.Size(120, 20)
		RadioManual.TabIndex = 97
		RadioManual.TabStop = True
		RadioManual.Text = ResourceStrings.GetString(136300497)
		RadioManual.UseVisualStyleBackColor = False
		ServiceNameBox.AcceptsReturn = True
		ServiceNameBox.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
		ServiceNameBox.Cursor = System.Windows.Forms.Cursors.IBeam
		ServiceNameBox.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ServiceNameBox.ForeColor = System.Drawing.SystemColors.WindowText
		ServiceNameBox.Location = New System.Drawing.Point(164, 439)
		ServiceNameBox.MaxLength = 0
		ServiceNameBox.Name = ResourceStrings.GetString(136300306)
		ServiceNameBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		ServiceNameBox.Size = New System.Drawing.Size(80, 23)
		ServiceNameBox.TabIndex = 7
		ServiceNameBox.Text = ResourceStrings.GetString(136300306)
		ServiceNameBox.Visible = False
		DisplayNameBox.AcceptsReturn = True
		DisplayNameBox.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
		DisplayNameBox.Cursor = System.Windows.Forms.Cursors.IBeam
		DisplayNameBox.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		DisplayNameBox.ForeColor = System.Drawing.SystemColors.WindowText
		DisplayNameBox.Location = New System.Drawing.Point(163, 465)
		DisplayNameBox.MaxLength = 0
		DisplayNameBox.Name = ResourceStrings.GetString(136300514)
		DisplayNameBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		DisplayNameBox.Size = New System.Drawing.Size(80, 23)
		DisplayNameBox.TabIndex = 6
		DisplayNameBox.Text = ResourceStrings.GetString(136300514)
		DisplayNameBox.Visible = False
		BinaryPathBox.AcceptsReturn = True
		BinaryPathBox.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
		BinaryPathBox.Cursor = System.Windows.Forms.Cursors.IBeam
		BinaryPathBox.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		BinaryPathBox.ForeColor = System.Drawing.SystemColors.WindowText
		BinaryPathBox.Location = New System.Drawing.Point(163, 491)
		BinaryPathBox.MaxLength = 0
		BinaryPathBox.Name = ResourceStrings.GetString(136300530)
		BinaryPathBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		BinaryPathBox.Size = New System.Drawing.Size(80, 23)
		BinaryPathBox.TabIndex = 5
		BinaryPathBox.Text = ResourceStrings.GetString(136300530)
		BinaryPathBox.Visible = False
		AccountBox.AcceptsReturn = True
		AccountBox.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
		AccountBox.Cursor = System.Windows.Forms.Cursors.IBeam
		AccountBox.Font = New System.Drawing.Font(ResourceStrings.GetString(136311332), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		AccountBox.ForeColor = System.Drawing.SystemColors.WindowText
		AccountBox.Location = New System.Drawing.Point(1068, 18)
		AccountBox.MaxLength = 0
		AccountBox.Name = ResourceStrings.GetString(136300288)
		AccountBox.RightToLeft = System.Windows.Forms.RightToLeft.No
		AccountBox.Size = New System.Drawing.Size(113, 20)
		AccountBox.TabIndex = 0
		NameLabel.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
		NameLabel.Cursor = System.Windows.Forms.Cursors.Default
		NameLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		NameLabel.ForeColor = System.Drawing.SystemColors.ControlText
		NameLabel.Location = New System.Drawing.Point(40, 487)
		NameLabel.Name = ResourceStrings.GetString(136302159)
		NameLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		NameLabel.Size = New System.Drawing.Size(76, 25)
		NameLabel.TabIndex = 10
		NameLabel.Text = ResourceStrings.GetString(136300530)
		NameLabel.Visible = False
		StartupLabel.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
		StartupLabel.Cursor = System.Windows.Forms.Cursors.Default
		StartupLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		StartupLabel.ForeColor = System.Drawing.SystemColors.ControlText
		StartupLabel.Location = New System.Drawing.Point(40, 460)
		StartupLabel.Name = ResourceStrings.GetString(136314624)
		StartupLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		StartupLabel.Size = New System.Drawing.Size(97, 25)
		StartupLabel.TabIndex = 9
		StartupLabel.Text = ResourceStrings.GetString(136300514)
		StartupLabel.Visible = False
		PathLabel.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
		PathLabel.Cursor = System.Windows.Forms.Cursors.Default
		PathLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		PathLabel.ForeColor = System.Drawing.SystemColors.ControlText
		PathLabel.Location = New System.Drawing.Point(40, 438)
		PathLabel.Name = ResourceStrings.GetString(136314660)
		PathLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		PathLabel.Size = New System.Drawing.Size(97, 25)
		PathLabel.TabIndex = 8
		PathLabel.Text = ResourceStrings.GetString(136300306)
		PathLabel.Visible = False
		AccountLabel.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
		AccountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		AccountLabel.Cursor = System.Windows.Forms.Cursors.Default
		AccountLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(136311332), 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		AccountLabel.ForeColor = System.Drawing.SystemColors.WindowText
		AccountLabel.Location = New System.Drawing.Point(1029, 20)
		AccountLabel.Name = ResourceStrings.GetString(136300340)
		AccountLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		AccountLabel.Size = New System.Drawing.Size(17, 17)
		AccountLabel.TabIndex = 4
		AccountLabel.Tag = ResourceStrings.GetString(136300382)
		AccountLabel.Visible = False
		PasswordLabel.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
		PasswordLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		PasswordLabel.Cursor = System.Windows.Forms.Cursors.Default
		PasswordLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(136311332), 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		PasswordLabel.ForeColor = System.Drawing.SystemColors.WindowText
		PasswordLabel.Location = New System.Drawing.Point(997, 20)
		PasswordLabel.Name = ResourceStrings.GetString(136300362)
		PasswordLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		PasswordLabel.Size = New System.Drawing.Size(17, 17)
		PasswordLabel.TabIndex = 3
		PasswordLabel.Tag = ResourceStrings.GetString(136300382)
		PasswordLabel.Visible = False
		DescriptionLabel.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
		DescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		DescriptionLabel.Cursor = System.Windows.Forms.Cursors.Default
		DescriptionLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(136311332), 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		DescriptionLabel.ForeColor = System.Drawing.SystemColors.WindowText
		DescriptionLabel.Location = New System.Drawing.Point(965, 20)
		DescriptionLabel.Name = ResourceStrings.GetString(136300403)
		DescriptionLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		DescriptionLabel.Size = New System.Drawing.Size(17, 17)
		DescriptionLabel.TabIndex = 2
		DescriptionLabel.Tag = ResourceStrings.GetString(136300382)
		DescriptionLabel.Visible = False
		StatusLabel.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
		StatusLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		StatusLabel.Cursor = System.Windows.Forms.Cursors.Default
		StatusLabel.Font = New System.Drawing.Font(ResourceStrings.GetString(136311332), 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		StatusLabel.ForeColor = System.Drawing.SystemColors.WindowText
		StatusLabel.Location = New System.Drawing.Point(933, 20)
		StatusLabel.Name = ResourceStrings.GetString(136300187)
		StatusLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		StatusLabel.Size = New System.Drawing.Size(17, 17)
		StatusLabel.TabIndex = 1
		StatusLabel.Tag = ResourceStrings.GetString(136300382)
		StatusLabel.Visible = False
		MainPanel.BackColor = System.Drawing.Color.FromArgb(46, 51, 73)
		MainPanel.CausesValidation = False
		MainPanel.Controls.Add(FirstButton)
		MainPanel.Controls.Add(SecondButton)
		MainPanel.Controls.Add(ThirdButton)
		MainPanel.Controls.Add(CheckBox01)
		MainPanel.Dock = System.Windows.Forms.DockStyle.Bottom
		MainPanel.Location = New System.Drawing.Point(0, 592)
		MainPanel.Name = ResourceStrings.GetString(136308258)
		MainPanel.Size = New System.Drawing.Size(1234, 69)
		MainPanel.TabIndex = 98
		FirstButton.FlatAppearance.BorderSize = 0
		FirstButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		FirstButton.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 11.25!)
		FirstButton.ForeColor = System.Drawing.Color.FromArgb(0, 126, 249)
		FirstButton.Image = CType(ImageResources.Bitmap39(), System.Drawing.Image)
		FirstButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
		FirstButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
		FirstButton.Location = New System.Drawing.Point(322, 10)
		FirstButton.Name = ResourceStrings.GetString(136308311)
		FirstButton.Size = New System.Drawing.Size(150, 46)
		FirstButton.TabIndex = 123
		FirstButton.Text = ResourceStrings.GetString(136308294)
		FirstButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
		FirstButton.UseVisualStyleBackColor = True
		SecondButton.BackColor = System.Drawing.Color.FromArgb(46, 51, 73)
		SecondButton.Cursor = System.Windows.Forms.Cursors.Default
		SecondButton.FlatAppearance.BorderSize = 0
		SecondButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		SecondButton.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		SecondButton.ForeColor = System.Drawing.Color.FromArgb(0, 126, 249)
		SecondButton.Image = CType(ImageResources.Bitmap43(), System.Drawing.Image)
		SecondButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
		SecondButton.Location = New System.Drawing.Point(10, 10)
		SecondButton.Name = ResourceStrings.GetString(136313984)
		SecondButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		SecondButton.Size = New System.Drawing.Size(150, 46)
		SecondButton.TabIndex = 68
		SecondButton.Text = ResourceStrings.GetString(136314032)
		SecondButton.UseVisualStyleBackColor = False
		ThirdButton.BackColor = System.Drawing.Color.FromArgb(46, 51, 73)
		ThirdButton.Cursor = System.Windows.Forms.Cursors.Default
		ThirdButton.FlatAppearance.BorderSize = 0
		ThirdButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		ThirdButton.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ThirdButton.ForeColor = System.Drawing.Color.FromArgb(0, 126, 249)
		ThirdButton.Image = CType(resources.GetObject(ResourceStrings.GetString(136314021)), System.Drawing.Image)
		ThirdButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
		ThirdButton.Location = New System.Drawing.Point(166, 10)
		ThirdButton.Name = ResourceStrings.GetString(136314061)
		ThirdButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		ThirdButton.Size = New System.Drawing.Size(150, 46)
		ThirdButton.TabIndex = 67
		ThirdButton.Text = ResourceStrings.GetString(136314111)
		ThirdButton.UseVisualStyleBackColor = False
		CheckBox01.BackColor = System.Drawing.Color.FromArgb(46, 51, 73)
		CheckBox01.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox01.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox01.ForeColor = System.Drawing.Color.FromArgb(0, 126, 249)
		CheckBox01.Location = New System.Drawing.Point(716, 25)
		CheckBox01.Name = ResourceStrings.GetString(136314094)
		CheckBox01.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox01.Size = New System.Drawing.Size(145, 29)
		CheckBox01.TabIndex = 65
		CheckBox01.Text = ResourceStrings.GetString(136313881)
		CheckBox01.UseVisualStyleBackColor = False
		TextBox01.AcceptsReturn = True
		TextBox01.BackColor = System.Drawing.SystemColors.Window
		TextBox01.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox01.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		TextBox01.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox01.Location = New System.Drawing.Point(170, 333)
		TextBox01.MaxLength = 0
		TextBox01.Name = ResourceStrings.GetString(136310832)
		TextBox01.RightToLeft = System.Windows.Forms.RightToLeft.No
		TextBox01.Size = New System.Drawing.Size(233, 23)
		TextBox01.TabIndex = 128
		FourthButton.BackColor = System.Drawing.Color.White
		FourthButton.Cursor = System.Windows.Forms.Cursors.Default
		FourthButton.FlatAppearance.BorderSize = 0
		FourthButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		FourthButton.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		FourthButton.ForeColor = System.Drawing.Color.FromArgb(0, 126, 249)
		FourthButton.Location = New System.Drawing.Point(40, 327)
		FourthButton.Name = ResourceStrings.GetString(136311314)
		FourthButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		FourthButton.Size = New System.Drawing.Size(81, 29)
		FourthButton.TabIndex = 129
		FourthButton.Text = ResourceStrings.GetString(136311298)
		FourthButton.UseVisualStyleBackColor = False
		GroupBox01.BackColor = System.Drawing.Color.White
		GroupBox01.Controls.Add(TextBox02)
		GroupBox01.Controls.Add(TextBox03)
		GroupBox01.Controls.Add(TextBox04)
		GroupBox01.Controls.Add(TextBox05)
		GroupBox01.Controls.Add(TextBox06)
		GroupBox01.Controls.Add(TextBox07)
		GroupBox01.Controls.Add(TextBox08)
		GroupBox01.Controls.Add(Label01)
		GroupBox01.Controls.Add(Label02)
		GroupBox01.Controls.Add(Label03)
		GroupBox01.Controls.Add(Label04)
		GroupBox01.Controls.Add(Label05)
		GroupBox01.Controls.Add(Label06)
		GroupBox01.Controls.Add(Label07)
		GroupBox01.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		GroupBox01.ForeColor = System.Drawing.SystemColors.ControlText
		GroupBox01.Location = New System.Drawing.Point(40, 40)
		GroupBox01.Name = ResourceStrings.GetString(136310809)
		GroupBox01.Padding = New System.Windows.Forms.Padding(0)
		GroupBox01.RightToLeft = System.Windows.Forms.RightToLeft.No
		GroupBox01.Size = New System.Drawing.Size(400, 281)
		GroupBox01.TabIndex = 130
		GroupBox01.TabStop = False
		GroupBox01.Text = ResourceStrings.GetString(136310799)
		TextBox02.AcceptsReturn = True
		TextBox02.BackColor = System.Drawing.SystemColors.Window
		TextBox02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		TextBox02.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox02.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		TextBox02.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox02.Location = New System.Drawing.Point(130, 131)
		TextBox02.MaxLength = 0
		TextBox02.Name = ResourceStrings.GetString(136311351)
		TextBox02.RightToLeft = System.Windows.Forms.RightToLeft.No
		TextBox02.Size = New System.Drawing.Size(233, 23)
		TextBox02.TabIndex = 91
		TextBox03.AcceptsReturn = True
		TextBox03.BackColor = System.Drawing.SystemColors.Window
		TextBox03.BorderStyle = System.Windows.Forms.BorderStyle.None
		TextBox03.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox03.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		TextBox03.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox03.Location = New System.Drawing.Point(130, 164)
		TextBox03.MaxLength = 0
		TextBox03.Name = ResourceStrings.GetString(136310820)
		TextBox03.RightToLeft = System.Windows.Forms.RightToLeft.No
		TextBox03.Size = New System.Drawing.Size(233, 16)
		TextBox03.TabIndex = 90
		TextBox04.AcceptsReturn = True
		TextBox04.BackColor = System.Drawing.SystemColors.Window
		TextBox04.BorderStyle = System.Windows.Forms.BorderStyle.None
		TextBox04.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox04.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		TextBox04.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox04.Location = New System.Drawing.Point(130, 197)
		TextBox04.MaxLength = 0
		TextBox04.Name = ResourceStrings.GetString(136310869)
		TextBox04.RightToLeft = System.Windows.Forms.RightToLeft.No
		TextBox04.Size = New System.Drawing.Size(233, 16)
		TextBox04.TabIndex = 89
		TextBox05.AcceptsReturn = True
		TextBox05.BackColor = System.Drawing.SystemColors.Window
		TextBox05.BorderStyle = System.Windows.Forms.BorderStyle.None
		TextBox05.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox05.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		TextBox05.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox05.Location = New System.Drawing.Point(130, 230)
		TextBox05.MaxLength = 0
		TextBox05.Name = ResourceStrings.GetString(136310853)
		TextBox05.RightToLeft = System.Windows.Forms.RightToLeft.No
		TextBox05.Size = New System.Drawing.Size(233, 16)
		TextBox05.TabIndex = 88
		TextBox06.AcceptsReturn = True
		TextBox06.BackColor = System.Drawing.SystemColors.Window
		TextBox06.BorderStyle = System.Windows.Forms.BorderStyle.None
		TextBox06.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox06.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		TextBox06.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox06.Location = New System.Drawing.Point(130, 65)
		TextBox06.MaxLength = 0
		TextBox06.Name = ResourceStrings.GetString(136310900)
		TextBox06.RightToLeft = System.Windows.Forms.RightToLeft.No
		TextBox06.Size = New System.Drawing.Size(233, 16)
		TextBox06.TabIndex = 84
		TextBox07.AcceptsReturn = True
		TextBox07.BackColor = System.Drawing.SystemColors.Window
		TextBox07.BorderStyle = System.Windows.Forms.BorderStyle.None
		TextBox07.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox07.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		TextBox07.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox07.Location = New System.Drawing.Point(130, 98)
		TextBox07.MaxLength = 0
		TextBox07.Name = ResourceStrings.GetString(136310888)
		TextBox07.RightToLeft = System.Windows.Forms.RightToLeft.No
		TextBox07.Size = New System.Drawing.Size(233, 16)
		TextBox07.TabIndex = 83
		TextBox08.AcceptsReturn = True
		TextBox08.BackColor = System.Drawing.SystemColors.Window
		TextBox08.BorderStyle = System.Windows.Forms.BorderStyle.None
		TextBox08.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox08.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		TextBox08.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox08.Location = New System.Drawing.Point(130, 32)
		TextBox08.MaxLength = 0
		TextBox08.Name = ResourceStrings.GetString(136311711)
		TextBox08.RightToLeft = System.Windows.Forms.RightToLeft.No
		TextBox08.Size = New System.Drawing.Size(233, 16)
		TextBox08.TabIndex = 82
		Label01.BackColor = System.Drawing.Color.Transparent
		Label01.Cursor = System.Windows.Forms.Cursors.Default
		Label01.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		Label01.ForeColor = System.Drawing.Color.Black
		Label01.Location = New System.Drawing.Point(16, 133)
		Label01.Name = ResourceStrings.GetString(136311699)
		Label01.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label01.Size = New System.Drawing.Size(49, 17)
		Label01.TabIndex = 92
		Label01.Text = ResourceStrings.GetString(136311682)
		Label02.BackColor = System.Drawing.Color.Transparent
		Label02.Cursor = System.Windows.Forms.Cursors.Default
		Label02.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		Label02.ForeColor = System.Drawing.Color.Black
		Label02.Location = New System.Drawing.Point(16, 166)
		Label02.Name = ResourceStrings.GetString(136307944)
		Label02.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label02.Size = New System.Drawing.Size(65, 17)
		Label02.TabIndex = 87
		Label02.Text = ResourceStrings.GetString(136311728)
		Label03.BackColor = System.Drawing.Color.Transparent
		Label03.Cursor = System.Windows.Forms.Cursors.Default
		Label03.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		Label03.ForeColor = System.Drawing.Color.Black
		Label03.Location = New System.Drawing.Point(16, 199)
		Label03.Name = ResourceStrings.GetString(136311719)
		Label03.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label03.Size = New System.Drawing.Size(57, 17)
		Label03.TabIndex = 86
		Label03.Text = ResourceStrings.GetString(136311765)
		Label04.BackColor = System.Drawing.Color.Transparent
		Label04.Cursor = System.Windows.Forms.Cursors.Default
		Label04.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		Label04.ForeColor = System.Drawing.Color.Black
		Label04.Location = New System.Drawing.Point(16, 232)
		Label04.Name = ResourceStrings.GetString(136311754)
		Label04.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label04.Size = New System.Drawing.Size(49, 17)
		Label04.TabIndex = 85
		Label04.Text = ResourceStrings.GetString(136311800)
		Label05.BackColor = System.Drawing.Color.Transparent
		Label05.Cursor = System.Windows.Forms.Cursors.Default
		Label05.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		Label05.ForeColor = System.Drawing.Color.Black
		Label05.Location = New System.Drawing.Point(16, 34)
		Label05.Name = ResourceStrings.GetString(136311788)
		Label05.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label05.Size = New System.Drawing.Size(57, 21)
		Label05.TabIndex = 80
		Label05.Tag = ResourceStrings.GetString(136311779)
		Label05.Text = ResourceStrings.GetString(136311779)
		Label06.BackColor = System.Drawing.Color.Transparent
		Label06.Cursor = System.Windows.Forms.Cursors.Default
		Label06.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		Label06.ForeColor = System.Drawing.Color.Black
		Label06.Location = New System.Drawing.Point(16, 67)
		Label06.Name = ResourceStrings.GetString(136311568)
		Label06.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label06.Size = New System.Drawing.Size(49, 17)
		Label06.TabIndex = 79
		Label06.Text = ResourceStrings.GetString(136311559)
		Label07.BackColor = System.Drawing.Color.Transparent
		Label07.Cursor = System.Windows.Forms.Cursors.Default
		Label07.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		Label07.ForeColor = System.Drawing.Color.Black
		Label07.Location = New System.Drawing.Point(16, 100)
		Label07.Name = ResourceStrings.GetString(136311604)
		Label07.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label07.Size = New System.Drawing.Size(57, 17)
		Label07.TabIndex = 78
		Label07.Text = ResourceStrings.GetString(136311594)
		GroupBox02.BackColor = System.Drawing.Color.White
		GroupBox02.Controls.Add(CheckBox02)
		GroupBox02.Controls.Add(CheckBox03)
		GroupBox02.Controls.Add(CheckBox04)
		GroupBox02.Controls.Add(CheckBox05)
		GroupBox02.Controls.Add(CheckBox06)
		GroupBox02.Controls.Add(CheckBox07)
		GroupBox02.Controls.Add(CheckBox08)
		GroupBox02.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		GroupBox02.ForeColor = System.Drawing.SystemColors.ControlText
		GroupBox02.Location = New System.Drawing.Point(446, 184)
		GroupBox02.Name = ResourceStrings.GetString(136313044)
		GroupBox02.Padding = New System.Windows.Forms.Padding(0)
		GroupBox02.RightToLeft = System.Windows.Forms.RightToLeft.No
		GroupBox02.Size = New System.Drawing.Size(400, 104)
		GroupBox02.TabIndex = 135
		GroupBox02.TabStop = False
		GroupBox02.Text = ResourceStrings.GetString(136313033)
		CheckBox02.BackColor = System.Drawing.Color.White
		CheckBox02.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox02.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		CheckBox02.ForeColor = System.Drawing.SystemColors.ControlText
		CheckBox02.Location = New System.Drawing.Point(16, 32)
		CheckBox02.Name = ResourceStrings.GetString(136313078)
		CheckBox02.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox02.Size = New System.Drawing.Size(90, 27)
		CheckBox02.TabIndex = 51
		CheckBox02.Text = ResourceStrings.GetString(136313063)
		CheckBox02.UseVisualStyleBackColor = False
		CheckBox03.BackColor = System.Drawing.Color.White
		CheckBox03.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox03.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		CheckBox03.ForeColor = System.Drawing.SystemColors.ControlText
		CheckBox03.Location = New System.Drawing.Point(208, 30)
		CheckBox03.Name = ResourceStrings.GetString(136312852)
		CheckBox03.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox03.Size = New System.Drawing.Size(89, 23)
		CheckBox03.TabIndex = 50
		CheckBox03.Text = ResourceStrings.GetString(136312832)
		CheckBox03.UseVisualStyleBackColor = False
		CheckBox04.BackColor = System.Drawing.Color.White
		CheckBox04.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox04.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		CheckBox04.ForeColor = System.Drawing.SystemColors.ControlText
		CheckBox04.Location = New System.Drawing.Point(112, 32)
		CheckBox04.Name = ResourceStrings.GetString(136312880)
		CheckBox04.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox04.Size = New System.Drawing.Size(73, 23)
		CheckBox04.TabIndex = 49
		CheckBox04.Text = ResourceStrings.GetString(136312865)
		CheckBox04.UseVisualStyleBackColor = False
		CheckBox05.BackColor = System.Drawing.Color.White
		CheckBox05.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox05.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		CheckBox05.ForeColor = System.Drawing.SystemColors.ControlText
		CheckBox05.Location = New System.Drawing.Point(16, 63)
		CheckBox05.Name = ResourceStrings.GetString(136312919)
		CheckBox05.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox05.Size = New System.Drawing.Size(89, 23)
		CheckBox05.TabIndex = 48
		CheckBox05.Text = ResourceStrings.GetString(136312899)
		CheckBox05.UseVisualStyleBackColor = False
		CheckBox06.BackColor = System.Drawing.Color.White
		CheckBox06.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox06.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		CheckBox06.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		CheckBox06.ForeColor = System.Drawing.SystemColors.ControlText
		CheckBox06.Location = New System.Drawing.Point(304, 29)
		CheckBox06.Name = ResourceStrings.GetString(136312944)
		CheckBox06.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox06.Size = New System.Drawing.Size(73, 23)
		CheckBox06.TabIndex = 47
		CheckBox06.Text = ResourceStrings.GetString(136312929)
		CheckBox06.UseVisualStyleBackColor = False
		CheckBox07.BackColor = System.Drawing.Color.White
		CheckBox07.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox07.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		CheckBox07.ForeColor = System.Drawing.SystemColors.ControlText
		CheckBox07.Location = New System.Drawing.Point(208, 63)
		CheckBox07.Name = ResourceStrings.GetString(136313744)
		CheckBox07.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox07.Size = New System.Drawing.Size(65, 23)
		CheckBox07.TabIndex = 46
		CheckBox07.Text = ResourceStrings.GetString(136313788)
		CheckBox07.UseVisualStyleBackColor = False
		CheckBox08.BackColor = System.Drawing.Color.White
		CheckBox08.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox08.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		CheckBox08.ForeColor = System.Drawing.SystemColors.ControlText
		CheckBox08.Location = New System.Drawing.Point(112, 63)
		CheckBox08.Name = ResourceStrings.GetString(136313777)
		CheckBox08.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox08.Size = New System.Drawing.Size(81, 23)
		CheckBox08.TabIndex = 45
		CheckBox08.Text = ResourceStrings.GetString(136313763)
		CheckBox08.UseVisualStyleBackColor = False
		GroupBox03.BackColor = System.Drawing.Color.White
		GroupBox03.Controls.Add(CheckBox09)
		GroupBox03.Controls.Add(CheckBox10)
		GroupBox03.Controls.Add(CheckBox11)
		GroupBox03.Controls.Add(CheckBox12)
		GroupBox03.Controls.Add(CheckBox13)
		GroupBox03.Controls.Add(CheckBox14)
		GroupBox03.Controls.Add(CheckBox15)
		GroupBox03.Controls.Add(CheckBox16)
		GroupBox03.Controls.Add(CheckBox17)
		GroupBox03.Controls.Add(CheckBox18)
		GroupBox03.Controls.Add(CheckBox19)
		GroupBox03.Controls.Add(CheckBox20)
		GroupBox03.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		GroupBox03.ForeColor = System.Drawing.Color.Black
		GroupBox03.Location = New System.Drawing.Point(446, 40)
		GroupBox03.Name = ResourceStrings.GetString(136307884)
		GroupBox03.Padding = New System.Windows.Forms.Padding(0)
		GroupBox03.RightToLeft = System.Windows.Forms.RightToLeft.No
		GroupBox03.Size = New System.Drawing.Size(400, 138)
		GroupBox03.TabIndex = 134
		GroupBox03.TabStop = False
		GroupBox03.Text = ResourceStrings.GetString(136313810)
		CheckBox09.BackColor = System.Drawing.Color.White
		CheckBox09.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox09.FlatAppearance.BorderSize = 0
		CheckBox09.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox09.ForeColor = System.Drawing.Color.Black
		CheckBox09.Location = New System.Drawing.Point(304, 32)
		CheckBox09.Name = ResourceStrings.GetString(136313849)
		CheckBox09.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox09.Size = New System.Drawing.Size(90, 27)
		CheckBox09.TabIndex = 35
		CheckBox09.Text = ResourceStrings.GetString(136313834)
		CheckBox09.UseVisualStyleBackColor = False
		CheckBox10.BackColor = System.Drawing.Color.White
		CheckBox10.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox10.FlatAppearance.BorderSize = 0
		CheckBox10.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox10.ForeColor = System.Drawing.Color.Black
		CheckBox10.Location = New System.Drawing.Point(16, 63)
		CheckBox10.Name = ResourceStrings.GetString(136313630)
		CheckBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox10.Size = New System.Drawing.Size(90, 27)
		CheckBox10.TabIndex = 43
		CheckBox10.Text = ResourceStrings.GetString(136313613)
		CheckBox10.UseVisualStyleBackColor = False
		CheckBox11.BackColor = System.Drawing.Color.White
		CheckBox11.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox11.FlatAppearance.BorderSize = 0
		CheckBox11.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox11.ForeColor = System.Drawing.Color.Black
		CheckBox11.Location = New System.Drawing.Point(112, 96)
		CheckBox11.Name = ResourceStrings.GetString(136313607)
		CheckBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox11.Size = New System.Drawing.Size(90, 27)
		CheckBox11.TabIndex = 42
		CheckBox11.Text = ResourceStrings.GetString(136313650)
		CheckBox11.UseVisualStyleBackColor = False
		CheckBox12.BackColor = System.Drawing.Color.White
		CheckBox12.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox12.FlatAppearance.BorderSize = 0
		CheckBox12.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox12.ForeColor = System.Drawing.Color.Black
		CheckBox12.Location = New System.Drawing.Point(112, 63)
		CheckBox12.Name = ResourceStrings.GetString(136313632)
		CheckBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox12.Size = New System.Drawing.Size(90, 27)
		CheckBox12.TabIndex = 41
		CheckBox12.Text = ResourceStrings.GetString(136313680)
		CheckBox12.UseVisualStyleBackColor = False
		CheckBox13.BackColor = System.Drawing.Color.White
		CheckBox13.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox13.FlatAppearance.BorderSize = 0
		CheckBox13.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox13.ForeColor = System.Drawing.Color.Black
		CheckBox13.Location = New System.Drawing.Point(112, 32)
		CheckBox13.Name = ResourceStrings.GetString(136313675)
		CheckBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox13.Size = New System.Drawing.Size(90, 27)
		CheckBox13.TabIndex = 40
		CheckBox13.Text = ResourceStrings.GetString(136313718)
		CheckBox13.UseVisualStyleBackColor = False
		CheckBox14.BackColor = System.Drawing.Color.White
		CheckBox14.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox14.FlatAppearance.BorderSize = 0
		CheckBox14.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox14.ForeColor = System.Drawing.Color.Black
		CheckBox14.Location = New System.Drawing.Point(208, 96)
		CheckBox14.Name = ResourceStrings.GetString(136313701)
		CheckBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox14.Size = New System.Drawing.Size(90, 27)
		CheckBox14.TabIndex = 39
		CheckBox14.Text = ResourceStrings.GetString(136313489)
		CheckBox14.UseVisualStyleBackColor = False
		CheckBox15.BackColor = System.Drawing.Color.White
		CheckBox15.CausesValidation = False
		CheckBox15.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox15.FlatAppearance.BorderSize = 0
		CheckBox15.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox15.ForeColor = System.Drawing.Color.Black
		CheckBox15.Location = New System.Drawing.Point(16, 96)
		CheckBox15.Name = ResourceStrings.GetString(136313472)
		CheckBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox15.Size = New System.Drawing.Size(90, 27)
		CheckBox15.TabIndex = 38
		CheckBox15.Text = ResourceStrings.GetString(136313517)
		CheckBox15.UseVisualStyleBackColor = False
		CheckBox16.BackColor = System.Drawing.Color.White
		CheckBox16.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox16.FlatAppearance.BorderSize = 0
		CheckBox16.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox16.ForeColor = System.Drawing.Color.Black
		CheckBox16.Location = New System.Drawing.Point(208, 32)
		CheckBox16.Name = ResourceStrings.GetString(136313565)
		CheckBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox16.Size = New System.Drawing.Size(90, 27)
		CheckBox16.TabIndex = 37
		CheckBox16.Text = ResourceStrings.GetString(136313549)
		CheckBox16.UseVisualStyleBackColor = False
		CheckBox17.BackColor = System.Drawing.Color.White
		CheckBox17.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox17.FlatAppearance.BorderSize = 0
		CheckBox17.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox17.ForeColor = System.Drawing.Color.Black
		CheckBox17.Location = New System.Drawing.Point(208, 63)
		CheckBox17.Name = ResourceStrings.GetString(136313537)
		CheckBox17.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox17.Size = New System.Drawing.Size(90, 27)
		CheckBox17.TabIndex = 36
		CheckBox17.Text = ResourceStrings.GetString(136313580)
		CheckBox17.UseVisualStyleBackColor = False
		CheckBox18.BackColor = System.Drawing.Color.White
		CheckBox18.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox18.FlatAppearance.BorderSize = 0
		CheckBox18.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox18.ForeColor = System.Drawing.Color.Black
		CheckBox18.Location = New System.Drawing.Point(16, 32)
		CheckBox18.Name = ResourceStrings.GetString(136313575)
		CheckBox18.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox18.Size = New System.Drawing.Size(90, 27)
		CheckBox18.TabIndex = 34
		CheckBox18.Text = ResourceStrings.GetString(136313367)
		CheckBox18.UseVisualStyleBackColor = False
		CheckBox19.BackColor = System.Drawing.Color.White
		CheckBox19.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox19.FlatAppearance.BorderSize = 0
		CheckBox19.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox19.ForeColor = System.Drawing.Color.Black
		CheckBox19.Location = New System.Drawing.Point(304, 63)
		CheckBox19.Name = ResourceStrings.GetString(136313349)
		CheckBox19.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox19.Size = New System.Drawing.Size(90, 27)
		CheckBox19.TabIndex = 33
		CheckBox19.Text = ResourceStrings.GetString(136313397)
		CheckBox19.UseVisualStyleBackColor = False
		CheckBox20.BackColor = System.Drawing.Color.White
		CheckBox20.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox20.FlatAppearance.BorderSize = 0
		CheckBox20.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox20.ForeColor = System.Drawing.Color.Black
		CheckBox20.Location = New System.Drawing.Point(304, 96)
		CheckBox20.Name = ResourceStrings.GetString(136313386)
		CheckBox20.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox20.Size = New System.Drawing.Size(90, 27)
		CheckBox20.TabIndex = 32
		CheckBox20.Text = ResourceStrings.GetString(136313430)
		CheckBox20.UseVisualStyleBackColor = False
		GroupBox04.BackColor = System.Drawing.Color.White
		GroupBox04.Controls.Add(CheckBox21)
		GroupBox04.Controls.Add(CheckBox22)
		GroupBox04.Controls.Add(CheckBox23)
		GroupBox04.Controls.Add(CheckBox24)
		GroupBox04.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		GroupBox04.ForeColor = System.Drawing.SystemColors.ControlText
		GroupBox04.Location = New System.Drawing.Point(446, 444)
		GroupBox04.Name = ResourceStrings.GetString(136313413)
		GroupBox04.Padding = New System.Windows.Forms.Padding(0)
		GroupBox04.RightToLeft = System.Windows.Forms.RightToLeft.No
		GroupBox04.Size = New System.Drawing.Size(400, 69)
		GroupBox04.TabIndex = 133
		GroupBox04.TabStop = False
		GroupBox04.Text = ResourceStrings.GetString(136313466)
		CheckBox21.BackColor = System.Drawing.Color.White
		CheckBox21.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox21.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox21.ForeColor = System.Drawing.SystemColors.ControlText
		CheckBox21.Location = New System.Drawing.Point(16, 28)
		CheckBox21.Name = ResourceStrings.GetString(136313446)
		CheckBox21.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox21.Size = New System.Drawing.Size(97, 20)
		CheckBox21.TabIndex = 70
		CheckBox21.Text = ResourceStrings.GetString(136299922)
		CheckBox21.UseVisualStyleBackColor = False
		CheckBox22.BackColor = System.Drawing.Color.White
		CheckBox22.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox22.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox22.ForeColor = System.Drawing.SystemColors.ControlText
		CheckBox22.Location = New System.Drawing.Point(116, 28)
		CheckBox22.Name = ResourceStrings.GetString(136299964)
		CheckBox22.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox22.Size = New System.Drawing.Size(89, 20)
		CheckBox22.TabIndex = 69
		CheckBox22.Text = ResourceStrings.GetString(136299945)
		CheckBox22.UseVisualStyleBackColor = False
		CheckBox23.BackColor = System.Drawing.Color.White
		CheckBox23.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox23.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox23.ForeColor = System.Drawing.SystemColors.ControlText
		CheckBox23.Location = New System.Drawing.Point(208, 28)
		CheckBox23.Name = ResourceStrings.GetString(136299993)
		CheckBox23.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox23.Size = New System.Drawing.Size(89, 20)
		CheckBox23.TabIndex = 68
		CheckBox23.Text = ResourceStrings.GetString(136299974)
		CheckBox23.UseVisualStyleBackColor = False
		CheckBox24.BackColor = System.Drawing.Color.White
		CheckBox24.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox24.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox24.ForeColor = System.Drawing.SystemColors.ControlText
		CheckBox24.Location = New System.Drawing.Point(299, 28)
		CheckBox24.Name = ResourceStrings.GetString(136300023)
		CheckBox24.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox24.Size = New System.Drawing.Size(97, 20)
		CheckBox24.TabIndex = 67
		CheckBox24.Text = ResourceStrings.GetString(136299806)
		CheckBox24.UseVisualStyleBackColor = False
		CheckBox24.Visible = False
		GroupBox05.BackColor = System.Drawing.Color.White
		GroupBox05.Controls.Add(CheckBox25)
		GroupBox05.Controls.Add(CheckBox26)
		GroupBox05.Controls.Add(CheckBox27)
		GroupBox05.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		GroupBox05.ForeColor = System.Drawing.SystemColors.ControlText
		GroupBox05.Location = New System.Drawing.Point(446, 369)
		GroupBox05.Name = ResourceStrings.GetString(136299785)
		GroupBox05.Padding = New System.Windows.Forms.Padding(0)
		GroupBox05.RightToLeft = System.Windows.Forms.RightToLeft.No
		GroupBox05.Size = New System.Drawing.Size(400, 69)
		GroupBox05.TabIndex = 132
		GroupBox05.TabStop = False
		GroupBox05.Text = ResourceStrings.GetString(136299838)
		CheckBox25.BackColor = System.Drawing.Color.White
		CheckBox25.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox25.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox25.ForeColor = System.Drawing.SystemColors.ControlText
		CheckBox25.Location = New System.Drawing.Point(16, 28)
		CheckBox25.Name = ResourceStrings.GetString(136299814)
		CheckBox25.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox25.Size = New System.Drawing.Size(89, 20)
		CheckBox25.TabIndex = 59
		CheckBox25.Text = ResourceStrings.GetString(136299862)
		CheckBox25.UseVisualStyleBackColor = False
		CheckBox26.BackColor = System.Drawing.Color.White
		CheckBox26.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox26.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox26.ForeColor = System.Drawing.SystemColors.ControlText
		CheckBox26.Location = New System.Drawing.Point(112, 28)
		CheckBox26.Name = ResourceStrings.GetString(136299844)
		CheckBox26.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox26.Size = New System.Drawing.Size(73, 20)
		CheckBox26.TabIndex = 58
		CheckBox26.Text = ResourceStrings.GetString(136299892)
		CheckBox26.UseVisualStyleBackColor = False
		CheckBox27.BackColor = System.Drawing.Color.White
		CheckBox27.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox27.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox27.ForeColor = System.Drawing.SystemColors.ControlText
		CheckBox27.Location = New System.Drawing.Point(192, 28)
		CheckBox27.Name = ResourceStrings.GetString(136299882)
		CheckBox27.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox27.Size = New System.Drawing.Size(89, 20)
		CheckBox27.TabIndex = 57
		CheckBox27.Text = ResourceStrings.GetString(136299673)
		CheckBox27.UseVisualStyleBackColor = False
		GroupBox06.BackColor = System.Drawing.Color.White
		GroupBox06.Controls.Add(CheckBox28)
		GroupBox06.Controls.Add(CheckBox29)
		GroupBox06.Controls.Add(CheckBox30)
		GroupBox06.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		GroupBox06.ForeColor = System.Drawing.SystemColors.ControlText
		GroupBox06.Location = New System.Drawing.Point(446, 294)
		GroupBox06.Name = ResourceStrings.GetString(136299662)
		GroupBox06.Padding = New System.Windows.Forms.Padding(0)
		GroupBox06.RightToLeft = System.Windows.Forms.RightToLeft.No
		GroupBox06.Size = New System.Drawing.Size(400, 69)
		GroupBox06.TabIndex = 131
		GroupBox06.TabStop = False
		GroupBox06.Text = ResourceStrings.GetString(136299651)
		CheckBox28.BackColor = System.Drawing.Color.White
		CheckBox28.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox28.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox28.ForeColor = System.Drawing.SystemColors.ControlText
		CheckBox28.Location = New System.Drawing.Point(16, 28)
		CheckBox28.Name = ResourceStrings.GetString(136299689)
		CheckBox28.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox28.Size = New System.Drawing.Size(89, 20)
		CheckBox28.TabIndex = 55
		CheckBox28.Text = ResourceStrings.GetString(136299737)
		CheckBox28.UseVisualStyleBackColor = False
		CheckBox29.BackColor = System.Drawing.Color.White
		CheckBox29.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox29.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox29.ForeColor = System.Drawing.SystemColors.ControlText
		CheckBox29.Location = New System.Drawing.Point(112, 28)
		CheckBox29.Name = ResourceStrings.GetString(136299720)
		CheckBox29.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox29.Size = New System.Drawing.Size(73, 20)
		CheckBox29.TabIndex = 54
		CheckBox29.Text = ResourceStrings.GetString(136299775)
		CheckBox29.UseVisualStyleBackColor = False
		CheckBox30.BackColor = System.Drawing.Color.White
		CheckBox30.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox30.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox30.ForeColor = System.Drawing.SystemColors.ControlText
		CheckBox30.Location = New System.Drawing.Point(192, 28)
		CheckBox30.Name = ResourceStrings.GetString(136299757)
		CheckBox30.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox30.Size = New System.Drawing.Size(89, 20)
		CheckBox30.TabIndex = 53
		CheckBox30.Text = ResourceStrings.GetString(136299548)
		CheckBox30.UseVisualStyleBackColor = False
		GroupBox07.BackColor = System.Drawing.Color.White
		GroupBox07.Controls.Add(TextBox09)
		GroupBox07.Controls.Add(TextBox10)
		GroupBox07.Controls.Add(TextBox11)
		GroupBox07.Controls.Add(TextBox12)
		GroupBox07.Controls.Add(TextBox13)
		GroupBox07.Controls.Add(Label08)
		GroupBox07.Controls.Add(Label09)
		GroupBox07.Controls.Add(Label10)
		GroupBox07.Controls.Add(Label11)
		GroupBox07.Controls.Add(Label12)
		GroupBox07.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		GroupBox07.ForeColor = System.Drawing.Color.Black
		GroupBox07.Location = New System.Drawing.Point(852, 260)
		GroupBox07.Name = ResourceStrings.GetString(136313121)
		GroupBox07.Padding = New System.Windows.Forms.Padding(0)
		GroupBox07.RightToLeft = System.Windows.Forms.RightToLeft.No
		GroupBox07.Size = New System.Drawing.Size(330, 225)
		GroupBox07.TabIndex = 137
		GroupBox07.TabStop = False
		GroupBox07.Text = ResourceStrings.GetString(136313174)
		TextBox09.AcceptsReturn = True
		TextBox09.BackColor = System.Drawing.Color.White
		TextBox09.BorderStyle = System.Windows.Forms.BorderStyle.None
		TextBox09.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox09.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		TextBox09.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox09.Location = New System.Drawing.Point(88, 43)
		TextBox09.MaxLength = 0
		TextBox09.Name = ResourceStrings.GetString(136313158)
		TextBox09.RightToLeft = System.Windows.Forms.RightToLeft.No
		TextBox09.Size = New System.Drawing.Size(209, 16)
		TextBox09.TabIndex = 10
		TextBox10.AcceptsReturn = True
		TextBox10.BackColor = System.Drawing.Color.White
		TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
		TextBox10.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox10.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		TextBox10.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox10.Location = New System.Drawing.Point(88, 76)
		TextBox10.MaxLength = 0
		TextBox10.Name = ResourceStrings.GetString(136313202)
		TextBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
		TextBox10.Size = New System.Drawing.Size(209, 16)
		TextBox10.TabIndex = 9
		TextBox11.AcceptsReturn = True
		TextBox11.BackColor = System.Drawing.Color.White
		TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
		TextBox11.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox11.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		TextBox11.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox11.Location = New System.Drawing.Point(88, 109)
		TextBox11.MaxLength = 0
		TextBox11.Name = ResourceStrings.GetString(136312989)
		TextBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
		TextBox11.Size = New System.Drawing.Size(209, 16)
		TextBox11.TabIndex = 8
		TextBox12.AcceptsReturn = True
		TextBox12.BackColor = System.Drawing.Color.White
		TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
		TextBox12.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox12.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		TextBox12.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox12.Location = New System.Drawing.Point(88, 142)
		TextBox12.MaxLength = 0
		TextBox12.Name = ResourceStrings.GetString(136312969)
		TextBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
		TextBox12.Size = New System.Drawing.Size(209, 16)
		TextBox12.TabIndex = 7
		TextBox13.AcceptsReturn = True
		TextBox13.BackColor = System.Drawing.Color.White
		TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
		TextBox13.Cursor = System.Windows.Forms.Cursors.IBeam
		TextBox13.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		TextBox13.ForeColor = System.Drawing.SystemColors.WindowText
		TextBox13.Location = New System.Drawing.Point(88, 175)
		TextBox13.MaxLength = 0
		TextBox13.Name = ResourceStrings.GetString(136313014)
		TextBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
		TextBox13.Size = New System.Drawing.Size(209, 16)
		TextBox13.TabIndex = 6
		Label08.BackColor = System.Drawing.Color.Transparent
		Label08.Cursor = System.Windows.Forms.Cursors.Default
		Label08.ForeColor = System.Drawing.Color.Black
		Label08.Location = New System.Drawing.Point(17, 177)
		Label08.Name = ResourceStrings.GetString(136308577)
		Label08.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label08.Size = New System.Drawing.Size(41, 23)
		Label08.TabIndex = 15
		Label08.Text = ResourceStrings.GetString(136308029)
		Label09.BackColor = System.Drawing.Color.Transparent
		Label09.Cursor = System.Windows.Forms.Cursors.Default
		Label09.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		Label09.ForeColor = System.Drawing.Color.Black
		Label09.Location = New System.Drawing.Point(16, 78)
		Label09.Name = ResourceStrings.GetString(136308409)
		Label09.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label09.Size = New System.Drawing.Size(57, 23)
		Label09.TabIndex = 14
		Label09.Text = ResourceStrings.GetString(136308200)
		Label10.BackColor = System.Drawing.Color.Transparent
		Label10.Cursor = System.Windows.Forms.Cursors.Default
		Label10.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		Label10.ForeColor = System.Drawing.Color.Black
		Label10.Location = New System.Drawing.Point(16, 45)
		Label10.Name = ResourceStrings.GetString(136307924)
		Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label10.Size = New System.Drawing.Size(65, 23)
		Label10.TabIndex = 13
		Label10.Text = ResourceStrings.GetString(136308217)
		Label11.BackColor = System.Drawing.Color.Transparent
		Label11.Cursor = System.Windows.Forms.Cursors.Default
		Label11.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		Label11.ForeColor = System.Drawing.Color.Black
		Label11.Location = New System.Drawing.Point(16, 144)
		Label11.Name = ResourceStrings.GetString(136313968)
		Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label11.Size = New System.Drawing.Size(65, 23)
		Label11.TabIndex = 12
		Label11.Text = ResourceStrings.GetString(136307981)
		Label12.BackColor = System.Drawing.Color.Transparent
		Label12.Cursor = System.Windows.Forms.Cursors.Default
		Label12.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		Label12.ForeColor = System.Drawing.Color.Black
		Label12.Location = New System.Drawing.Point(17, 111)
		Label12.Name = ResourceStrings.GetString(136312998)
		Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label12.Size = New System.Drawing.Size(57, 23)
		Label12.TabIndex = 11
		Label12.Text = ResourceStrings.GetString(136307998)
		GroupBox08.BackColor = System.Drawing.Color.White
		GroupBox08.Controls.Add(ComboBox01)
		GroupBox08.Controls.Add(ComboBox02)
		GroupBox08.Controls.Add(ComboBox03)
		GroupBox08.Controls.Add(ComboBox04)
		GroupBox08.Controls.Add(ComboBox05)
		GroupBox08.Controls.Add(FifthButton)
		GroupBox08.Controls.Add(SixthButton)
		GroupBox08.Controls.Add(SeventhButton)
		GroupBox08.Controls.Add(EighthButton)
		GroupBox08.Controls.Add(Label13)
		GroupBox08.Controls.Add(Label14)
		GroupBox08.Controls.Add(Label15)
		GroupBox08.Controls.Add(Label16)
		GroupBox08.Controls.Add(Label17)
		GroupBox08.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		GroupBox08.ForeColor = System.Drawing.Color.Black
		GroupBox08.Location = New System.Drawing.Point(852, 40)
		GroupBox08.Name = ResourceStrings.GetString(136314285)
		GroupBox08.Padding = New System.Windows.Forms.Padding(0)
		GroupBox08.RightToLeft = System.Windows.Forms.RightToLeft.No
		GroupBox08.Size = New System.Drawing.Size(330, 214)
		GroupBox08.TabIndex = 136
		GroupBox08.TabStop = False
		GroupBox08.Text = ResourceStrings.GetString(136300162)
		ComboBox01.BackColor = System.Drawing.SystemColors.Window
		ComboBox01.Cursor = System.Windows.Forms.Cursors.Default
		ComboBox01.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		ComboBox01.ForeColor = System.Drawing.SystemColors.WindowText
		ComboBox01.Location = New System.Drawing.Point(88, 164)
		ComboBox01.Name = ResourceStrings.GetString(136314211)
		ComboBox01.RightToLeft = System.Windows.Forms.RightToLeft.No
		ComboBox01.Size = New System.Drawing.Size(137, 23)
		ComboBox01.TabIndex = 25
		ComboBox02.BackColor = System.Drawing.SystemColors.Window
		ComboBox02.Cursor = System.Windows.Forms.Cursors.Default
		ComboBox02.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		ComboBox02.ForeColor = System.Drawing.SystemColors.WindowText
		ComboBox02.Location = New System.Drawing.Point(88, 65)
		ComboBox02.Name = ResourceStrings.GetString(136314225)
		ComboBox02.RightToLeft = System.Windows.Forms.RightToLeft.No
		ComboBox02.Size = New System.Drawing.Size(137, 23)
		ComboBox02.TabIndex = 24
		ComboBox03.BackColor = System.Drawing.SystemColors.Window
		ComboBox03.Cursor = System.Windows.Forms.Cursors.Default
		ComboBox03.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		ComboBox03.ForeColor = System.Drawing.SystemColors.WindowText
		ComboBox03.Location = New System.Drawing.Point(88, 131)
		ComboBox03.Name = ResourceStrings.GetString(136314181)
		ComboBox03.RightToLeft = System.Windows.Forms.RightToLeft.No
		ComboBox03.Size = New System.Drawing.Size(137, 23)
		ComboBox03.TabIndex = 23
		ComboBox04.BackColor = System.Drawing.SystemColors.Window
		ComboBox04.Cursor = System.Windows.Forms.Cursors.Default
		ComboBox04.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		ComboBox04.ForeColor = System.Drawing.SystemColors.WindowText
		ComboBox04.Location = New System.Drawing.Point(88, 32)
		ComboBox04.Name = ResourceStrings.GetString(136314202)
		ComboBox04.RightToLeft = System.Windows.Forms.RightToLeft.No
		ComboBox04.Size = New System.Drawing.Size(137, 23)
		ComboBox04.TabIndex = 22
		ComboBox05.BackColor = System.Drawing.SystemColors.Window
		ComboBox05.Cursor = System.Windows.Forms.Cursors.Default
		ComboBox05.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		ComboBox05.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!)
		ComboBox05.ForeColor = System.Drawing.SystemColors.WindowText
		ComboBox05.Location = New System.Drawing.Point(88, 98)
		ComboBox05.Name = ResourceStrings.GetString(136314159)
		ComboBox05.RightToLeft = System.Windows.Forms.RightToLeft.No
		ComboBox05.Size = New System.Drawing.Size(137, 23)
		ComboBox05.TabIndex = 21
		FifthButton.BackColor = System.Drawing.Color.White
		FifthButton.Cursor = System.Windows.Forms.Cursors.Default
		FifthButton.FlatAppearance.BorderSize = 0
		FifthButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		FifthButton.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		FifthButton.ForeColor = System.Drawing.Color.FromArgb(0, 126, 249)
		FifthButton.Location = New System.Drawing.Point(243, 27)
		FifthButton.Name = ResourceStrings.GetString(136314113)
		FifthButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		FifthButton.Size = New System.Drawing.Size(80, 29)
		FifthButton.TabIndex = 20
		FifthButton.Text = ResourceStrings.GetString(136314362)
		FifthButton.UseVisualStyleBackColor = False
		SixthButton.BackColor = System.Drawing.Color.White
		SixthButton.Cursor = System.Windows.Forms.Cursors.Default
		SixthButton.FlatAppearance.BorderSize = 0
		SixthButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		SixthButton.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		SixthButton.ForeColor = System.Drawing.Color.FromArgb(0, 126, 249)
		SixthButton.Location = New System.Drawing.Point(243, 61)
		SixthButton.Name = ResourceStrings.GetString(136314132)
		SixthButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		SixthButton.Size = New System.Drawing.Size(80, 29)
		SixthButton.TabIndex = 19
		SixthButton.Text = ResourceStrings.GetString(136314362)
		SixthButton.UseVisualStyleBackColor = False
		SeventhButton.BackColor = System.Drawing.Color.White
		SeventhButton.Cursor = System.Windows.Forms.Cursors.Default
		SeventhButton.FlatAppearance.BorderSize = 0
		SeventhButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		SeventhButton.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		SeventhButton.ForeColor = System.Drawing.Color.FromArgb(0, 126, 249)
		SeventhButton.Location = New System.Drawing.Point(243, 126)
		SeventhButton.Name = ResourceStrings.GetString(136314349)
		SeventhButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		SeventhButton.Size = New System.Drawing.Size(80, 29)
		SeventhButton.TabIndex = 18
		SeventhButton.Text = ResourceStrings.GetString(136314362)
		SeventhButton.UseVisualStyleBackColor = False
		EighthButton.BackColor = System.Drawing.Color.White
		EighthButton.Cursor = System.Windows.Forms.Cursors.Default
		EighthButton.FlatAppearance.BorderSize = 0
		EighthButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		EighthButton.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		EighthButton.ForeColor = System.Drawing.Color.FromArgb(0, 126, 249)
		EighthButton.Location = New System.Drawing.Point(243, 159)
		EighthButton.Name = ResourceStrings.GetString(136314312)
		EighthButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		EighthButton.Size = New System.Drawing.Size(80, 29)
		EighthButton.TabIndex = 17
		EighthButton.Text = ResourceStrings.GetString(136314362)
		EighthButton.UseVisualStyleBackColor = False
		Label13.BackColor = System.Drawing.Color.Transparent
		Label13.Cursor = System.Windows.Forms.Cursors.Default
		Label13.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label13.ForeColor = System.Drawing.Color.Black
		Label13.Location = New System.Drawing.Point(17, 166)
		Label13.Name = ResourceStrings.GetString(136308567)
		Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label13.Size = New System.Drawing.Size(41, 23)
		Label13.TabIndex = 30
		Label13.Text = ResourceStrings.GetString(136308029)
		Label14.BackColor = System.Drawing.Color.Transparent
		Label14.Cursor = System.Windows.Forms.Cursors.Default
		Label14.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label14.ForeColor = System.Drawing.Color.Black
		Label14.Location = New System.Drawing.Point(16, 69)
		Label14.Name = ResourceStrings.GetString(136308538)
		Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label14.Size = New System.Drawing.Size(57, 23)
		Label14.TabIndex = 29
		Label14.Text = ResourceStrings.GetString(136308200)
		Label15.BackColor = System.Drawing.Color.Transparent
		Label15.Cursor = System.Windows.Forms.Cursors.Default
		Label15.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label15.ForeColor = System.Drawing.Color.Black
		Label15.Location = New System.Drawing.Point(16, 36)
		Label15.Name = ResourceStrings.GetString(136314002)
		Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label15.Size = New System.Drawing.Size(65, 23)
		Label15.TabIndex = 28
		Label15.Text = ResourceStrings.GetString(136308217)
		Label16.BackColor = System.Drawing.Color.Transparent
		Label16.Cursor = System.Windows.Forms.Cursors.Default
		Label16.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label16.ForeColor = System.Drawing.Color.Black
		Label16.Location = New System.Drawing.Point(17, 136)
		Label16.Name = ResourceStrings.GetString(136308709)
		Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label16.Size = New System.Drawing.Size(65, 23)
		Label16.TabIndex = 27
		Label16.Text = ResourceStrings.GetString(136307981)
		Label17.BackColor = System.Drawing.Color.Transparent
		Label17.Cursor = System.Windows.Forms.Cursors.Default
		Label17.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label17.ForeColor = System.Drawing.Color.Black
		Label17.Location = New System.Drawing.Point(16, 103)
		Label17.Name = ResourceStrings.GetString(136307727)
		Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label17.Size = New System.Drawing.Size(57, 23)
		Label17.TabIndex = 26
		Label17.Text = ResourceStrings.GetString(136307998)
		GroupBox09.BackColor = System.Drawing.Color.White
		GroupBox09.Controls.Add(CheckBox31)
		GroupBox09.Controls.Add(CheckBox32)
		GroupBox09.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		GroupBox09.ForeColor = System.Drawing.SystemColors.ControlText
		GroupBox09.Location = New System.Drawing.Point(852, 491)
		GroupBox09.Name = ResourceStrings.GetString(136314760)
		GroupBox09.Padding = New System.Windows.Forms.Padding(0)
		GroupBox09.RightToLeft = System.Windows.Forms.RightToLeft.No
		GroupBox09.Size = New System.Drawing.Size(330, 60)
		GroupBox09.TabIndex = 138
		GroupBox09.TabStop = False
		GroupBox09.Text = ResourceStrings.GetString(136299538)
		CheckBox31.BackColor = System.Drawing.Color.White
		CheckBox31.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox31.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox31.ForeColor = System.Drawing.SystemColors.ControlText
		CheckBox31.Location = New System.Drawing.Point(142, 23)
		CheckBox31.Name = ResourceStrings.GetString(136300255)
		CheckBox31.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox31.Size = New System.Drawing.Size(181, 20)
		CheckBox31.TabIndex = 95
		CheckBox31.Text = ResourceStrings.GetString(136300234)
		CheckBox31.UseVisualStyleBackColor = False
		CheckBox32.BackColor = System.Drawing.Color.White
		CheckBox32.Cursor = System.Windows.Forms.Cursors.Default
		CheckBox32.Font = New System.Drawing.Font(ResourceStrings.GetString(136307843), 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		CheckBox32.ForeColor = System.Drawing.SystemColors.ControlText
		CheckBox32.Location = New System.Drawing.Point(16, 23)
		CheckBox32.Name = ResourceStrings.GetString(136299606)
		CheckBox32.RightToLeft = System.Windows.Forms.RightToLeft.No
		CheckBox32.Size = New System.Drawing.Size(120, 20)
		CheckBox32.TabIndex = 94
		CheckBox32.Text = ResourceStrings.GetString(136299585)
		CheckBox32.UseVisualStyleBackColor = False
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7!, 13!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(1234, 661)
		Me.Controls.Add(GroupBox09)
		Me.Controls.Add(GroupBox07)
		Me.Controls.Add(GroupBox08)
		Me.Controls.Add(GroupBox02)
		Me.Controls.Add(GroupBox03)
		Me.Controls.Add(GroupBox04)
		Me.Controls.Add(GroupBox05)
		Me.Controls.Add(GroupBox06)
		Me.Controls.Add(GroupBox01)
		Me.Controls.Add(FourthButton)
		Me.Controls.Add(TextBox01)
		Me.Controls.Add(MainPanel)
		Me.Controls.Add(StartupGroup)
		Me.Controls.Add(ServiceNameBox)
		Me.Controls.Add(DisplayNameBox)
		Me.Controls.Add(BinaryPathBox)
		Me.Controls.Add(AccountBox)
		Me.Controls.Add(NameLabel)
		Me.Controls.Add(StartupLabel)
		Me.Controls.Add(PathLabel)
		Me.Controls.Add(AccountLabel)
		Me.Controls.Add(PasswordLabel)
		Me.Controls.Add(DescriptionLabel)
		Me.Controls.Add(StatusLabel)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font(ResourceStrings.GetString(136308346), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject(ResourceStrings.GetString(136308328)), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 30)
		Me.MaximizeBox = False
		Me.Name = ResourceStrings.GetString(136302205)
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = ResourceStrings.GetString(136302178)
		StartupGroup.ResumeLayout(False)
		MainPanel.ResumeLayout(False)
		GroupBox01.ResumeLayout(False)
		GroupBox01.PerformLayout()
		GroupBox02.ResumeLayout(False)
		GroupBox03.ResumeLayout(False)
		GroupBox04.ResumeLayout(False)
		GroupBox05.ResumeLayout(False)
		GroupBox06.ResumeLayout(False)
		GroupBox07.ResumeLayout(False)
		GroupBox07.PerformLayout()
		GroupBox08.ResumeLayout(False)
		GroupBox09.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
