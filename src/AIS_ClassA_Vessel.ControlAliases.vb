Partial Public Class AIS_ClassA_Vessel
    Inherits TD.SandDock.UserTabbedDocument
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label

#Region " The layout's names of the declared controls "

    Friend Property GroupBox1() As System.Windows.Forms.GroupBox
        Get
            Return _messageDataGroup
        End Get
        Set(ByVal value As System.Windows.Forms.GroupBox)
            _messageDataGroup = value
        End Set
    End Property

    Friend Property GroupBox2() As System.Windows.Forms.GroupBox
        Get
            Return _message1Group
        End Get
        Set(ByVal value As System.Windows.Forms.GroupBox)
            _message1Group = value
        End Set
    End Property

    Friend Property GroupBox3() As System.Windows.Forms.GroupBox
        Get
            Return _message5Group
        End Get
        Set(ByVal value As System.Windows.Forms.GroupBox)
            _message5Group = value
        End Set
    End Property

    Friend Property GroupBox4() As System.Windows.Forms.GroupBox
        Get
            Return _voyageDataGroup
        End Get
        Set(ByVal value As System.Windows.Forms.GroupBox)
            _voyageDataGroup = value
        End Set
    End Property

    Friend Property GroupBox5() As System.Windows.Forms.GroupBox
        Get
            Return _shipDataGroup
        End Get
        Set(ByVal value As System.Windows.Forms.GroupBox)
            _shipDataGroup = value
        End Set
    End Property

    Friend Property CheckBox1() As System.Windows.Forms.CheckBox
        Get
            Return chkNoTI
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            chkNoTI = value
        End Set
    End Property

    Friend Property ComboBox1() As System.Windows.Forms.ComboBox
        Get
            Return cmbGPS
        End Get
        Set(ByVal value As System.Windows.Forms.ComboBox)
            cmbGPS = value
        End Set
    End Property

    Friend Property CheckBox2() As System.Windows.Forms.CheckBox
        Get
            Return chkLinkGPS
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            chkLinkGPS = value
        End Set
    End Property

    Friend Property CheckBox3() As System.Windows.Forms.CheckBox
        Get
            Return chkMsg1Xmit
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            chkMsg1Xmit = value
        End Set
    End Property

    Friend Property NumericUpDown1() As System.Windows.Forms.NumericUpDown
        Get
            Return tbROT
        End Get
        Set(ByVal value As System.Windows.Forms.NumericUpDown)
            tbROT = value
        End Set
    End Property

    Friend Property NumericUpDown2() As System.Windows.Forms.NumericUpDown
        Get
            Return tbIntervalMessage1
        End Get
        Set(ByVal value As System.Windows.Forms.NumericUpDown)
            tbIntervalMessage1 = value
        End Set
    End Property

    Friend Property CheckBox4() As System.Windows.Forms.CheckBox
        Get
            Return chkSpecManInd
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            chkSpecManInd = value
        End Set
    End Property

    Friend Property ComboBox2() As System.Windows.Forms.ComboBox
        Get
            Return cmbNavStatus
        End Get
        Set(ByVal value As System.Windows.Forms.ComboBox)
            cmbNavStatus = value
        End Set
    End Property

    Friend Property MaskedTextBox1() As System.Windows.Forms.MaskedTextBox
        Get
            Return _degreesBox1
        End Get
        Set(ByVal value As System.Windows.Forms.MaskedTextBox)
            _degreesBox1 = value
        End Set
    End Property

    Friend Property MaskedTextBox2() As System.Windows.Forms.MaskedTextBox
        Get
            Return _degreesBox2
        End Get
        Set(ByVal value As System.Windows.Forms.MaskedTextBox)
            _degreesBox2 = value
        End Set
    End Property

    Friend Property TextBox1() As System.Windows.Forms.TextBox
        Get
            Return _hdgTextBox
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            _hdgTextBox = value
        End Set
    End Property

    Friend Property Label4() As System.Windows.Forms.Label
        Get
            Return lblSOG
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            lblSOG = value
        End Set
    End Property

    Friend Property Label5() As System.Windows.Forms.Label
        Get
            Return lblCOG
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            lblCOG = value
        End Set
    End Property

    Friend Property TextBox2() As System.Windows.Forms.TextBox
        Get
            Return tbSOG
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            tbSOG = value
        End Set
    End Property

    Friend Property TextBox3() As System.Windows.Forms.TextBox
        Get
            Return tbCOG
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            tbCOG = value
        End Set
    End Property

    Friend Property CheckBox5() As System.Windows.Forms.CheckBox
        Get
            Return chkMsg5Xmit
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            chkMsg5Xmit = value
        End Set
    End Property

    Friend Property Label8() As System.Windows.Forms.Label
        Get
            Return _draughtLabel
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            _draughtLabel = value
        End Set
    End Property

    Friend Property TextBox4() As System.Windows.Forms.TextBox
        Get
            Return _draughtTextBox
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            _draughtTextBox = value
        End Set
    End Property

    Friend Property Label9() As System.Windows.Forms.Label
        Get
            Return _etaLabel
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            _etaLabel = value
        End Set
    End Property

    Friend Property DateTimePicker1() As System.Windows.Forms.DateTimePicker
        Get
            Return _etaPicker
        End Get
        Set(ByVal value As System.Windows.Forms.DateTimePicker)
            _etaPicker = value
        End Set
    End Property

    Friend Property Label10() As System.Windows.Forms.Label
        Get
            Return _destinationLabel
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            _destinationLabel = value
        End Set
    End Property

    Friend Property TextBox5() As System.Windows.Forms.TextBox
        Get
            Return _destinationTextBox
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            _destinationTextBox = value
        End Set
    End Property

    Friend Property CheckBox6() As System.Windows.Forms.CheckBox
        Get
            Return chkOwnShip
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            chkOwnShip = value
        End Set
    End Property

    Friend Property CheckBox7() As System.Windows.Forms.CheckBox
        Get
            Return chkRAIM
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            chkRAIM = value
        End Set
    End Property

    Friend Property Panel1() As System.Windows.Forms.Panel
        Get
            Return _dimensionsPanel
        End Get
        Set(ByVal value As System.Windows.Forms.Panel)
            _dimensionsPanel = value
        End Set
    End Property

    Friend Property Label11() As System.Windows.Forms.Label
        Get
            Return _dimDLabel
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            _dimDLabel = value
        End Set
    End Property

    Friend Property Label13() As System.Windows.Forms.Label
        Get
            Return _dimBLabel
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            _dimBLabel = value
        End Set
    End Property

    Friend Property Label14() As System.Windows.Forms.Label
        Get
            Return _dimALabel
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            _dimALabel = value
        End Set
    End Property

    Friend Property TextBox6() As System.Windows.Forms.TextBox
        Get
            Return _dimCTextBox
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            _dimCTextBox = value
        End Set
    End Property

    Friend Property TextBox7() As System.Windows.Forms.TextBox
        Get
            Return _dimATextBox
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            _dimATextBox = value
        End Set
    End Property

    Friend Property TextBox8() As System.Windows.Forms.TextBox
        Get
            Return _dimDTextBox
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            _dimDTextBox = value
        End Set
    End Property

    Friend Property TextBox9() As System.Windows.Forms.TextBox
        Get
            Return _dimBTextBox
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            _dimBTextBox = value
        End Set
    End Property

    Friend Property Label15() As System.Windows.Forms.Label
        Get
            Return _positionAccuracyLabel
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            _positionAccuracyLabel = value
        End Set
    End Property

    Friend Property Label16() As System.Windows.Forms.Label
        Get
            Return _typeOfCargoLabel
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            _typeOfCargoLabel = value
        End Set
    End Property

    Friend Property ComboBox3() As System.Windows.Forms.ComboBox
        Get
            Return _typeOfCargoComboBox
        End Get
        Set(ByVal value As System.Windows.Forms.ComboBox)
            _typeOfCargoComboBox = value
        End Set
    End Property

    Friend Property ComboBox4() As System.Windows.Forms.ComboBox
        Get
            Return _positionAccuracyComboBox
        End Get
        Set(ByVal value As System.Windows.Forms.ComboBox)
            _positionAccuracyComboBox = value
        End Set
    End Property

    Friend Property Label17() As System.Windows.Forms.Label
        Get
            Return _positionDeviceLabel
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            _positionDeviceLabel = value
        End Set
    End Property

    Friend Property Label18() As System.Windows.Forms.Label
        Get
            Return _typeOfShipLabel
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            _typeOfShipLabel = value
        End Set
    End Property

    Friend Property ComboBox5() As System.Windows.Forms.ComboBox
        Get
            Return _positionDeviceComboBox
        End Get
        Set(ByVal value As System.Windows.Forms.ComboBox)
            _positionDeviceComboBox = value
        End Set
    End Property

    Friend Property ComboBox6() As System.Windows.Forms.ComboBox
        Get
            Return _typeOfShipComboBox
        End Get
        Set(ByVal value As System.Windows.Forms.ComboBox)
            _typeOfShipComboBox = value
        End Set
    End Property

    Friend Property Label19() As System.Windows.Forms.Label
        Get
            Return _imoNumberLabel
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            _imoNumberLabel = value
        End Set
    End Property

    Friend Property TextBox10() As System.Windows.Forms.TextBox
        Get
            Return _imoNumberTextBox
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            _imoNumberTextBox = value
        End Set
    End Property

    Friend Property Label20() As System.Windows.Forms.Label
        Get
            Return _callSignLabel
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            _callSignLabel = value
        End Set
    End Property

    Friend Property TextBox11() As System.Windows.Forms.TextBox
        Get
            Return _callSignTextBox
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            _callSignTextBox = value
        End Set
    End Property

    Friend Property Label21() As System.Windows.Forms.Label
        Get
            Return _nameLabel
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            _nameLabel = value
        End Set
    End Property

    Friend Property TextBox12() As System.Windows.Forms.TextBox
        Get
            Return _nameTextBox
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            _nameTextBox = value
        End Set
    End Property

    Friend Property TextBox13() As System.Windows.Forms.TextBox
        Get
            Return _mmsiTextBox
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            _mmsiTextBox = value
        End Set
    End Property

    Friend Property NumericUpDown3() As System.Windows.Forms.NumericUpDown
        Get
            Return tbIntervalMessage5
        End Get
        Set(ByVal value As System.Windows.Forms.NumericUpDown)
            tbIntervalMessage5 = value
        End Set
    End Property

    Friend Property CheckBox8() As System.Windows.Forms.CheckBox
        Get
            Return chkChecksum
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            chkChecksum = value
        End Set
    End Property

    Friend Property ToolTip1() As System.Windows.Forms.ToolTip
        Get
            Return _toolTipComponent
        End Get
        Set(ByVal value As System.Windows.Forms.ToolTip)
            _toolTipComponent = value
        End Set
    End Property

    Friend Property Button1() As System.Windows.Forms.Button
        Get
            Return btnStop
        End Get
        Set(ByVal value As System.Windows.Forms.Button)
            btnStop = value
        End Set
    End Property

    Friend Property Label23() As System.Windows.Forms.Label
        Get
            Return Label100
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            Label100 = value
        End Set
    End Property

    Friend Property Button2() As System.Windows.Forms.Button
        Get
            Return btnStart
        End Get
        Set(ByVal value As System.Windows.Forms.Button)
            btnStart = value
        End Set
    End Property

    Friend Property ComboBox7() As System.Windows.Forms.ComboBox
        Get
            Return cmbSelectedPort
        End Get
        Set(ByVal value As System.Windows.Forms.ComboBox)
            cmbSelectedPort = value
        End Set
    End Property

    Friend Property Label24() As System.Windows.Forms.Label
        Get
            Return lblPortParameters
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            lblPortParameters = value
        End Set
    End Property

    Friend Property ToolStripMenuItem1() As System.Windows.Forms.ToolStripMenuItem
        Get
            Return tsFloat
        End Get
        Set(ByVal value As System.Windows.Forms.ToolStripMenuItem)
            tsFloat = value
        End Set
    End Property

    Friend Property ToolStripMenuItem2() As System.Windows.Forms.ToolStripMenuItem
        Get
            Return tsDock
        End Get
        Set(ByVal value As System.Windows.Forms.ToolStripMenuItem)
            tsDock = value
        End Set
    End Property

    Friend Property ToolStripMenuItem3() As System.Windows.Forms.ToolStripMenuItem
        Get
            Return tsClose
        End Get
        Set(ByVal value As System.Windows.Forms.ToolStripMenuItem)
            tsClose = value
        End Set
    End Property

    Friend Property TextBox14() As System.Windows.Forms.TextBox
        Get
            Return tbRudder
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            tbRudder = value
        End Set
    End Property

    Friend Property TextBox15() As System.Windows.Forms.TextBox
        Get
            Return tbTag
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            tbTag = value
        End Set
    End Property

