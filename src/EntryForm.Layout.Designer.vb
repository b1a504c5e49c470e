Partial Friend NotInheritable Class EntryForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EntryForm))
        Me.HintTip = New System.Windows.Forms.ToolTip(Me._components)
        Me.Slot01 = New System.Windows.Forms.TextBox
        Me.Slot02 = New System.Windows.Forms.TextBox
        Me.companyNameTextBox = New System.Windows.Forms.TextBox
        Me.Slot04 = New System.Windows.Forms.TextBox
        Me.Slot05 = New System.Windows.Forms.TextBox
        Me.Slot06 = New System.Windows.Forms.TextBox
        Me.Slot07 = New System.Windows.Forms.TextBox
        Me.Slot08 = New System.Windows.Forms.TextBox
        Me.Slot09 = New System.Windows.Forms.TextBox
        Me.yearTextBox = New System.Windows.Forms.TextBox
        Me.Slot11 = New System.Windows.Forms.TextBox
        Me.Slot12 = New System.Windows.Forms.TextBox
        Me.Slot13 = New System.Windows.Forms.TextBox
        Me.Slot14 = New System.Windows.Forms.TextBox
        Me.Slot15 = New System.Windows.Forms.TextBox
        Me.Slot16 = New System.Windows.Forms.TextBox
        Me.Slot17 = New System.Windows.Forms.TextBox
        Me.supplierAccountTextBox = New System.Windows.Forms.TextBox
        Me.Slot19 = New System.Windows.Forms.TextBox
        Me.Slot20 = New System.Windows.Forms.TextBox
        Me.Slot21 = New System.Windows.Forms.TextBox
        Me.Slot22 = New System.Windows.Forms.TextBox
        Me.Slot23 = New System.Windows.Forms.TextBox
        Me.periodComboBox = New System.Windows.Forms.ComboBox
        Me.categoryTextBox = New System.Windows.Forms.TextBox
        Me.Slot26 = New System.Windows.Forms.TextBox
        Me.Slot27 = New System.Windows.Forms.TextBox
        Me.Slot28 = New System.Windows.Forms.TextBox
        Me.Slot29 = New System.Windows.Forms.ComboBox
        Me.Slot30 = New System.Windows.Forms.Label
        Me.Slot31 = New System.Windows.Forms.Label
        Me.Slot32 = New System.Windows.Forms.Label
        Me.employeeNumberLabel = New System.Windows.Forms.Label
        Me.Slot34 = New System.Windows.Forms.Label
        Me.Slot35 = New System.Windows.Forms.Label
        Me.Slot36 = New System.Windows.Forms.Label
        Me.Slot37 = New System.Windows.Forms.Label
        Me.Slot38 = New System.Windows.Forms.Label
        Me.Slot39 = New System.Windows.Forms.Label
        Me.Slot40 = New System.Windows.Forms.Label
        Me.Slot41 = New System.Windows.Forms.Label
        Me.Slot42 = New System.Windows.Forms.Label
        Me.Slot43 = New System.Windows.Forms.Label
        Me.Slot44 = New System.Windows.Forms.Label
        Me.Slot45 = New System.Windows.Forms.Label
        Me.Slot46 = New System.Windows.Forms.Label
        Me.Slot47 = New System.Windows.Forms.Label
        Me.Slot48 = New System.Windows.Forms.Label
        Me.Slot49 = New System.Windows.Forms.Label
        Me.Slot50 = New System.Windows.Forms.Label
        Me.Slot51 = New System.Windows.Forms.Label
        Me.Slot52 = New System.Windows.Forms.Label
        Me.Slot53 = New System.Windows.Forms.Label
        Me.Slot54 = New System.Windows.Forms.Label
        Me.Slot55 = New System.Windows.Forms.Label
        Me.headerPanel = New System.Windows.Forms.Panel
        Me.footerLabel = New System.Windows.Forms.Label
        Me.notesTextBox = New System.Windows.Forms.TextBox
        Me.nextRecordButton = New System.Windows.Forms.Button
        Me.previousRecordButton = New System.Windows.Forms.Button
        Me.closeButton = New System.Windows.Forms.Button
        Me.firstRecordButton = New System.Windows.Forms.Button
        Me.lastRecordButton = New System.Windows.Forms.Button
        Me.deleteButton = New System.Windows.Forms.Button
        Me.loadTypeCButton = New System.Windows.Forms.Button
        Me.loadDefaultButton = New System.Windows.Forms.Button
        Me.loadTypeBButton = New System.Windows.Forms.Button
        Me.loadTypeDButton = New System.Windows.Forms.Button
        Me.loadTypeJButton = New System.Windows.Forms.Button
        Me.loadTypeIButton = New System.Windows.Forms.Button
        Me.loadTypeEButton = New System.Windows.Forms.Button
        Me.loadTypeHButton = New System.Windows.Forms.Button
        Me.loadTypeKButton = New System.Windows.Forms.Button
        Me.titleLabel = New System.Windows.Forms.Label
        Me.messageLabel = New System.Windows.Forms.Label
        Me.loadTypeFButton = New System.Windows.Forms.Button
        Me.loadTypeGButton = New System.Windows.Forms.Button
        Me.searchTextBox = New System.Windows.Forms.TextBox
        Me.searchLabel = New System.Windows.Forms.Label
        Me.keyTextBox = New System.Windows.Forms.TextBox
        Me.keyLabel = New System.Windows.Forms.Label
        Me.countLabel = New System.Windows.Forms.Label
        Me.countTextBox = New System.Windows.Forms.TextBox
        Me.nameTextBox = New System.Windows.Forms.TextBox
        Me.valueTextBox = New System.Windows.Forms.TextBox
        Me.valueLabel = New System.Windows.Forms.Label
        Me.detailLabel = New System.Windows.Forms.Label
        Me.detailCaptionLabel = New System.Windows.Forms.Label
        Me.footerPanel = New System.Windows.Forms.Panel
        Me.headerPanel.SuspendLayout()
        Me.footerPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Slot01
        '
        Me.Slot01.AcceptsReturn = True
        Me.Slot01.BackColor = System.Drawing.Color.White
        Me.Slot01.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Slot01.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot01.Enabled = False
        Me.Slot01.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot01.Location = New System.Drawing.Point(130, 50)
        Me.Slot01.MaxLength = 0
        Me.Slot01.Name = ""
        Me.Slot01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot01.Size = New System.Drawing.Size(240, 16)
        Me.Slot01.TabIndex = 47
        '
        'Slot02
        '
        Me.Slot02.AcceptsReturn = True
        Me.Slot02.BackColor = System.Drawing.Color.White
        Me.Slot02.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Slot02.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot02.Enabled = False
        Me.Slot02.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot02.Location = New System.Drawing.Point(130, 83)
        Me.Slot02.MaxLength = 0
        Me.Slot02.Name = ""
        Me.Slot02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot02.Size = New System.Drawing.Size(240, 16)
        Me.Slot02.TabIndex = 56
        '
        'companyNameTextBox
        '
        Me.companyNameTextBox.AcceptsReturn = True
        Me.companyNameTextBox.BackColor = System.Drawing.Color.White
        Me.companyNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.companyNameTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.companyNameTextBox.Enabled = False
        Me.companyNameTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.companyNameTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.companyNameTextBox.Location = New System.Drawing.Point(130, 116)
        Me.companyNameTextBox.MaxLength = 0
        Me.companyNameTextBox.Name = ""
        Me.companyNameTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.companyNameTextBox.Size = New System.Drawing.Size(240, 16)
        Me.companyNameTextBox.TabIndex = 55
        '
        'Slot04
        '
        Me.Slot04.AcceptsReturn = True
        Me.Slot04.BackColor = System.Drawing.Color.White
        Me.Slot04.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot04.Enabled = False
        Me.Slot04.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot04.Location = New System.Drawing.Point(130, 182)
        Me.Slot04.MaxLength = 0
        Me.Slot04.Name = ""
        Me.Slot04.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot04.Size = New System.Drawing.Size(240, 23)
        Me.Slot04.TabIndex = 54
        '
        'Slot05
        '
        Me.Slot05.AcceptsReturn = True
        Me.Slot05.BackColor = System.Drawing.Color.White
        Me.Slot05.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot05.Enabled = False
        Me.Slot05.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot05.Location = New System.Drawing.Point(130, 215)
        Me.Slot05.MaxLength = 0
        Me.Slot05.Name = ""
        Me.Slot05.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot05.Size = New System.Drawing.Size(240, 23)
        Me.Slot05.TabIndex = 53
        '
        'Slot06
        '
        Me.Slot06.AcceptsReturn = True
        Me.Slot06.BackColor = System.Drawing.Color.White
        Me.Slot06.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot06.Enabled = False
        Me.Slot06.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot06.Location = New System.Drawing.Point(130, 249)
        Me.Slot06.MaxLength = 0
        Me.Slot06.Name = ""
        Me.Slot06.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot06.Size = New System.Drawing.Size(240, 23)
        Me.Slot06.TabIndex = 52
        '
        'Slot07
        '
        Me.Slot07.AcceptsReturn = True
        Me.Slot07.BackColor = System.Drawing.Color.White
        Me.Slot07.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot07.Enabled = False
        Me.Slot07.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot07.Location = New System.Drawing.Point(130, 280)
        Me.Slot07.MaxLength = 0
        Me.Slot07.Name = ""
        Me.Slot07.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot07.Size = New System.Drawing.Size(240, 23)
        Me.Slot07.TabIndex = 51
        '
        'Slot08
        '
        Me.Slot08.AcceptsReturn = True
        Me.Slot08.BackColor = System.Drawing.Color.White
        Me.Slot08.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot08.Enabled = False
        Me.Slot08.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot08.Location = New System.Drawing.Point(562, 413)
        Me.Slot08.MaxLength = 0
        Me.Slot08.Name = ""
        Me.Slot08.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot08.Size = New System.Drawing.Size(139, 23)
        Me.Slot08.TabIndex = 50
        '
        'Slot09
        '
        Me.Slot09.AcceptsReturn = True
        Me.Slot09.BackColor = System.Drawing.Color.White
        Me.Slot09.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot09.Enabled = False
        Me.Slot09.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot09.Location = New System.Drawing.Point(176, 347)
        Me.Slot09.MaxLength = 0
        Me.Slot09.Name = ""
        Me.Slot09.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot09.Size = New System.Drawing.Size(41, 23)
        Me.Slot09.TabIndex = 49
        '
        'yearTextBox
        '
        Me.yearTextBox.AcceptsReturn = True
        Me.yearTextBox.BackColor = System.Drawing.Color.White
        Me.yearTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.yearTextBox.Enabled = False
        Me.yearTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yearTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.yearTextBox.Location = New System.Drawing.Point(130, 446)
        Me.yearTextBox.MaxLength = 0
        Me.yearTextBox.Name = ""
        Me.yearTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.yearTextBox.Size = New System.Drawing.Size(240, 23)
        Me.yearTextBox.TabIndex = 48
        '
        'Slot11
        '
        Me.Slot11.AcceptsReturn = True
        Me.Slot11.BackColor = System.Drawing.Color.White
        Me.Slot11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot11.Enabled = False
        Me.Slot11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot11.Location = New System.Drawing.Point(130, 380)
        Me.Slot11.MaxLength = 0
        Me.Slot11.Name = ""
        Me.Slot11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot11.Size = New System.Drawing.Size(240, 23)
        Me.Slot11.TabIndex = 46
        '
        'Slot12
        '
        Me.Slot12.AcceptsReturn = True
        Me.Slot12.BackColor = System.Drawing.Color.White
        Me.Slot12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot12.Enabled = False
        Me.Slot12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot12.Location = New System.Drawing.Point(130, 413)
        Me.Slot12.MaxLength = 0
        Me.Slot12.Name = ""
        Me.Slot12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot12.Size = New System.Drawing.Size(240, 23)
        Me.Slot12.TabIndex = 45
        '
        'Slot13
        '
        Me.Slot13.AcceptsReturn = True
        Me.Slot13.BackColor = System.Drawing.Color.White
        Me.Slot13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot13.Enabled = False
        Me.Slot13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot13.Location = New System.Drawing.Point(460, 414)
        Me.Slot13.MaxLength = 0
        Me.Slot13.Name = ""
        Me.Slot13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot13.Size = New System.Drawing.Size(41, 23)
        Me.Slot13.TabIndex = 44
        '
        'Slot14
        '
        Me.Slot14.AcceptsReturn = True
        Me.Slot14.BackColor = System.Drawing.Color.White
        Me.Slot14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot14.Enabled = False
        Me.Slot14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot14.Location = New System.Drawing.Point(460, 380)
        Me.Slot14.MaxLength = 0
        Me.Slot14.Name = ""
        Me.Slot14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot14.Size = New System.Drawing.Size(240, 23)
        Me.Slot14.TabIndex = 43
        '
        'Slot15
        '
        Me.Slot15.AcceptsReturn = True
        Me.Slot15.BackColor = System.Drawing.Color.White
        Me.Slot15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot15.Enabled = False
        Me.Slot15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot15.Location = New System.Drawing.Point(460, 49)
        Me.Slot15.MaxLength = 0
        Me.Slot15.Name = ""
        Me.Slot15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot15.Size = New System.Drawing.Size(240, 23)
        Me.Slot15.TabIndex = 42
        '
        'Slot16
        '
        Me.Slot16.AcceptsReturn = True
        Me.Slot16.BackColor = System.Drawing.Color.White
        Me.Slot16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot16.Enabled = False
        Me.Slot16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot16.Location = New System.Drawing.Point(461, 82)
        Me.Slot16.MaxLength = 0
        Me.Slot16.Name = ""
        Me.Slot16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot16.Size = New System.Drawing.Size(240, 23)
        Me.Slot16.TabIndex = 41
        '
        'Slot17
        '
        Me.Slot17.AcceptsReturn = True
        Me.Slot17.BackColor = System.Drawing.Color.White
        Me.Slot17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot17.Enabled = False
        Me.Slot17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot17.Location = New System.Drawing.Point(461, 115)
        Me.Slot17.MaxLength = 0
        Me.Slot17.Name = ""
        Me.Slot17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot17.Size = New System.Drawing.Size(240, 23)
        Me.Slot17.TabIndex = 40
        '
        'supplierAccountTextBox
        '
        Me.supplierAccountTextBox.AcceptsReturn = True
        Me.supplierAccountTextBox.BackColor = System.Drawing.Color.White
        Me.supplierAccountTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.supplierAccountTextBox.Enabled = False
        Me.supplierAccountTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.supplierAccountTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.supplierAccountTextBox.Location = New System.Drawing.Point(461, 148)
        Me.supplierAccountTextBox.MaxLength = 0
        Me.supplierAccountTextBox.Name = ""
        Me.supplierAccountTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.supplierAccountTextBox.Size = New System.Drawing.Size(240, 23)
        Me.supplierAccountTextBox.TabIndex = 39
        '
        'Slot19
        '
        Me.Slot19.AcceptsReturn = True
        Me.Slot19.BackColor = System.Drawing.Color.White
        Me.Slot19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot19.Enabled = False
        Me.Slot19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot19.Location = New System.Drawing.Point(461, 181)
        Me.Slot19.MaxLength = 0
        Me.Slot19.Name = ""
        Me.Slot19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot19.Size = New System.Drawing.Size(240, 23)
        Me.Slot19.TabIndex = 38
        '
        'Slot20
        '
        Me.Slot20.AcceptsReturn = True
        Me.Slot20.BackColor = System.Drawing.Color.White
        Me.Slot20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot20.Enabled = False
        Me.Slot20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot20.Location = New System.Drawing.Point(461, 214)
        Me.Slot20.MaxLength = 0
        Me.Slot20.Name = ""
        Me.Slot20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot20.Size = New System.Drawing.Size(240, 23)
        Me.Slot20.TabIndex = 37
        '
        'Slot21
        '
        Me.Slot21.AcceptsReturn = True
        Me.Slot21.BackColor = System.Drawing.Color.White
        Me.Slot21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot21.Enabled = False
        Me.Slot21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot21.Location = New System.Drawing.Point(130, 314)
        Me.Slot21.MaxLength = 0
        Me.Slot21.Name = ""
        Me.Slot21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot21.Size = New System.Drawing.Size(571, 23)
        Me.Slot21.TabIndex = 36
        '
        'Slot22
        '
        Me.Slot22.AcceptsReturn = True
        Me.Slot22.BackColor = System.Drawing.Color.White
        Me.Slot22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot22.Enabled = False
        Me.Slot22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot22.Location = New System.Drawing.Point(462, 347)
        Me.Slot22.MaxLength = 0
        Me.Slot22.Name = ""
        Me.Slot22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot22.Size = New System.Drawing.Size(238, 23)
        Me.Slot22.TabIndex = 35
        '
        'Slot23
        '
        Me.Slot23.AcceptsReturn = True
        Me.Slot23.BackColor = System.Drawing.Color.White
        Me.Slot23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Slot23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot23.Enabled = False
        Me.Slot23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot23.Location = New System.Drawing.Point(130, 149)
        Me.Slot23.MaxLength = 0
        Me.Slot23.Name = ""
        Me.Slot23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot23.Size = New System.Drawing.Size(240, 16)
        Me.Slot23.TabIndex = 34
        '
        'periodComboBox
        '
        Me.periodComboBox.BackColor = System.Drawing.SystemColors.Window
        Me.periodComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.periodComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.periodComboBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.periodComboBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.periodComboBox.Location = New System.Drawing.Point(903, 467)
        Me.periodComboBox.Name = "cbxTipo"
        Me.periodComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.periodComboBox.Size = New System.Drawing.Size(211, 23)
        Me.periodComboBox.TabIndex = 31
        '
        'categoryTextBox
        '
        Me.categoryTextBox.AcceptsReturn = True
        Me.categoryTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.categoryTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.categoryTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.categoryTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.categoryTextBox.Location = New System.Drawing.Point(1051, 59)
        Me.categoryTextBox.MaxLength = 0
        Me.categoryTextBox.Name = "txtcuil"
        Me.categoryTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.categoryTextBox.Size = New System.Drawing.Size(10, 20)
        Me.categoryTextBox.TabIndex = 3
        Me.categoryTextBox.Text = "txtcuil"
        Me.categoryTextBox.Visible = False
        '
        'Slot26
        '
        Me.Slot26.AcceptsReturn = True
        Me.Slot26.BackColor = System.Drawing.SystemColors.Window
        Me.Slot26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot26.Location = New System.Drawing.Point(1019, 59)
        Me.Slot26.MaxLength = 0
        Me.Slot26.Name = "txtRazonSocial"
        Me.Slot26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot26.Size = New System.Drawing.Size(10, 20)
        Me.Slot26.TabIndex = 2
        Me.Slot26.Text = "txtRazonSocial"
        Me.Slot26.Visible = False
        '
        'Slot27
        '
        Me.Slot27.AcceptsReturn = True
        Me.Slot27.BackColor = System.Drawing.SystemColors.Window
        Me.Slot27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot27.Location = New System.Drawing.Point(1003, 59)
        Me.Slot27.MaxLength = 0
        Me.Slot27.Name = "txtCalle"
        Me.Slot27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot27.Size = New System.Drawing.Size(10, 20)
        Me.Slot27.TabIndex = 1
        Me.Slot27.Text = "txtCalle"
        Me.Slot27.Visible = False
        '
        'Slot28
        '
        Me.Slot28.AcceptsReturn = True
        Me.Slot28.BackColor = System.Drawing.SystemColors.Window
        Me.Slot28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Slot28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot28.Location = New System.Drawing.Point(1035, 59)
        Me.Slot28.MaxLength = 0
        Me.Slot28.Name = ""
        Me.Slot28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot28.Size = New System.Drawing.Size(10, 20)
        Me.Slot28.TabIndex = 0
        Me.Slot28.Text = ""
        Me.Slot28.Visible = False
        '
        'Slot29
        '
        Me.Slot29.BackColor = System.Drawing.SystemColors.Window
        Me.Slot29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Slot29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Slot29.Location = New System.Drawing.Point(903, 431)
        Me.Slot29.Name = ""
        Me.Slot29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot29.Size = New System.Drawing.Size(211, 23)
        Me.Slot29.TabIndex = 7
        '
        'Slot30
        '
        Me.Slot30.AutoSize = True
        Me.Slot30.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Slot30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot30.ForeColor = System.Drawing.Color.White
        Me.Slot30.Location = New System.Drawing.Point(799, 469)
        Me.Slot30.Name = "txtLocalidad"
        Me.Slot30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot30.Size = New System.Drawing.Size(73, 15)
        Me.Slot30.TabIndex = 32
        Me.Slot30.Text = "Localidad:"
        Me.Slot30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Slot31
        '
        Me.Slot31.AutoSize = True
        Me.Slot31.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.Slot31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot31.ForeColor = System.Drawing.Color.White
        Me.Slot31.Location = New System.Drawing.Point(799, 434)
        Me.Slot31.Name = ""
        Me.Slot31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot31.Size = New System.Drawing.Size(69, 15)
        Me.Slot31.TabIndex = 30
        Me.Slot31.Text = ""
        Me.Slot31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Slot32
        '
        Me.Slot32.AutoSize = True
        Me.Slot32.BackColor = System.Drawing.Color.Transparent
        Me.Slot32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot32.ForeColor = System.Drawing.Color.Black
        Me.Slot32.Location = New System.Drawing.Point(42, 52)
        Me.Slot32.Name = "lblPais"
        Me.Slot32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot32.Size = New System.Drawing.Size(59, 15)
        Me.Slot32.TabIndex = 29
        Me.Slot32.Text = "Empresa:"
        Me.Slot32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'employeeNumberLabel
        '
        Me.employeeNumberLabel.BackColor = System.Drawing.Color.Transparent
        Me.employeeNumberLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.employeeNumberLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.employeeNumberLabel.ForeColor = System.Drawing.Color.Black
        Me.employeeNumberLabel.Location = New System.Drawing.Point(42, 150)
        Me.employeeNumberLabel.Name = "Label3"
        Me.employeeNumberLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.employeeNumberLabel.Size = New System.Drawing.Size(49, 17)
        Me.employeeNumberLabel.TabIndex = 28
        Me.employeeNumberLabel.Text = "Calle :"
        '
        'Slot34
        '
        Me.Slot34.BackColor = System.Drawing.Color.Transparent
        Me.Slot34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot34.ForeColor = System.Drawing.Color.Black
        Me.Slot34.Location = New System.Drawing.Point(39, 455)
        Me.Slot34.Name = "Label7"
        Me.Slot34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot34.Size = New System.Drawing.Size(49, 17)
        Me.Slot34.TabIndex = 27
        Me.Slot34.Text = "Numero :"
        '
        'Slot35
        '
        Me.Slot35.BackColor = System.Drawing.Color.Transparent
        Me.Slot35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot35.ForeColor = System.Drawing.Color.Black
        Me.Slot35.Location = New System.Drawing.Point(42, 419)
        Me.Slot35.Name = "lblFechaInicio"
        Me.Slot35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot35.Size = New System.Drawing.Size(49, 17)
        Me.Slot35.TabIndex = 26
        Me.Slot35.Text = "Numero:"
        '
        'Slot36
        '
        Me.Slot36.BackColor = System.Drawing.Color.Transparent
        Me.Slot36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot36.ForeColor = System.Drawing.Color.Black
        Me.Slot36.Location = New System.Drawing.Point(395, 419)
        Me.Slot36.Name = "Label58"
        Me.Slot36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot36.Size = New System.Drawing.Size(49, 17)
        Me.Slot36.TabIndex = 25
        Me.Slot36.Text = "Piso :"
        '
        'Slot37
        '
        Me.Slot37.BackColor = System.Drawing.Color.Transparent
        Me.Slot37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot37.ForeColor = System.Drawing.Color.Black
        Me.Slot37.Location = New System.Drawing.Point(39, 386)
        Me.Slot37.Name = "Label60"
        Me.Slot37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot37.Size = New System.Drawing.Size(74, 17)
        Me.Slot37.TabIndex = 24
        Me.Slot37.Text = "Localidad :"
        '
        'Slot38
        '
        Me.Slot38.BackColor = System.Drawing.Color.Transparent
        Me.Slot38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot38.ForeColor = System.Drawing.Color.Black
        Me.Slot38.Location = New System.Drawing.Point(507, 415)
        Me.Slot38.Name = "Label61"
        Me.Slot38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot38.Size = New System.Drawing.Size(49, 17)
        Me.Slot38.TabIndex = 23
        Me.Slot38.Text = "CP :"
        '
        'Slot39
        '
        Me.Slot39.BackColor = System.Drawing.Color.Transparent
        Me.Slot39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot39.ForeColor = System.Drawing.Color.Black
        Me.Slot39.Location = New System.Drawing.Point(395, 382)
        Me.Slot39.Name = "Label62"
        Me.Slot39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot39.Size = New System.Drawing.Size(49, 17)
        Me.Slot39.TabIndex = 22
        Me.Slot39.Text = "Código :"
        '
        'Slot40
        '
        Me.Slot40.BackColor = System.Drawing.Color.Transparent
        Me.Slot40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Slot40.Location = New System.Drawing.Point(395, 118)
        Me.Slot40.Name = "Label64"
        Me.Slot40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot40.Size = New System.Drawing.Size(49, 17)
        Me.Slot40.TabIndex = 21
        Me.Slot40.Text = "Teléfono :"
        '
        'Slot41
        '
        Me.Slot41.BackColor = System.Drawing.Color.Transparent
        Me.Slot41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot41.ForeColor = System.Drawing.Color.Black
        Me.Slot41.Location = New System.Drawing.Point(395, 151)
        Me.Slot41.Name = "Label9"
        Me.Slot41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot41.Size = New System.Drawing.Size(41, 17)
        Me.Slot41.TabIndex = 20
        Me.Slot41.Text = "Numero :"
        '
        'Slot42
        '
        Me.Slot42.BackColor = System.Drawing.Color.Transparent
        Me.Slot42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot42.ForeColor = System.Drawing.Color.Black
        Me.Slot42.Location = New System.Drawing.Point(395, 220)
        Me.Slot42.Name = "Label10"
        Me.Slot42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot42.Size = New System.Drawing.Size(49, 17)
        Me.Slot42.TabIndex = 19
        Me.Slot42.Text = "Numero :"
        '
        'Slot43
        '
        Me.Slot43.BackColor = System.Drawing.Color.Transparent
        Me.Slot43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot43.ForeColor = System.Drawing.Color.Black
        Me.Slot43.Location = New System.Drawing.Point(395, 184)
        Me.Slot43.Name = "Label11"
        Me.Slot43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot43.Size = New System.Drawing.Size(49, 17)
        Me.Slot43.TabIndex = 18
        Me.Slot43.Text = "Piso :"
        '
        'Slot44
        '
        Me.Slot44.BackColor = System.Drawing.Color.Transparent
        Me.Slot44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot44.ForeColor = System.Drawing.Color.Black
        Me.Slot44.Location = New System.Drawing.Point(40, 320)
        Me.Slot44.Name = "Label12"
        Me.Slot44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot44.Size = New System.Drawing.Size(59, 17)
        Me.Slot44.TabIndex = 17
        Me.Slot44.Text = "Entre Calles :"
        '
        'Slot45
        '
        Me.Slot45.BackColor = System.Drawing.Color.Transparent
        Me.Slot45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot45.ForeColor = System.Drawing.Color.Black
        Me.Slot45.Location = New System.Drawing.Point(131, 353)
        Me.Slot45.Name = "Label13"
        Me.Slot45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot45.Size = New System.Drawing.Size(33, 17)
        Me.Slot45.TabIndex = 16
        Me.Slot45.Text = "Y :"
        '
        'Slot46
        '
        Me.Slot46.BackColor = System.Drawing.Color.Transparent
        Me.Slot46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot46.ForeColor = System.Drawing.Color.Black
        Me.Slot46.Location = New System.Drawing.Point(347, 353)
        Me.Slot46.Name = "Label14"
        Me.Slot46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot46.Size = New System.Drawing.Size(89, 17)
        Me.Slot46.TabIndex = 15
        Me.Slot46.Text = "Referencia :"
        '
        'Slot47
        '
        Me.Slot47.BackColor = System.Drawing.Color.Transparent
        Me.Slot47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot47.ForeColor = System.Drawing.Color.Black
        Me.Slot47.Location = New System.Drawing.Point(42, 353)
        Me.Slot47.Name = "Label15"
        Me.Slot47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot47.Size = New System.Drawing.Size(49, 17)
        Me.Slot47.TabIndex = 14
        Me.Slot47.Text = "Numero :"
        '
        'Slot48
        '
        Me.Slot48.BackColor = System.Drawing.Color.Transparent
        Me.Slot48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot48.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot48.ForeColor = System.Drawing.Color.Black
        Me.Slot48.Location = New System.Drawing.Point(40, 255)
        Me.Slot48.Name = "Label16"
        Me.Slot48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot48.Size = New System.Drawing.Size(49, 17)
        Me.Slot48.TabIndex = 13
        Me.Slot48.Text = "Sucursal :"
        '
        'Slot49
        '
        Me.Slot49.BackColor = System.Drawing.Color.Transparent
        Me.Slot49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot49.ForeColor = System.Drawing.Color.Black
        Me.Slot49.Location = New System.Drawing.Point(42, 286)
        Me.Slot49.Name = "Label17"
        Me.Slot49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot49.Size = New System.Drawing.Size(49, 17)
        Me.Slot49.TabIndex = 12
        Me.Slot49.Text = "Numero :"
        '
        'Slot50
        '
        Me.Slot50.BackColor = System.Drawing.Color.Transparent
        Me.Slot50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot50.ForeColor = System.Drawing.Color.Black
        Me.Slot50.Location = New System.Drawing.Point(42, 221)
        Me.Slot50.Name = "Label18"
        Me.Slot50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot50.Size = New System.Drawing.Size(49, 17)
        Me.Slot50.TabIndex = 11
        Me.Slot50.Text = "Numero :"
        '
        'Slot51
        '
        Me.Slot51.BackColor = System.Drawing.Color.Transparent
        Me.Slot51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot51.ForeColor = System.Drawing.Color.Black
        Me.Slot51.Location = New System.Drawing.Point(40, 188)
        Me.Slot51.Name = "Label19"
        Me.Slot51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot51.Size = New System.Drawing.Size(49, 17)
        Me.Slot51.TabIndex = 10
        Me.Slot51.Text = "Piso :"
        '
        'Slot52
        '
        Me.Slot52.BackColor = System.Drawing.Color.Transparent
        Me.Slot52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot52.ForeColor = System.Drawing.Color.Black
        Me.Slot52.Location = New System.Drawing.Point(395, 85)
        Me.Slot52.Name = "Label20"
        Me.Slot52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot52.Size = New System.Drawing.Size(41, 17)
        Me.Slot52.TabIndex = 9
        Me.Slot52.Text = "Numero :"
        '
        'Slot53
        '
        Me.Slot53.BackColor = System.Drawing.Color.Transparent
        Me.Slot53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot53.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot53.ForeColor = System.Drawing.Color.Black
        Me.Slot53.Location = New System.Drawing.Point(395, 52)
        Me.Slot53.Name = "Label36"
        Me.Slot53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot53.Size = New System.Drawing.Size(49, 17)
        Me.Slot53.TabIndex = 8
        Me.Slot53.Text = "CUIT :"
        '
        'Slot54
        '
        Me.Slot54.AutoSize = True
        Me.Slot54.BackColor = System.Drawing.Color.Transparent
        Me.Slot54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot54.ForeColor = System.Drawing.Color.Black
        Me.Slot54.Location = New System.Drawing.Point(42, 85)
        Me.Slot54.Name = "txtCalleNumeroCLiente"
        Me.Slot54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot54.Size = New System.Drawing.Size(49, 15)
        Me.Slot54.TabIndex = 6
        Me.Slot54.Text = "Numero :"
        Me.Slot54.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Slot55
        '
        Me.Slot55.AutoSize = True
        Me.Slot55.BackColor = System.Drawing.Color.Transparent
        Me.Slot55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Slot55.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot55.ForeColor = System.Drawing.Color.Black
        Me.Slot55.Location = New System.Drawing.Point(42, 119)
        Me.Slot55.Name = "txtPisoNumeroCliente"
        Me.Slot55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Slot55.Size = New System.Drawing.Size(42, 15)
        Me.Slot55.TabIndex = 5
        Me.Slot55.Text = "Calle :"
        '
        'headerPanel
        '
        Me.headerPanel.Controls.Add(Me.footerLabel)
        Me.headerPanel.Controls.Add(Me.notesTextBox)
        Me.headerPanel.Controls.Add(Me.nextRecordButton)
        Me.headerPanel.Controls.Add(Me.previousRecordButton)
        Me.headerPanel.Controls.Add(Me.closeButton)
        Me.headerPanel.Controls.Add(Me.firstRecordButton)
        Me.headerPanel.Controls.Add(Me.lastRecordButton)
        Me.headerPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.headerPanel.Location = New System.Drawing.Point(0, 540)
        Me.headerPanel.Name = "Panel2"
        Me.headerPanel.Size = New System.Drawing.Size(1200, 60)
        Me.headerPanel.TabIndex = 59
        '
        'footerLabel
        '
        Me.footerLabel.BackColor = System.Drawing.Color.Transparent
        Me.footerLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.footerLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.footerLabel.ForeColor = System.Drawing.Color.Black
        Me.footerLabel.Location = New System.Drawing.Point(776, 24)
        Me.footerLabel.Name = "Label115"
        Me.footerLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.footerLabel.Size = New System.Drawing.Size(74, 17)
        Me.footerLabel.TabIndex = 217
        Me.footerLabel.Text = "Vendedor :"
        '
        'notesTextBox
        '
        Me.notesTextBox.AcceptsReturn = True
        Me.notesTextBox.BackColor = System.Drawing.Color.White
        Me.notesTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.notesTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.notesTextBox.Enabled = False
        Me.notesTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.notesTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.notesTextBox.Location = New System.Drawing.Point(866, 24)
        Me.notesTextBox.MaxLength = 0
        Me.notesTextBox.Name = "txtvendedor"
        Me.notesTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.notesTextBox.Size = New System.Drawing.Size(120, 16)
        Me.notesTextBox.TabIndex = 216
        '
        'nextRecordButton
        '
        Me.nextRecordButton.BackColor = System.Drawing.Color.White
        Me.nextRecordButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.nextRecordButton.FlatAppearance.BorderSize = 0
        Me.nextRecordButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.nextRecordButton.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.nextRecordButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.nextRecordButton.Image = ImageResources.Bitmap35()
        Me.nextRecordButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.nextRecordButton.Location = New System.Drawing.Point(478, 10)
        Me.nextRecordButton.Name = "CmdSiguiente"
        Me.nextRecordButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nextRecordButton.Size = New System.Drawing.Size(150, 40)
        Me.nextRecordButton.TabIndex = 67
        Me.nextRecordButton.Text = "Siguiente"
        Me.nextRecordButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.nextRecordButton.UseVisualStyleBackColor = False
        '
        'previousRecordButton
        '
        Me.previousRecordButton.BackColor = System.Drawing.Color.White
        Me.previousRecordButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.previousRecordButton.FlatAppearance.BorderSize = 0
        Me.previousRecordButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.previousRecordButton.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.previousRecordButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.previousRecordButton.Image = ImageResources.Bitmap36()
        Me.previousRecordButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.previousRecordButton.Location = New System.Drawing.Point(322, 10)
        Me.previousRecordButton.Name = "CmdAtras"
        Me.previousRecordButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.previousRecordButton.Size = New System.Drawing.Size(150, 40)
        Me.previousRecordButton.TabIndex = 66
        Me.previousRecordButton.Text = "Atrás"
        Me.previousRecordButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.previousRecordButton.UseVisualStyleBackColor = False
        '
        'closeButton
        '
        Me.closeButton.BackColor = System.Drawing.Color.White
        Me.closeButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.closeButton.FlatAppearance.BorderSize = 0
        Me.closeButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closeButton.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.closeButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.closeButton.Image = ImageResources.Bitmap37()
        Me.closeButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.closeButton.Location = New System.Drawing.Point(166, 10)
        Me.closeButton.Name = "CmdCancel"
        Me.closeButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.closeButton.Size = New System.Drawing.Size(150, 40)
        Me.closeButton.TabIndex = 65
        Me.closeButton.Text = "Cancelar"
        Me.closeButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.closeButton.UseVisualStyleBackColor = False
        '
        'firstRecordButton
        '
        Me.firstRecordButton.BackColor = System.Drawing.Color.White
        Me.firstRecordButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.firstRecordButton.FlatAppearance.BorderSize = 0
        Me.firstRecordButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.firstRecordButton.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.firstRecordButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.firstRecordButton.Image = ImageResources.Bitmap39()
        Me.firstRecordButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.firstRecordButton.Location = New System.Drawing.Point(1024, 10)
        Me.firstRecordButton.Name = "CmdAgregar"
        Me.firstRecordButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.firstRecordButton.Size = New System.Drawing.Size(150, 40)
        Me.firstRecordButton.TabIndex = 64
        Me.firstRecordButton.Text = "Agregar"
        Me.firstRecordButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.firstRecordButton.UseVisualStyleBackColor = False
        '
        'lastRecordButton
        '
        Me.lastRecordButton.BackColor = System.Drawing.Color.White
        Me.lastRecordButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.lastRecordButton.FlatAppearance.BorderSize = 0
        Me.lastRecordButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lastRecordButton.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.lastRecordButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.lastRecordButton.Image = ImageResources.Bitmap34()
        Me.lastRecordButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lastRecordButton.Location = New System.Drawing.Point(10, 10)
        Me.lastRecordButton.Name = "CmdModificar"
        Me.lastRecordButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lastRecordButton.Size = New System.Drawing.Size(150, 40)
        Me.lastRecordButton.TabIndex = 63
        Me.lastRecordButton.Text = "Modificar"
        Me.lastRecordButton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.lastRecordButton.UseVisualStyleBackColor = False
        '
        'deleteButton
        '
        Me.deleteButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.deleteButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.deleteButton.FlatAppearance.BorderSize = 0
        Me.deleteButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.deleteButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deleteButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.deleteButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.deleteButton.Location = New System.Drawing.Point(797, 105)
        Me.deleteButton.Name = "cmdEliminar"
        Me.deleteButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.deleteButton.Size = New System.Drawing.Size(150, 40)
        Me.deleteButton.TabIndex = 66
        Me.deleteButton.Text = "Eliminar"
        Me.deleteButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.deleteButton.UseVisualStyleBackColor = False
        '
        'loadTypeCButton
        '
        Me.loadTypeCButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.loadTypeCButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.loadTypeCButton.FlatAppearance.BorderSize = 0
        Me.loadTypeCButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.loadTypeCButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadTypeCButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.loadTypeCButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.loadTypeCButton.Location = New System.Drawing.Point(953, 379)
        Me.loadTypeCButton.Name = "cmdClientesExcel"
        Me.loadTypeCButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.loadTypeCButton.Size = New System.Drawing.Size(150, 40)
        Me.loadTypeCButton.TabIndex = 70
        Me.loadTypeCButton.Text = "Pasar a Excel"
        Me.loadTypeCButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.loadTypeCButton.UseVisualStyleBackColor = False
        '
        'loadDefaultButton
        '
        Me.loadDefaultButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.loadDefaultButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.loadDefaultButton.FlatAppearance.BorderSize = 0
        Me.loadDefaultButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.loadDefaultButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadDefaultButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.loadDefaultButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.loadDefaultButton.Location = New System.Drawing.Point(971, 289)
        Me.loadDefaultButton.Name = "cmdBuscarCliente"
        Me.loadDefaultButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.loadDefaultButton.Size = New System.Drawing.Size(150, 40)
        Me.loadDefaultButton.TabIndex = 71
        Me.loadDefaultButton.Text = "&BUSCAR"
        Me.loadDefaultButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.loadDefaultButton.UseVisualStyleBackColor = False
        '
        'loadTypeBButton
        '
        Me.loadTypeBButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.loadTypeBButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.loadTypeBButton.FlatAppearance.BorderSize = 0
        Me.loadTypeBButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.loadTypeBButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadTypeBButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.loadTypeBButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.loadTypeBButton.Location = New System.Drawing.Point(797, 378)
        Me.loadTypeBButton.Name = "btnEnviarAFacturador"
        Me.loadTypeBButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.loadTypeBButton.Size = New System.Drawing.Size(150, 40)
        Me.loadTypeBButton.TabIndex = 72
        Me.loadTypeBButton.Text = "Pasar a Facturar"
        Me.loadTypeBButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.loadTypeBButton.UseVisualStyleBackColor = False
        '
        'loadTypeDButton
        '
        Me.loadTypeDButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.loadTypeDButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.loadTypeDButton.FlatAppearance.BorderSize = 0
        Me.loadTypeDButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.loadTypeDButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadTypeDButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.loadTypeDButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.loadTypeDButton.Location = New System.Drawing.Point(953, 152)
        Me.loadTypeDButton.Name = ""
        Me.loadTypeDButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.loadTypeDButton.Size = New System.Drawing.Size(150, 40)
        Me.loadTypeDButton.TabIndex = 73
        Me.loadTypeDButton.Text = ""
        Me.loadTypeDButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.loadTypeDButton.UseVisualStyleBackColor = False
        '
        'loadTypeJButton
        '
        Me.loadTypeJButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.loadTypeJButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.loadTypeJButton.FlatAppearance.BorderSize = 0
        Me.loadTypeJButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.loadTypeJButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadTypeJButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.loadTypeJButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.loadTypeJButton.Location = New System.Drawing.Point(953, 198)
        Me.loadTypeJButton.Name = ""
        Me.loadTypeJButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.loadTypeJButton.Size = New System.Drawing.Size(150, 40)
        Me.loadTypeJButton.TabIndex = 74
        Me.loadTypeJButton.Text = ""
        Me.loadTypeJButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.loadTypeJButton.UseVisualStyleBackColor = False
        '
        'loadTypeIButton
        '
        Me.loadTypeIButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.loadTypeIButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.loadTypeIButton.FlatAppearance.BorderSize = 0
        Me.loadTypeIButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.loadTypeIButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadTypeIButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.loadTypeIButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.loadTypeIButton.Location = New System.Drawing.Point(953, 106)
        Me.loadTypeIButton.Name = ""
        Me.loadTypeIButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.loadTypeIButton.Size = New System.Drawing.Size(150, 40)
        Me.loadTypeIButton.TabIndex = 75
        Me.loadTypeIButton.Text = ""
        Me.loadTypeIButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.loadTypeIButton.UseVisualStyleBackColor = False
        '
        'loadTypeEButton
        '
        Me.loadTypeEButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.loadTypeEButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.loadTypeEButton.FlatAppearance.BorderSize = 0
        Me.loadTypeEButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.loadTypeEButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadTypeEButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.loadTypeEButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.loadTypeEButton.Location = New System.Drawing.Point(797, 243)
        Me.loadTypeEButton.Name = "cmdBuscarCLienteVenta"
        Me.loadTypeEButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.loadTypeEButton.Size = New System.Drawing.Size(150, 40)
        Me.loadTypeEButton.TabIndex = 76
        Me.loadTypeEButton.Text = "Buscar para Venta"
        Me.loadTypeEButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.loadTypeEButton.UseVisualStyleBackColor = False
        '
        'loadTypeHButton
        '
        Me.loadTypeHButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.loadTypeHButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.loadTypeHButton.FlatAppearance.BorderSize = 0
        Me.loadTypeHButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.loadTypeHButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadTypeHButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.loadTypeHButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.loadTypeHButton.Location = New System.Drawing.Point(797, 197)
        Me.loadTypeHButton.Name = "btnVentasMostradorExcel"
        Me.loadTypeHButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.loadTypeHButton.Size = New System.Drawing.Size(150, 40)
        Me.loadTypeHButton.TabIndex = 77
        Me.loadTypeHButton.Text = "Mostrador"
        Me.loadTypeHButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.loadTypeHButton.UseVisualStyleBackColor = False
        '
        'loadTypeKButton
        '
        Me.loadTypeKButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.loadTypeKButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.loadTypeKButton.FlatAppearance.BorderSize = 0
        Me.loadTypeKButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.loadTypeKButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadTypeKButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.loadTypeKButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.loadTypeKButton.Location = New System.Drawing.Point(797, 151)
        Me.loadTypeKButton.Name = "btnVentasOnline"
        Me.loadTypeKButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.loadTypeKButton.Size = New System.Drawing.Size(150, 40)
        Me.loadTypeKButton.TabIndex = 78
        Me.loadTypeKButton.Text = "Online"
        Me.loadTypeKButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.loadTypeKButton.UseVisualStyleBackColor = False
        '
        'titleLabel
        '
        Me.titleLabel.AutoSize = True
        Me.titleLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.titleLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titleLabel.ForeColor = System.Drawing.Color.Gray
        Me.titleLabel.Location = New System.Drawing.Point(26, 63)
        Me.titleLabel.Name = "Label5"
        Me.titleLabel.Size = New System.Drawing.Size(88, 22)
        Me.titleLabel.TabIndex = 199
        Me.titleLabel.Text = "Cliente N°"
        '
        'messageLabel
        '
        Me.messageLabel.BackColor = System.Drawing.Color.White
        Me.messageLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.messageLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.messageLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.messageLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.messageLabel.Location = New System.Drawing.Point(0, 0)
        Me.messageLabel.Name = "txtBuscarCliente"
        Me.messageLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.messageLabel.Size = New System.Drawing.Size(1200, 40)
        Me.messageLabel.TabIndex = 200
        Me.messageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'loadTypeFButton
        '
        Me.loadTypeFButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.loadTypeFButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.loadTypeFButton.FlatAppearance.BorderSize = 0
        Me.loadTypeFButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.loadTypeFButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadTypeFButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.loadTypeFButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.loadTypeFButton.Location = New System.Drawing.Point(953, 244)
        Me.loadTypeFButton.Name = "CmdVentasMostrador"
        Me.loadTypeFButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.loadTypeFButton.Size = New System.Drawing.Size(150, 40)
        Me.loadTypeFButton.TabIndex = 201
        Me.loadTypeFButton.Text = "PARA  FACTURAR"
        Me.loadTypeFButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.loadTypeFButton.UseVisualStyleBackColor = False
        '
        'loadTypeGButton
        '
        Me.loadTypeGButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.loadTypeGButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.loadTypeGButton.FlatAppearance.BorderSize = 0
        Me.loadTypeGButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.loadTypeGButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadTypeGButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(126, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.loadTypeGButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.loadTypeGButton.Location = New System.Drawing.Point(797, 289)
        Me.loadTypeGButton.Name = "btnEnviaraPagos"
        Me.loadTypeGButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.loadTypeGButton.Size = New System.Drawing.Size(150, 40)
        Me.loadTypeGButton.TabIndex = 202
        Me.loadTypeGButton.Text = "Pasar a Pagos"
        Me.loadTypeGButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.loadTypeGButton.UseVisualStyleBackColor = False
        '
        'searchTextBox
        '
        Me.searchTextBox.AcceptsReturn = True
        Me.searchTextBox.BackColor = System.Drawing.Color.White
        Me.searchTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.searchTextBox.Enabled = False
        Me.searchTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.searchTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.searchTextBox.Location = New System.Drawing.Point(461, 247)
        Me.searchTextBox.MaxLength = 0
        Me.searchTextBox.Name = "xcx"
        Me.searchTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.searchTextBox.Size = New System.Drawing.Size(240, 23)
        Me.searchTextBox.TabIndex = 203
        '
        'searchLabel
        '
        Me.searchLabel.BackColor = System.Drawing.Color.Transparent
        Me.searchLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.searchLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.searchLabel.ForeColor = System.Drawing.Color.Black
        Me.searchLabel.Location = New System.Drawing.Point(395, 249)
        Me.searchLabel.Name = "Label6"
        Me.searchLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.searchLabel.Size = New System.Drawing.Size(49, 17)
        Me.searchLabel.TabIndex = 204
        Me.searchLabel.Text = "Email :"
        '
        'keyTextBox
        '
        Me.keyTextBox.AcceptsReturn = True
        Me.keyTextBox.BackColor = System.Drawing.Color.White
        Me.keyTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.keyTextBox.Enabled = False
        Me.keyTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keyTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.keyTextBox.Location = New System.Drawing.Point(462, 280)
        Me.keyTextBox.MaxLength = 0
        Me.keyTextBox.Name = "txtcodigo"
        Me.keyTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.keyTextBox.Size = New System.Drawing.Size(240, 23)
        Me.keyTextBox.TabIndex = 205
        '
        'keyLabel
        '
        Me.keyLabel.BackColor = System.Drawing.Color.Transparent
        Me.keyLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.keyLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keyLabel.ForeColor = System.Drawing.Color.Black
        Me.keyLabel.Location = New System.Drawing.Point(395, 282)
        Me.keyLabel.Name = "Label8"
        Me.keyLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.keyLabel.Size = New System.Drawing.Size(49, 17)
        Me.keyLabel.TabIndex = 206
        Me.keyLabel.Text = "Numero :"
        '
        'countLabel
        '
        Me.countLabel.AutoSize = True
        Me.countLabel.BackColor = System.Drawing.Color.Transparent
        Me.countLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.countLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.countLabel.ForeColor = System.Drawing.Color.Black
        Me.countLabel.Location = New System.Drawing.Point(395, 454)
        Me.countLabel.Name = "lblfechafacturas"
        Me.countLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.countLabel.Size = New System.Drawing.Size(64, 15)
        Me.countLabel.TabIndex = 207
        Me.countLabel.Text = "Dia/ Mes :"
        Me.countLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'countTextBox
        '
        Me.countTextBox.AcceptsReturn = True
        Me.countTextBox.BackColor = System.Drawing.Color.White
        Me.countTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.countTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.countTextBox.Enabled = False
        Me.countTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.countTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.countTextBox.Location = New System.Drawing.Point(562, 456)
        Me.countTextBox.MaxLength = 0
        Me.countTextBox.Name = "txt_dia_mes"
        Me.countTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.countTextBox.Size = New System.Drawing.Size(140, 16)
        Me.countTextBox.TabIndex = 208
        '
        'nameTextBox
        '
        Me.nameTextBox.AcceptsReturn = True
        Me.nameTextBox.BackColor = System.Drawing.Color.White
        Me.nameTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nameTextBox.Enabled = False
        Me.nameTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nameTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nameTextBox.Location = New System.Drawing.Point(129, 479)
        Me.nameTextBox.MaxLength = 0
        Me.nameTextBox.Name = "txt_contacto"
        Me.nameTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nameTextBox.Size = New System.Drawing.Size(240, 23)
        Me.nameTextBox.TabIndex = 212
        '
        'valueTextBox
        '
        Me.valueTextBox.AcceptsReturn = True
        Me.valueTextBox.BackColor = System.Drawing.Color.White
        Me.valueTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.valueTextBox.Enabled = False
        Me.valueTextBox.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valueTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valueTextBox.Location = New System.Drawing.Point(129, 512)
        Me.valueTextBox.MaxLength = 0
        Me.valueTextBox.Name = "txt_celular"
        Me.valueTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valueTextBox.Size = New System.Drawing.Size(240, 23)
        Me.valueTextBox.TabIndex = 211
        '
        'valueLabel
        '
        Me.valueLabel.BackColor = System.Drawing.Color.Transparent
        Me.valueLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.valueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valueLabel.ForeColor = System.Drawing.Color.Black
        Me.valueLabel.Location = New System.Drawing.Point(39, 479)
        Me.valueLabel.Name = "Label21"
        Me.valueLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valueLabel.Size = New System.Drawing.Size(64, 17)
        Me.valueLabel.TabIndex = 210
        Me.valueLabel.Text = "Contacto :"
        '
        'detailLabel
        '
        Me.detailLabel.BackColor = System.Drawing.Color.Transparent
        Me.detailLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.detailLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.detailLabel.ForeColor = System.Drawing.Color.Black
        Me.detailLabel.Location = New System.Drawing.Point(39, 510)
        Me.detailLabel.Name = "Label22"
        Me.detailLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.detailLabel.Size = New System.Drawing.Size(49, 17)
        Me.detailLabel.TabIndex = 209
        Me.detailLabel.Text = "Celular :"
        '
        'detailCaptionLabel
        '
        Me.detailCaptionLabel.AutoSize = True
        Me.detailCaptionLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.detailCaptionLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.detailCaptionLabel.ForeColor = System.Drawing.Color.Gray
        Me.detailCaptionLabel.Location = New System.Drawing.Point(26, 344)
        Me.detailCaptionLabel.Name = "Label23"
        Me.detailCaptionLabel.Size = New System.Drawing.Size(108, 22)
        Me.detailCaptionLabel.TabIndex = 213
        Me.detailCaptionLabel.Text = "Otros Datos"
        '
        'footerPanel
        '
        Me.footerPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.footerPanel.Controls.Add(Me.detailCaptionLabel)
        Me.footerPanel.Controls.Add(Me.titleLabel)
        Me.footerPanel.Location = New System.Drawing.Point(747, 1)
        Me.footerPanel.Name = "Panel3"
        Me.footerPanel.Size = New System.Drawing.Size(406, 544)
        Me.footerPanel.TabIndex = 214
        '
        'Fa_Clientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1200, 600)
        Me.Controls.Add(Me.nameTextBox)
        Me.Controls.Add(Me.valueTextBox)
        Me.Controls.Add(Me.valueLabel)
        Me.Controls.Add(Me.detailLabel)
        Me.Controls.Add(Me.countTextBox)
        Me.Controls.Add(Me.countLabel)
        Me.Controls.Add(Me.keyLabel)
        Me.Controls.Add(Me.keyTextBox)
        Me.Controls.Add(Me.searchLabel)
        Me.Controls.Add(Me.searchTextBox)
        Me.Controls.Add(Me.loadTypeGButton)
        Me.Controls.Add(Me.loadTypeFButton)
        Me.Controls.Add(Me.messageLabel)
        Me.Controls.Add(Me.loadTypeKButton)
        Me.Controls.Add(Me.loadTypeHButton)
        Me.Controls.Add(Me.loadTypeEButton)
        Me.Controls.Add(Me.loadTypeIButton)
        Me.Controls.Add(Me.loadTypeJButton)
        Me.Controls.Add(Me.loadTypeDButton)
        Me.Controls.Add(Me.loadTypeBButton)
        Me.Controls.Add(Me.loadDefaultButton)
        Me.Controls.Add(Me.loadTypeCButton)
        Me.Controls.Add(Me.deleteButton)
        Me.Controls.Add(Me.headerPanel)
        Me.Controls.Add(Me.Slot01)
        Me.Controls.Add(Me.Slot02)
        Me.Controls.Add(Me.companyNameTextBox)
        Me.Controls.Add(Me.Slot04)
        Me.Controls.Add(Me.Slot05)
        Me.Controls.Add(Me.Slot06)
        Me.Controls.Add(Me.Slot07)
        Me.Controls.Add(Me.Slot08)
        Me.Controls.Add(Me.Slot09)
        Me.Controls.Add(Me.yearTextBox)
        Me.Controls.Add(Me.Slot11)
        Me.Controls.Add(Me.Slot12)
        Me.Controls.Add(Me.Slot13)
        Me.Controls.Add(Me.Slot14)
        Me.Controls.Add(Me.Slot15)
        Me.Controls.Add(Me.Slot16)
        Me.Controls.Add(Me.Slot17)
        Me.Controls.Add(Me.supplierAccountTextBox)
        Me.Controls.Add(Me.Slot19)
        Me.Controls.Add(Me.Slot20)
        Me.Controls.Add(Me.Slot21)
        Me.Controls.Add(Me.Slot22)
        Me.Controls.Add(Me.Slot23)
        Me.Controls.Add(Me.periodComboBox)
        Me.Controls.Add(Me.categoryTextBox)
        Me.Controls.Add(Me.Slot26)
        Me.Controls.Add(Me.Slot27)
        Me.Controls.Add(Me.Slot28)
        Me.Controls.Add(Me.Slot29)
        Me.Controls.Add(Me.Slot30)
        Me.Controls.Add(Me.Slot31)
        Me.Controls.Add(Me.Slot32)
        Me.Controls.Add(Me.employeeNumberLabel)
        Me.Controls.Add(Me.Slot34)
        Me.Controls.Add(Me.Slot35)
        Me.Controls.Add(Me.Slot36)
        Me.Controls.Add(Me.Slot37)
        Me.Controls.Add(Me.Slot38)
        Me.Controls.Add(Me.Slot39)
        Me.Controls.Add(Me.Slot40)
        Me.Controls.Add(Me.Slot41)
        Me.Controls.Add(Me.Slot42)
        Me.Controls.Add(Me.Slot43)
        Me.Controls.Add(Me.Slot44)
        Me.Controls.Add(Me.Slot45)
        Me.Controls.Add(Me.Slot46)
        Me.Controls.Add(Me.Slot47)
        Me.Controls.Add(Me.Slot48)
        Me.Controls.Add(Me.Slot49)
        Me.Controls.Add(Me.Slot50)
        Me.Controls.Add(Me.Slot51)
        Me.Controls.Add(Me.Slot52)
        Me.Controls.Add(Me.Slot53)
        Me.Controls.Add(Me.Slot54)
        Me.Controls.Add(Me.Slot55)
        Me.Controls.Add(Me.footerPanel)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(4, 43)
        Me.Name = "Fa_Clientes"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.headerPanel.ResumeLayout(False)
        Me.headerPanel.PerformLayout()
        Me.footerPanel.ResumeLayout(False)
        Me.footerPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
