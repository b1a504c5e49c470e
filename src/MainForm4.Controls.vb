Partial Friend NotInheritable Class MainForm4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public gives no wider reach than Friend here, because the class itself is Friend. These
    ''' fields are reachable only within this assembly.
    ''' </summary>
    Public WithEvents _applyButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Each WithEvents field starts as Nothing until a control is assigned to it. Assigning a
    ''' different control later moves any Handles-bound handlers from the old control to the new
    ''' one, so replacing a control keeps its event wiring.
    ''' </summary>
    Public WithEvents _cancelButton As System.Windows.Forms.Button
    ''' <summary>
    ''' This box is declared outside every group below. Nothing in these declarations ties its
    ''' checked state to the option boxes, so any such link has to be made in event handlers.
    ''' </summary>
    Public WithEvents _enableAllCheck As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A GroupBox field is only a container. Which checkboxes it holds is set where controls are
    ''' added to it, not by the order of these declarations.
    ''' </summary>
    Public WithEvents _columnGroup As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The numeric suffixes do not set the on-screen order. Each control's position and tab order
    ''' come from its own Location and TabIndex.
    ''' </summary>
    Public WithEvents _columnOption1 As System.Windows.Forms.CheckBox
    Public WithEvents _columnOption2 As System.Windows.Forms.CheckBox
    Public WithEvents _columnOption3 As System.Windows.Forms.CheckBox
    Public WithEvents _columnOption4 As System.Windows.Forms.CheckBox
    Public WithEvents _columnOption5 As System.Windows.Forms.CheckBox
    Public WithEvents _columnOption6 As System.Windows.Forms.CheckBox
    Public WithEvents _columnOption7 As System.Windows.Forms.CheckBox
    Public WithEvents _filterGroup As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The twelve filter options are separate fields, not an array. Code that reads or resets all
    ''' of them must name each field, and adding a thirteenth means updating every such place.
    ''' </summary>
    Public WithEvents _filterOption1 As System.Windows.Forms.CheckBox
    Public WithEvents _filterOption2 As System.Windows.Forms.CheckBox
    Public WithEvents _filterOption3 As System.Windows.Forms.CheckBox
    Public WithEvents _filterOption4 As System.Windows.Forms.CheckBox
    Public WithEvents _filterOption5 As System.Windows.Forms.CheckBox
    Public WithEvents _filterOption6 As System.Windows.Forms.CheckBox
    Public WithEvents _filterOption7 As System.Windows.Forms.CheckBox
    Public WithEvents _filterOption8 As System.Windows.Forms.CheckBox
    Public WithEvents _filterOption9 As System.Windows.Forms.CheckBox
    Public WithEvents _filterOption10 As System.Windows.Forms.CheckBox
    Public WithEvents _filterOption11 As System.Windows.Forms.CheckBox
    Public WithEvents _filterOption12 As System.Windows.Forms.CheckBox
    Public WithEvents _sortGroup As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These are CheckBoxes rather than RadioButtons, so the control type lets several sort options
    ''' be checked at once.
    ''' </summary>
    Public WithEvents _sortOption1 As System.Windows.Forms.CheckBox
    Public WithEvents _sortOption2 As System.Windows.Forms.CheckBox
    Public WithEvents _sortOption3 As System.Windows.Forms.CheckBox
    Public WithEvents _sortOption4 As System.Windows.Forms.CheckBox
    Public WithEvents _displayGroup As System.Windows.Forms.GroupBox
    Public WithEvents _displayOption1 As System.Windows.Forms.CheckBox
    Public WithEvents _displayOption2 As System.Windows.Forms.CheckBox
    Public WithEvents _displayOption3 As System.Windows.Forms.CheckBox
    Public WithEvents _exportGroup As System.Windows.Forms.GroupBox
    Public WithEvents _exportOption1 As System.Windows.Forms.CheckBox
    Public WithEvents _exportOption2 As System.Windows.Forms.CheckBox
    Public WithEvents _exportOption3 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The five text boxes and five labels that follow share numbering only by name. No field here
    ''' pairs a label with a box.
    ''' </summary>
    Public WithEvents _rangeGroup As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These boxes hold free text, so start, end, step, min and max all arrive as strings. Nothing
    ''' in these declarations limits them to numbers or requires start to come before end, so each
    ''' value must be parsed before use.
    ''' </summary>
    Public WithEvents _rangeStartBox As System.Windows.Forms.TextBox
    Public WithEvents _rangeEndBox As System.Windows.Forms.TextBox
    Public WithEvents _rangeStepBox As System.Windows.Forms.TextBox
    Public WithEvents _rangeMinBox As System.Windows.Forms.TextBox
    Public WithEvents _rangeMaxBox As System.Windows.Forms.TextBox
    Public WithEvents _rangeLabel1 As System.Windows.Forms.Label
    Public WithEvents _rangeLabel2 As System.Windows.Forms.Label
    Public WithEvents _rangeLabel3 As System.Windows.Forms.Label
    Public WithEvents _rangeLabel4 As System.Windows.Forms.Label
    Public WithEvents _rangeLabel5 As System.Windows.Forms.Label
    Public WithEvents _sourceGroup As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' ComboBox defaults to the DropDown style, which accepts typed text. SelectedIndex can
    ''' therefore be -1 while Text is not empty, so both need checking before use.
    ''' </summary>
    Public WithEvents _sourceCombo1 As System.Windows.Forms.ComboBox
    Public WithEvents _sourceCombo2 As System.Windows.Forms.ComboBox
    Public WithEvents _sourceCombo3 As System.Windows.Forms.ComboBox
    Public WithEvents _sourceCombo4 As System.Windows.Forms.ComboBox
    Public WithEvents _sourceCombo5 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' This button sits beside the source combos. Any effect it has on them comes from its Click
    ''' handler.
    ''' </summary>
    Public WithEvents _browseButton As System.Windows.Forms.Button
End Class