#End Region

#Region " Other versions' names of the layout's controls "

    Friend ReadOnly Property tbMMSI() As System.Windows.Forms.TextBox
        Get
            Return _mmsiTextBox
        End Get
    End Property

    Friend ReadOnly Property cmbSerialPort() As System.Windows.Forms.ComboBox
        Get
            Return cmbSelectedPort
        End Get
    End Property

    Friend ReadOnly Property txtLatitude() As System.Windows.Forms.MaskedTextBox
        Get
            Return _degreesBox2
        End Get
    End Property

    Friend ReadOnly Property txtLongitude() As System.Windows.Forms.MaskedTextBox
        Get
            Return _degreesBox1
        End Get
    End Property

    Friend ReadOnly Property txtAISShipMMSI() As System.Windows.Forms.TextBox
        Get
            Return _mmsiTextBox
        End Get
    End Property

    Friend ReadOnly Property txtAISShipName() As System.Windows.Forms.TextBox
        Get
            Return _nameTextBox
        End Get
    End Property

    Friend ReadOnly Property txtAISShipDestination() As System.Windows.Forms.TextBox
        Get
            Return _destinationTextBox
        End Get
    End Property

    Friend ReadOnly Property txtAISShipCallsign() As System.Windows.Forms.TextBox
        Get
            Return _callSignTextBox
        End Get
    End Property

    Friend ReadOnly Property txtDimensionToBow() As System.Windows.Forms.TextBox
        Get
            Return _dimATextBox
        End Get
    End Property

    Friend ReadOnly Property txtDimensionToStern() As System.Windows.Forms.TextBox
        Get
            Return _dimBTextBox
        End Get
    End Property

    Friend ReadOnly Property txtDimensionToPort() As System.Windows.Forms.TextBox
        Get
            Return _dimCTextBox
        End Get
    End Property

    Friend ReadOnly Property txtDimensionToStarboard() As System.Windows.Forms.TextBox
        Get
            Return _dimDTextBox
        End Get
    End Property

    Friend ReadOnly Property txtSpeedOverGround() As System.Windows.Forms.TextBox
        Get
            Return tbSOG
        End Get
    End Property

    Friend ReadOnly Property txtHeading() As System.Windows.Forms.TextBox
        Get
            Return _hdgTextBox
        End Get
    End Property

    Friend ReadOnly Property txtCourseOverGround() As System.Windows.Forms.TextBox
        Get
            Return tbCOG
        End Get
    End Property

    Friend ReadOnly Property txtAISShipIMO() As System.Windows.Forms.TextBox
        Get
            Return _imoNumberTextBox
        End Get
    End Property

    Friend ReadOnly Property cmbShipType() As System.Windows.Forms.ComboBox
        Get
            Return _typeOfShipComboBox
        End Get
    End Property

    Friend ReadOnly Property cmbEpfdType() As System.Windows.Forms.ComboBox
        Get
            Return _typeOfCargoComboBox
        End Get
    End Property

    Friend ReadOnly Property cmbNavigationalStatus() As System.Windows.Forms.ComboBox
        Get
            Return cmbNavStatus
        End Get
    End Property

    Friend ReadOnly Property dtpEta() As System.Windows.Forms.DateTimePicker
        Get
            Return _etaPicker
        End Get
    End Property

    Friend ReadOnly Property nudRateOfTurn() As System.Windows.Forms.NumericUpDown
        Get
            Return tbROT
        End Get
    End Property

    Friend ReadOnly Property chkRaimFlag() As System.Windows.Forms.CheckBox
        Get
            Return chkRAIM
        End Get
    End Property

    Friend ReadOnly Property chkSpecialManeuver() As System.Windows.Forms.CheckBox
        Get
            Return chkSpecManInd
        End Get
    End Property

    Friend ReadOnly Property cboOutputPort() As System.Windows.Forms.ComboBox
        Get
            Return cmbSelectedPort
        End Get
    End Property

    Friend ReadOnly Property txtVesselName4Summary() As System.Windows.Forms.TextBox
        Get
            Return _nameTextBox
        End Get
    End Property

    Friend ReadOnly Property txtVesselLatitude() As System.Windows.Forms.MaskedTextBox
        Get
            Return _degreesBox2
        End Get
    End Property

    Friend ReadOnly Property txtVesselLongitude4Summary() As System.Windows.Forms.MaskedTextBox
        Get
            Return _degreesBox1
        End Get
    End Property

    Friend ReadOnly Property txtVesselSOG4Summary() As System.Windows.Forms.TextBox
        Get
            Return tbSOG
        End Get
    End Property

    Friend ReadOnly Property txtVesselCOG4Summary() As System.Windows.Forms.TextBox
        Get
            Return tbCOG
        End Get
    End Property

    Friend ReadOnly Property txtVesselNavStatus() As System.Windows.Forms.ComboBox
        Get
            Return cmbNavStatus
        End Get
    End Property

    Friend ReadOnly Property txtVesselDestination4Summary() As System.Windows.Forms.TextBox
        Get
            Return _destinationTextBox
        End Get
    End Property

    Friend ReadOnly Property txtVesselShipType() As System.Windows.Forms.ComboBox
        Get
            Return _typeOfShipComboBox
        End Get
    End Property

    Friend ReadOnly Property txtDimensionA() As System.Windows.Forms.TextBox
        Get
            Return _dimATextBox
        End Get
    End Property

    Friend ReadOnly Property txtDimensionB() As System.Windows.Forms.TextBox
        Get
            Return _dimBTextBox
        End Get
    End Property

    Friend ReadOnly Property txtDimensionC() As System.Windows.Forms.TextBox
        Get
            Return _dimCTextBox
        End Get
    End Property

    Friend ReadOnly Property txtDimensionD() As System.Windows.Forms.TextBox
        Get
            Return _dimDTextBox
        End Get
    End Property

    Friend ReadOnly Property txtDraught() As System.Windows.Forms.TextBox
        Get
            Return _draughtTextBox
        End Get
    End Property

    Friend ReadOnly Property txtVesselImo() As System.Windows.Forms.TextBox
        Get
            Return _imoNumberTextBox
        End Get
    End Property

    Friend ReadOnly Property txtVesselCallSign() As System.Windows.Forms.TextBox
        Get
            Return _callSignTextBox
        End Get
    End Property

    Friend ReadOnly Property txtPosAccuracy() As System.Windows.Forms.ComboBox
        Get
            Return _positionAccuracyComboBox
        End Get
    End Property

    Friend ReadOnly Property cboEpfdType() As System.Windows.Forms.ComboBox
        Get
            Return _typeOfCargoComboBox
        End Get
    End Property

    Friend ReadOnly Property rtxtDescription() As System.Windows.Forms.Label
        Get
            Return lblPortParameters
        End Get
    End Property

    Friend ReadOnly Property tipValidation() As System.Windows.Forms.ToolTip
        Get
            Return _toolTipComponent
        End Get
    End Property

    Friend ReadOnly Property txtCourse() As System.Windows.Forms.TextBox
        Get
            Return tbCOG
        End Get
    End Property

    Friend ReadOnly Property nudUpdateInterval() As System.Windows.Forms.NumericUpDown
        Get
            Return tbIntervalMessage1
        End Get
    End Property

    Friend ReadOnly Property chkExclusive() As System.Windows.Forms.CheckBox
        Get
            Return chkOwnShip
        End Get
    End Property

    Friend ReadOnly Property chkLinked() As System.Windows.Forms.CheckBox
        Get
            Return chkLinkGPS
        End Get
    End Property

    Friend ReadOnly Property cboLinkedDocument() As System.Windows.Forms.ComboBox
        Get
            Return cmbGPS
        End Get
    End Property

#End Region

End Class
