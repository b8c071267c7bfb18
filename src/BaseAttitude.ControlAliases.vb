Partial Public Class BaseAttitude
    Inherits TD.SandDock.UserTabbedDocument

    Private _generalSettings As dsSettings.dtGeneralSettingsRow

    Friend WithEvents lblHeadingRate As System.Windows.Forms.Label
    Friend WithEvents udHeadingRate As System.Windows.Forms.NumericUpDown

#Region " Other names of the layout's controls "

    Friend ReadOnly Property cboPort() As System.Windows.Forms.ComboBox
        Get
            Return cmbSelectedPort
        End Get
    End Property

    Friend ReadOnly Property cboComPort() As System.Windows.Forms.ComboBox
        Get
            Return cmbSelectedPort
        End Get
    End Property

    Friend ReadOnly Property cbPort() As System.Windows.Forms.ComboBox
        Get
            Return cmbSelectedPort
        End Get
    End Property

    Friend ReadOnly Property tbStrP() As System.Windows.Forms.TextBox
        Get
            Return strP
        End Get
    End Property

    Friend ReadOnly Property txtHost() As System.Windows.Forms.TextBox
        Get
            Return tbTag
        End Get
    End Property

    Friend ReadOnly Property txtConnection() As System.Windows.Forms.Label
        Get
            Return lblPortParameters
        End Get
    End Property

    Friend ReadOnly Property ttHelp() As System.Windows.Forms.ToolTip
        Get
            Return ToolTip1
        End Get
    End Property

    Friend ReadOnly Property cbManufacturer() As System.Windows.Forms.ComboBox
        Get
            Return cmbManufacturer
        End Get
    End Property

    Friend ReadOnly Property cboSentence() As System.Windows.Forms.ComboBox
        Get
            Return cmbManufacturer
        End Get
    End Property

    Friend ReadOnly Property CboFormat() As System.Windows.Forms.ComboBox
        Get
            Return cmbManufacturer
        End Get
    End Property

    Friend ReadOnly Property cbImuStatus() As System.Windows.Forms.ComboBox
        Get
            Return cmbIMUStatus
        End Get
    End Property

    Friend ReadOnly Property FieldA() As System.Windows.Forms.Label
        Get
            Return lblIMOstatus
        End Get
    End Property

    Friend ReadOnly Property FieldB() As System.Windows.Forms.ComboBox
        Get
            Return cmbIMUStatus
        End Get
    End Property

    Friend ReadOnly Property AltFieldA() As System.Windows.Forms.Label
        Get
            Return lblHeadingRate
        End Get
    End Property

    Friend ReadOnly Property AltFieldB() As System.Windows.Forms.NumericUpDown
        Get
            Return udHeadingRate
        End Get
    End Property

    Friend ReadOnly Property cbStatus() As System.Windows.Forms.ComboBox
        Get
            Return cmbStatus
        End Get
    End Property

    Friend ReadOnly Property cboStatus() As System.Windows.Forms.ComboBox
        Get
            Return cmbStatus
        End Get
    End Property

    Friend ReadOnly Property cbGpsPosMode() As System.Windows.Forms.ComboBox
        Get
            Return cmbGPSPosMode
        End Get
    End Property

    Friend ReadOnly Property cboQuality() As System.Windows.Forms.ComboBox
        Get
            Return cmbGPSPosMode
        End Get
    End Property

    Friend ReadOnly Property ExtraField() As System.Windows.Forms.ComboBox
        Get
            Return cmbGPSPosMode
        End Get
    End Property

    Friend ReadOnly Property LblExtra() As System.Windows.Forms.Label
        Get
            Return lblGPSposmode
        End Get
    End Property

    Friend ReadOnly Property LblRollAccuracy() As System.Windows.Forms.Label
        Get
            Return lblRollVar
        End Get
    End Property

    Friend ReadOnly Property LblPitchAccuracy() As System.Windows.Forms.Label
        Get
            Return lblPitchVar
        End Get
    End Property

    Friend ReadOnly Property LblHeaveAccuracy() As System.Windows.Forms.Label
        Get
            Return lblHeadingVar
        End Get
    End Property

    Friend ReadOnly Property chkLink() As System.Windows.Forms.CheckBox
        Get
            Return chkDynamic
        End Get
    End Property

    Friend ReadOnly Property chkSelectDocument() As System.Windows.Forms.CheckBox
        Get
            Return chkDynamic
        End Get
    End Property

    Friend ReadOnly Property cboSource() As System.Windows.Forms.ComboBox
        Get
            Return cmbAvailableHeadings
        End Get
    End Property

    Friend ReadOnly Property cboHeadingSource() As System.Windows.Forms.ComboBox
        Get
            Return cmbAvailableHeadings
        End Get
    End Property

    Friend ReadOnly Property tlsComboDocument() As System.Windows.Forms.ComboBox
        Get
            Return cmbAvailableHeadings
        End Get
    End Property

    Friend ReadOnly Property chkRoll() As System.Windows.Forms.CheckBox
        Get
            Return chkSimRoll
        End Get
    End Property

    Friend ReadOnly Property chk_roll() As System.Windows.Forms.CheckBox
        Get
            Return chkSimRoll
        End Get
    End Property

    Friend ReadOnly Property chkPitch() As System.Windows.Forms.CheckBox
        Get
            Return chkSimPitch
        End Get
    End Property

    Friend ReadOnly Property chk_pitch() As System.Windows.Forms.CheckBox
        Get
            Return chkSimPitch
        End Get
    End Property

    Friend ReadOnly Property chkHeave() As System.Windows.Forms.CheckBox
        Get
            Return chkSimHeave
        End Get
    End Property

    Friend ReadOnly Property chk_heave() As System.Windows.Forms.CheckBox
        Get
            Return chkSimHeave
        End Get
    End Property

    Friend ReadOnly Property ud_roll() As System.Windows.Forms.NumericUpDown
        Get
            Return udRoll
        End Get
    End Property

    Friend ReadOnly Property ud_pitch() As System.Windows.Forms.NumericUpDown
        Get
            Return udPitch
        End Get
    End Property

    Friend ReadOnly Property ud_heave() As System.Windows.Forms.NumericUpDown
        Get
            Return udHeave
        End Get
    End Property

    Friend ReadOnly Property ud_sim_roll() As System.Windows.Forms.NumericUpDown
        Get
            Return udSimRoll
        End Get
    End Property

    Friend ReadOnly Property ud_sim_pitch() As System.Windows.Forms.NumericUpDown
        Get
            Return udSimPitch
        End Get
    End Property

    Friend ReadOnly Property ud_sim_heave() As System.Windows.Forms.NumericUpDown
        Get
            Return udSimHeave
        End Get
    End Property

    Friend ReadOnly Property tmrRefresh() As System.Windows.Forms.Timer
        Get
            Return timerAttitude
        End Get
    End Property

    Friend ReadOnly Property RollUpdateTimer() As System.Windows.Forms.Timer
        Get
            Return timerUpdateRoll
        End Get
    End Property

    Friend ReadOnly Property PitchUpdateTimer() As System.Windows.Forms.Timer
        Get
            Return timerUpdatePitch
        End Get
    End Property

    Friend ReadOnly Property HeaveUpdateTimer() As System.Windows.Forms.Timer
        Get
            Return timerUpdateHeave
        End Get
    End Property

