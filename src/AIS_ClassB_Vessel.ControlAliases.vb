Partial Public Class AIS_ClassB_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    Private components As System.ComponentModel.IContainer

#Region " The layout's names of the declared controls "

    Friend Property grpVessel() As System.Windows.Forms.GroupBox
        Get
            Return grpMessageData
        End Get
        Set(ByVal value As System.Windows.Forms.GroupBox)
            grpMessageData = value
        End Set
    End Property

    Friend Property grpDynamic() As System.Windows.Forms.GroupBox
        Get
            Return grpNavigationData
        End Get
        Set(ByVal value As System.Windows.Forms.GroupBox)
            grpNavigationData = value
        End Set
    End Property

    Friend Property grpStatic() As System.Windows.Forms.GroupBox
        Get
            Return grpMessage5
        End Get
        Set(ByVal value As System.Windows.Forms.GroupBox)
            grpMessage5 = value
        End Set
    End Property

    Friend Property grpStaticData() As System.Windows.Forms.GroupBox
        Get
            Return grpShipData
        End Get
        Set(ByVal value As System.Windows.Forms.GroupBox)
            grpShipData = value
        End Set
    End Property

    Friend Property cmbMode() As System.Windows.Forms.ComboBox
        Get
            Return cmbGPS
        End Get
        Set(ByVal value As System.Windows.Forms.ComboBox)
            cmbGPS = value
        End Set
    End Property

    Friend Property chkAuto() As System.Windows.Forms.CheckBox
        Get
            Return chkLinkGPS
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            chkLinkGPS = value
        End Set
    End Property

    Friend Property chkMessage1() As System.Windows.Forms.CheckBox
        Get
            Return chkMsg18Xmit
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            chkMsg18Xmit = value
        End Set
    End Property

    Friend Property chkMessage2() As System.Windows.Forms.CheckBox
        Get
            Return chkMsg19Xmit
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            chkMsg19Xmit = value
        End Set
    End Property

    Friend Property chkMessage3() As System.Windows.Forms.CheckBox
        Get
            Return chkMsg24Xmit
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            chkMsg24Xmit = value
        End Set
    End Property

    Friend Property chkMessage4() As System.Windows.Forms.CheckBox
        Get
            Return chkMsg14Xmit
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            chkMsg14Xmit = value
        End Set
    End Property

    Friend Property nudInterval1() As System.Windows.Forms.NumericUpDown
        Get
            Return tbIntervalMessage18
        End Get
        Set(ByVal value As System.Windows.Forms.NumericUpDown)
            tbIntervalMessage18 = value
        End Set
    End Property

    Friend Property nudInterval2() As System.Windows.Forms.NumericUpDown
        Get
            Return tbIntervalMessage19
        End Get
        Set(ByVal value As System.Windows.Forms.NumericUpDown)
            tbIntervalMessage19 = value
        End Set
    End Property

    Friend Property nudInterval3() As System.Windows.Forms.NumericUpDown
        Get
            Return tbIntervalMessage24
        End Get
        Set(ByVal value As System.Windows.Forms.NumericUpDown)
            tbIntervalMessage24 = value
        End Set
    End Property

    Friend Property nudInterval4() As System.Windows.Forms.NumericUpDown
        Get
            Return tbIntervalMessage14
        End Get
        Set(ByVal value As System.Windows.Forms.NumericUpDown)
            tbIntervalMessage14 = value
        End Set
    End Property

    Friend Property mtbLatitude() As System.Windows.Forms.MaskedTextBox
        Get
            Return DegreesInputBox2
        End Get
        Set(ByVal value As System.Windows.Forms.MaskedTextBox)
            DegreesInputBox2 = value
        End Set
    End Property

    Friend Property mtbLongitude() As System.Windows.Forms.MaskedTextBox
        Get
            Return DegreesInputBox1
        End Get
        Set(ByVal value As System.Windows.Forms.MaskedTextBox)
            DegreesInputBox1 = value
        End Set
    End Property

    Friend Property lblLatitude() As System.Windows.Forms.Label
        Get
            Return Label1
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            Label1 = value
        End Set
    End Property

    Friend Property lblLongitude() As System.Windows.Forms.Label
        Get
            Return Label2
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            Label2 = value
        End Set
    End Property

    Friend Property txtSpeed() As System.Windows.Forms.TextBox
        Get
            Return tbCOG
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            tbCOG = value
        End Set
    End Property

    Friend Property txtCourse() As System.Windows.Forms.TextBox
        Get
            Return tbSOG
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            tbSOG = value
        End Set
    End Property

    Friend Property txtHeading() As System.Windows.Forms.TextBox
        Get
            Return tbHDG
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            tbHDG = value
        End Set
    End Property

    Friend Property lblSpeed() As System.Windows.Forms.Label
        Get
            Return lblCOG
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            lblCOG = value
        End Set
    End Property

    Friend Property lblCourse() As System.Windows.Forms.Label
        Get
            Return lblSOG
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            lblSOG = value
        End Set
    End Property

    Friend Property lblHeading() As System.Windows.Forms.Label
        Get
            Return lblHDG
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            lblHDG = value
        End Set
    End Property

    Friend Property txtMmsi() As System.Windows.Forms.TextBox
        Get
            Return tbMMSI
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            tbMMSI = value
        End Set
    End Property

    Friend Property txtName() As System.Windows.Forms.TextBox
        Get
            Return tbName
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            tbName = value
        End Set
    End Property

    Friend Property txtCallSign() As System.Windows.Forms.TextBox
        Get
            Return tbCallSign
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            tbCallSign = value
        End Set
    End Property

    Friend Property chkFlag1() As System.Windows.Forms.CheckBox
        Get
            Return chkUnitFlag
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            chkUnitFlag = value
        End Set
    End Property

    Friend Property chkFlag2() As System.Windows.Forms.CheckBox
        Get
            Return chkDisplayFlag
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            chkDisplayFlag = value
        End Set
    End Property

    Friend Property chkFlag3() As System.Windows.Forms.CheckBox
        Get
            Return chkDscFlag
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            chkDscFlag = value
        End Set
    End Property

    Friend Property chkFlag4() As System.Windows.Forms.CheckBox
        Get
            Return chkBandFlag
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            chkBandFlag = value
        End Set
    End Property

    Friend Property chkFlag5() As System.Windows.Forms.CheckBox
        Get
            Return chkMsg22Flag
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            chkMsg22Flag = value
        End Set
    End Property

    Friend Property chkFlag6() As System.Windows.Forms.CheckBox
        Get
            Return chkAssignedModeFlag
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            chkAssignedModeFlag = value
        End Set
    End Property

    Friend Property chkFlag7() As System.Windows.Forms.CheckBox
        Get
            Return DteCheckBox
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            DteCheckBox = value
        End Set
    End Property

    Friend Property chkFlag8() As System.Windows.Forms.CheckBox
        Get
            Return chkRAIM
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            chkRAIM = value
        End Set
    End Property

    Friend Property cmbFixType() As System.Windows.Forms.ComboBox
        Get
            Return cmbTypeOfCargo
        End Get
        Set(ByVal value As System.Windows.Forms.ComboBox)
            cmbTypeOfCargo = value
        End Set
    End Property

    Friend Property lblFixType() As System.Windows.Forms.Label
        Get
            Return lblTypeOfCargo
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            lblTypeOfCargo = value
        End Set
    End Property

    Friend Property cmbShipType() As System.Windows.Forms.ComboBox
        Get
            Return cmbTypeOfShip
        End Get
        Set(ByVal value As System.Windows.Forms.ComboBox)
            cmbTypeOfShip = value
        End Set
    End Property

    Friend Property lblShipType() As System.Windows.Forms.Label
        Get
            Return lblTypeOfShip
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            lblTypeOfShip = value
        End Set
    End Property

    Friend Property chkOption() As System.Windows.Forms.CheckBox
        Get
            Return chkOwnShip
        End Get
        Set(ByVal value As System.Windows.Forms.CheckBox)
            chkOwnShip = value
        End Set
    End Property

    Friend Property pnlShipDiagram() As System.Windows.Forms.Panel
        Get
            Return pnlDimensions
        End Get
        Set(ByVal value As System.Windows.Forms.Panel)
            pnlDimensions = value
        End Set
    End Property

    Friend Property cmbDeviceType() As System.Windows.Forms.ComboBox
        Get
            Return cmbPositionDevice
        End Get
        Set(ByVal value As System.Windows.Forms.ComboBox)
            cmbPositionDevice = value
        End Set
    End Property

    Friend Property lblDeviceType() As System.Windows.Forms.Label
        Get
            Return lblPositionDevice
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            lblPositionDevice = value
        End Set
    End Property

    Friend Property cmbUnitType() As System.Windows.Forms.ComboBox
        Get
            Return cmbPositionAccuracy
        End Get
        Set(ByVal value As System.Windows.Forms.ComboBox)
            cmbPositionAccuracy = value
        End Set
    End Property

    Friend Property lblUnitType() As System.Windows.Forms.Label
        Get
            Return lblPositionAccuracy
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            lblPositionAccuracy = value
        End Set
    End Property

    Friend Property lblText() As System.Windows.Forms.Label
        Get
            Return Label6
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            Label6 = value
        End Set
    End Property

    Friend Property txtText() As System.Windows.Forms.TextBox
        Get
            Return tbSafetyMessage
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            tbSafetyMessage = value
        End Set
    End Property

    Friend Property lblVendorId() As System.Windows.Forms.Label
        Get
            Return Label3
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            Label3 = value
        End Set
    End Property

    Friend Property txtVendorId() As System.Windows.Forms.TextBox
        Get
            Return tbVendorId
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            tbVendorId = value
        End Set
    End Property

    Friend Property txtDimensionA() As System.Windows.Forms.TextBox
        Get
            Return tbDimA
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            tbDimA = value
        End Set
    End Property

    Friend Property txtDimensionB() As System.Windows.Forms.TextBox
        Get
            Return tbDimB
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            tbDimB = value
        End Set
    End Property

    Friend Property txtDimensionC() As System.Windows.Forms.TextBox
        Get
            Return tbDimC
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            tbDimC = value
        End Set
    End Property

    Friend Property txtDimensionD() As System.Windows.Forms.TextBox
        Get
            Return tbDimD
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            tbDimD = value
        End Set
    End Property

    Friend Property lblDimensionA() As System.Windows.Forms.Label
        Get
            Return lblDimA
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            lblDimA = value
        End Set
    End Property

    Friend Property lblDimensionB() As System.Windows.Forms.Label
        Get
            Return lblDimB
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            lblDimB = value
        End Set
    End Property

    Friend Property lblDimensionC() As System.Windows.Forms.Label
        Get
            Return lblDimC
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            lblDimC = value
        End Set
    End Property

    Friend Property lblDimensionD() As System.Windows.Forms.Label
        Get
            Return lblDimD
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            lblDimD = value
        End Set
    End Property

    Friend Property cmsDocument() As System.Windows.Forms.ContextMenuStrip
        Get
            Return ContextMenuStrip1
        End Get
        Set(ByVal value As System.Windows.Forms.ContextMenuStrip)
            ContextMenuStrip1 = value
        End Set
    End Property

    Friend Property lblSentence() As System.Windows.Forms.Label
        Get
            Return Label12
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            Label12 = value
        End Set
    End Property

    Friend Property txtSentence() As System.Windows.Forms.TextBox
        Get
            Return tbTag
        End Get
        Set(ByVal value As System.Windows.Forms.TextBox)
            tbTag = value
        End Set
    End Property

