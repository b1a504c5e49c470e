Partial Friend NotInheritable Class MainForm5
    Inherits Form

    ''' <summary>
    ''' The class itself is Friend, so these Public fields reach no further than the Friend ones
    ''' above: both are visible only inside this assembly.
    ''' </summary>
    Public WithEvents _cancelButton As Button
    ''' <summary>
    ''' WithEvents lets a Handles clause follow whatever control is currently assigned to this
    ''' field: assigning a new Button moves any such handler to it, and until a control is assigned
    ''' the field is Nothing.
    ''' </summary>
    Public WithEvents _browseButton As Button
    Public WithEvents _autoStartCheck As CheckBox
    Public WithEvents _dependencyBox As TextBox
    Public WithEvents _addDependencyButton As Button
    Public WithEvents _dependencyGroup As GroupBox
    ''' <summary>
    ''' This box and the other setting boxes expose their contents only as String through Text. Any
    ''' numeric use needs parsing wherever the value is read, with empty or non-numeric input
    ''' handled there.
    ''' </summary>
    Public WithEvents _pollIntervalBox As TextBox
    Public WithEvents _timeoutBox As TextBox
    Public WithEvents _hostBox As TextBox
    Public WithEvents _portBox As TextBox
    Public WithEvents _userBox As TextBox
    Public WithEvents _domainBox As TextBox
    Public WithEvents _remarksBox As TextBox
    ''' <summary>
    ''' No field ties a label to its text box. The pairing exists only in how the controls are
    ''' placed and laid out.
    ''' </summary>
    Public WithEvents _pollLabel As Label
    Public WithEvents _timeoutLabel As Label
    Public WithEvents _hostLabel As Label
    Public WithEvents _portLabel As Label
    Public WithEvents _userLabel As Label
    Public WithEvents _domainLabel As Label
    Public WithEvents _remarksLabel As Label
    ''' <summary>
    ''' Field order here does not decide which controls a GroupBox holds. That is set by adding
    ''' controls to its Controls collection.
    ''' </summary>
    Public WithEvents _recoveryGroup As GroupBox
    Public WithEvents _restartOnFailCheck As CheckBox
    Public WithEvents _restartSecondCheck As CheckBox
    Public WithEvents _stopOnFailCheck As CheckBox
    Public WithEvents _notifyCheck As CheckBox
    Public WithEvents _resetCounterCheck As CheckBox
    ''' <summary>
    ''' Each check box is a separate field with no grouping in code, so nothing here stops any
    ''' combination of them from being ticked together.
    ''' </summary>
    Public WithEvents _delayedStartCheck As CheckBox
    Public WithEvents _interactiveCheck As CheckBox
    Public WithEvents _privilegeGroup As GroupBox
    ''' <summary>
    ''' Each privilege box is read on its own through its Checked property.
    ''' </summary>
    Public WithEvents _backupCheck As CheckBox
    Public WithEvents _restoreCheck As CheckBox
    Public WithEvents _debugCheck As CheckBox
    Public WithEvents _tcbCheck As CheckBox
    Public WithEvents _loadDriverCheck As CheckBox
    Public WithEvents _shutdownCheck As CheckBox
    Public WithEvents _takeOwnershipCheck As CheckBox
    Public WithEvents _changeTimeCheck As CheckBox
    Public WithEvents _auditCheck As CheckBox
    Public WithEvents _createTokenCheck As CheckBox
    Public WithEvents _assignTokenCheck As CheckBox
    Public WithEvents _impersonateCheck As CheckBox
    Public WithEvents _accessGroup As GroupBox
    Public WithEvents _readCheck As CheckBox
    Public WithEvents _writeCheck As CheckBox
    Public WithEvents _execCheck As CheckBox
    Public WithEvents _deleteCheck As CheckBox
    Public WithEvents _flagsGroup As GroupBox
    Public WithEvents _startCheck As CheckBox
    Public WithEvents _stopCheck As CheckBox
    Public WithEvents _pauseCheck As CheckBox
    ''' <summary>
    ''' The control group's three Accept check boxes are independent fields, like the ones in the
    ''' other groups.
    ''' </summary>
    Public WithEvents _controlGroup As GroupBox
    Public WithEvents _acceptStopCheck As CheckBox
    Public WithEvents _acceptPauseCheck As CheckBox
    Public WithEvents _acceptShutdownCheck As CheckBox
    Public WithEvents _serverGroup As GroupBox
    Public WithEvents _queryBox As TextBox
    Public WithEvents _lookupBox As TextBox
    Public WithEvents _timeoutValueBox As TextBox
    Public WithEvents _retryBox As TextBox
    Public WithEvents _tagBox As TextBox
    ''' <summary>
    ''' This label is declared after the five text boxes above it, and nothing in these declarations
    ''' attaches it to any particular one of them.
    ''' </summary>
    Public WithEvents _queryLabel As Label

End Class
