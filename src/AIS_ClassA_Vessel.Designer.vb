Partial Class AIS_ClassA_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents _messageDataGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _toolTipComponent As System.Windows.Forms.ToolTip
    Friend WithEvents _message5Group As System.Windows.Forms.GroupBox
    Friend WithEvents _voyageDataGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _shipDataGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _nameLabel As System.Windows.Forms.Label
    Friend WithEvents _nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _mmsiLabel As System.Windows.Forms.Label
    Friend WithEvents _mmsiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _typeOfShipComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _imoNumberLabel As System.Windows.Forms.Label
    Friend WithEvents _imoNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _callSignLabel As System.Windows.Forms.Label
    Friend WithEvents _callSignTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _typeOfCargoLabel As System.Windows.Forms.Label
    Friend WithEvents _typeOfShipLabel As System.Windows.Forms.Label
    Friend WithEvents _typeOfCargoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _etaPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents _destinationLabel As System.Windows.Forms.Label
    Friend WithEvents _destinationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _etaLabel As System.Windows.Forms.Label
    Friend WithEvents _draughtLabel As System.Windows.Forms.Label
    Friend WithEvents _draughtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _positionDeviceLabel As System.Windows.Forms.Label
    Friend WithEvents _positionDeviceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _positionAccuracyComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _positionAccuracyLabel As System.Windows.Forms.Label
    Friend WithEvents _dimALabel As System.Windows.Forms.Label
    Friend WithEvents _dimCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _dimATextBox As System.Windows.Forms.TextBox
    Friend WithEvents _dimDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _dimBTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _dimDLabel As System.Windows.Forms.Label
    Friend WithEvents _dimCLabel As System.Windows.Forms.Label
    Friend WithEvents _dimBLabel As System.Windows.Forms.Label
    Friend WithEvents _dimensionsPanel As System.Windows.Forms.Panel
    Friend WithEvents _message1Group As System.Windows.Forms.GroupBox
    Friend WithEvents _degreesBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents _degreesBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblHDG As System.Windows.Forms.Label
    Friend WithEvents _hdgTextBox As System.Windows.Forms.TextBox
End Class