#End Region

    Friend ReadOnly Property MainForm() As frmMain
        Get
            Return My.Forms.frmMain
        End Get
    End Property

    Friend ReadOnly Property ListenPort() As Integer
        Get
            Return _listenPort
        End Get
    End Property

    ''' <summary>The owner under which this tab registers and releases its port: the tab's text.</summary>
    Friend ReadOnly Property UdpReceiver() As String
        Get
            Return Me.Text
        End Get
    End Property

    Friend Sub SetToolTip1(o As System.Windows.Forms.ToolTip)
        ToolTip1 = o
    End Sub

    Friend Shared Function CallSharedHelper(e As Integer, o As Object) As Boolean
        Return CBool(Astronomy.AngleConverter.TryInvokePortMethod(e, o))
    End Function

    Friend Shared Sub CloseSharedHelper(e As Integer, o As Object)
        Astronomy.AngleConverter.ExportRecord(e, o)
    End Sub

    Friend Shared Sub CloseListener(e As Integer, o As Object)
        Astronomy.AngleConverter.ExportRecord(e, o)
    End Sub

    Friend Shared Sub SendSentence(owner As String, description As String, port As Integer, sentence As String, checksum As Boolean)
        Astronomy.AngleConverter.ApplyPortSettings(owner, description, port, sentence, checksum)
    End Sub

    Friend Shared Sub InitializeApplicationHelper()
        Astronomy.AngleConverter.SaveSchema()
    End Sub

    Friend Shared Sub ProcessPendingEvents()
        Application.DoEvents()
    End Sub

    Friend Shared Sub ShowErrorMessage(e As String)
        MessageBox.Show(e)
    End Sub

End Class