#End Region

#Region " Other versions' names of the layout's controls "

    Friend ReadOnly Property tbVesselName() As System.Windows.Forms.TextBox
        Get
            Return tbName
        End Get
    End Property

    Friend ReadOnly Property tbDimensionBow() As System.Windows.Forms.TextBox
        Get
            Return tbDimA
        End Get
    End Property

    Friend ReadOnly Property tbDimensionStern() As System.Windows.Forms.TextBox
        Get
            Return tbDimB
        End Get
    End Property

    Friend ReadOnly Property tbDimensionPort() As System.Windows.Forms.TextBox
        Get
            Return tbDimC
        End Get
    End Property

    Friend ReadOnly Property tbDimensionStarboard() As System.Windows.Forms.TextBox
        Get
            Return tbDimD
        End Get
    End Property

    Friend ReadOnly Property cmbCargoType() As System.Windows.Forms.ComboBox
        Get
            Return cmbTypeOfCargo
        End Get
    End Property

    Friend ReadOnly Property chkClassBUnit() As System.Windows.Forms.CheckBox
        Get
            Return chkUnitFlag
        End Get
    End Property

    Friend ReadOnly Property chkClassBDisplay() As System.Windows.Forms.CheckBox
        Get
            Return chkDisplayFlag
        End Get
    End Property

    Friend ReadOnly Property chkClassBDsc() As System.Windows.Forms.CheckBox
        Get
            Return chkDscFlag
        End Get
    End Property

    Friend ReadOnly Property chkClassBBand() As System.Windows.Forms.CheckBox
        Get
            Return chkBandFlag
        End Get
    End Property

    Friend ReadOnly Property chkClassBMsg22() As System.Windows.Forms.CheckBox
        Get
            Return chkMsg22Flag
        End Get
    End Property

    Friend ReadOnly Property chkAssignedMode() As System.Windows.Forms.CheckBox
        Get
            Return chkAssignedModeFlag
        End Get
    End Property

    Friend ReadOnly Property chkDte() As System.Windows.Forms.CheckBox
        Get
            Return DteCheckBox
        End Get
    End Property

    Friend ReadOnly Property nudIntervalMsg18() As System.Windows.Forms.NumericUpDown
        Get
            Return tbIntervalMessage18
        End Get
    End Property

    Friend ReadOnly Property nudIntervalMsg19() As System.Windows.Forms.NumericUpDown
        Get
            Return tbIntervalMessage19
        End Get
    End Property

    Friend ReadOnly Property nudIntervalMsg24() As System.Windows.Forms.NumericUpDown
        Get
            Return tbIntervalMessage24
        End Get
    End Property

    Friend ReadOnly Property nudIntervalMsg14() As System.Windows.Forms.NumericUpDown
        Get
            Return tbIntervalMessage14
        End Get
    End Property

    Friend ReadOnly Property mskLatitude() As System.Windows.Forms.MaskedTextBox
        Get
            Return DegreesInputBox2
        End Get
    End Property

    Friend ReadOnly Property chkPrimary() As System.Windows.Forms.CheckBox
        Get
            Return chkOwnShip
        End Get
    End Property

    Friend ReadOnly Property chkLinkDocument() As System.Windows.Forms.CheckBox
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
