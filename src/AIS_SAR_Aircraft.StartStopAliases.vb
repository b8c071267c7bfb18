Partial Public Class AIS_SAR_Aircraft
    Inherits TD.SandDock.UserTabbedDocument

    Private GeneralSettingsRow As dsSettings.dtGeneralSettingsRow

    Public Sub New()
        InitializeComponent()
        PositionUpdateTimer = New System.Windows.Forms.Timer(Me.components)
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private ReadOnly Property m_Settings As dsSettings.dtGeneralSettingsRow
        Get
            Return GeneralSettingsRow
        End Get
    End Property

#Region "Start / Stop"

    ''' <summary>
    ''' Start: a UDP entry of the port list (they follow the serial ports) is sent to as 9900 plus
    ''' its settings row number; a serial port is registered first.
    ''' </summary>
    Private Sub UpdatePosition()
        StopButton.Enabled = True
        StartButton.Enabled = False

        If SelectedPortComboBox.SelectedIndex < 0 Then
            StopButton.Enabled = False
            StartButton.Enabled = True
            SelectedPortComboBox.Focus()
            Exit Sub
        End If

        If SelectedPortComboBox.SelectedIndex >= Astronomy.AngleConverter.PendingPorts.Count Then
            Channel = 9900 + SelectedPortComboBox.SelectedIndex - Astronomy.AngleConverter.PendingPorts.Count
        Else
            Channel = SelectedPortComboBox.SelectedIndex
            If CBool(Astronomy.AngleConverter.TryInvokePortMethod(Channel, Me.TabText)) = False Then
                StopButton.Enabled = False
                StartButton.Enabled = True
                Exit Sub
            End If
        End If

        ' The interval is in seconds.
        PositionUpdateTimerInterval = CLng(NumericUpDown1.Value * 1000)
        If PositionUpdateTimerInterval > 0 Then
            PositionUpdateTimer.Interval = CInt(PositionUpdateTimerInterval)
            PositionUpdateTimer.Start()
        Else
            PositionUpdateTimer_Tick(Nothing, Nothing)
        End If
        SelectedPortComboBox.Enabled = False
    End Sub

    Private Sub StopButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StopButton.Click
        PositionUpdateTimer.Stop()
        SelectedPortComboBox.Enabled = True
        StopButton.Enabled = False
        StartButton.Enabled = True
        WriteLogEntry(Channel, Me.TabText)
    End Sub

#End Region

#Region "Context menu"

    Private Sub FloatToolStrip_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FloatToolStrip.Click
        Me.OpenFloating()
    End Sub

    Private Sub DockToolStrip_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DockToolStrip.Click
        Me.OpenDocument(TD.SandDock.WindowOpenMethod.OnScreenActivate)
    End Sub

    Private Sub CloseToolStrip_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseToolStrip.Click
        Me.Close()
    End Sub

#End Region

#Region "Other names of the layout's controls"

    Friend ReadOnly Property cmbSelectedPort As System.Windows.Forms.ComboBox
        Get
            Return SelectedPortComboBox
        End Get
    End Property

    Friend ReadOnly Property cboSelectedPort As System.Windows.Forms.ComboBox
        Get
            Return SelectedPortComboBox
        End Get
    End Property

    Friend ReadOnly Property btnStart As System.Windows.Forms.Button
        Get
            Return StartButton
        End Get
    End Property

    Friend ReadOnly Property btnStop As System.Windows.Forms.Button
        Get
            Return StopButton
        End Get
    End Property

    Friend ReadOnly Property tbInterval As System.Windows.Forms.NumericUpDown
        Get
            Return NumericUpDown1
        End Get
    End Property

    Friend ReadOnly Property nudInterval As System.Windows.Forms.NumericUpDown
        Get
            Return NumericUpDown1
        End Get
    End Property

    Friend ReadOnly Property lblPortParameters As System.Windows.Forms.Label
        Get
            Return PortParametersLabel
        End Get
    End Property

    Friend ReadOnly Property chkChecksum As System.Windows.Forms.CheckBox
        Get
            Return CheckBox1
        End Get
    End Property

    Friend ReadOnly Property LogCheckBox As System.Windows.Forms.CheckBox
        Get
            Return CheckBox1
        End Get
    End Property

    Friend ReadOnly Property tsFloat As System.Windows.Forms.ToolStripMenuItem
        Get
            Return FloatToolStrip
        End Get
    End Property

    Friend ReadOnly Property tsDock As System.Windows.Forms.ToolStripMenuItem
        Get
            Return DockToolStrip
        End Get
    End Property

    Friend ReadOnly Property tsClose As System.Windows.Forms.ToolStripMenuItem
        Get
            Return CloseToolStrip
        End Get
    End Property

    Friend ReadOnly Property timerMessage9 As System.Windows.Forms.Timer
        Get
            Return PositionUpdateTimer
        End Get
    End Property

    Friend ReadOnly Property tbMMSI As System.Windows.Forms.TextBox
        Get
            Return MmsiTextBox
        End Get
    End Property

    Friend ReadOnly Property txtMMSI As System.Windows.Forms.TextBox
        Get
            Return MmsiTextBox
        End Get
    End Property

    Friend ReadOnly Property tbName As System.Windows.Forms.TextBox
        Get
            Return NameTextBox
        End Get
    End Property

    Friend ReadOnly Property txtName As System.Windows.Forms.TextBox
        Get
            Return NameTextBox
        End Get
    End Property

    Friend ReadOnly Property mtbLatitude As System.Windows.Forms.MaskedTextBox
        Get
            Return MaskedTextBox2
        End Get
    End Property

    Friend ReadOnly Property LatitudeMaskedTextBox As System.Windows.Forms.MaskedTextBox
        Get
            Return MaskedTextBox2
        End Get
    End Property

    Friend ReadOnly Property mtbLongitude As System.Windows.Forms.MaskedTextBox
        Get
            Return MaskedTextBox1
        End Get
    End Property

    Friend ReadOnly Property LongitudeMaskedTextBox As System.Windows.Forms.MaskedTextBox
        Get
            Return MaskedTextBox1
        End Get
    End Property

    Friend ReadOnly Property tbCOG As System.Windows.Forms.TextBox
        Get
            Return TextBox3
        End Get
    End Property

    Friend ReadOnly Property txtCOG As System.Windows.Forms.TextBox
        Get
            Return TextBox3
        End Get
    End Property

    Friend ReadOnly Property CourseTextBox As System.Windows.Forms.TextBox
        Get
            Return TextBox3
        End Get
    End Property

    Friend ReadOnly Property tbSOG As System.Windows.Forms.TextBox
        Get
            Return TextBox2
        End Get
    End Property

    Friend ReadOnly Property txtSOG As System.Windows.Forms.TextBox
        Get
            Return TextBox2
        End Get
    End Property

    Friend ReadOnly Property SpeedTextBox As System.Windows.Forms.TextBox
        Get
            Return TextBox2
        End Get
    End Property

    Friend ReadOnly Property tbAltitude As System.Windows.Forms.TextBox
        Get
            Return TextBox1
        End Get
    End Property

    Friend ReadOnly Property txtAltitude As System.Windows.Forms.TextBox
        Get
            Return TextBox1
        End Get
    End Property

    Friend ReadOnly Property AltitudeTextBox As System.Windows.Forms.TextBox
        Get
            Return TextBox1
        End Get
    End Property

    Friend ReadOnly Property cmbPositionAccuracy As System.Windows.Forms.ComboBox
        Get
            Return PositionAccuracyComboBox
        End Get
    End Property

    Friend ReadOnly Property cboPositionAccuracy As System.Windows.Forms.ComboBox
        Get
            Return PositionAccuracyComboBox
        End Get
    End Property

    Friend ReadOnly Property cmbAltitudeSensor As System.Windows.Forms.ComboBox
        Get
            Return AltitudeSensorComboBox
        End Get
    End Property

    Friend ReadOnly Property cboAltitudeSensor As System.Windows.Forms.ComboBox
        Get
            Return AltitudeSensorComboBox
        End Get
    End Property

    Friend ReadOnly Property chkRAIM As System.Windows.Forms.CheckBox
        Get
            Return RaimCheckBox
        End Get
    End Property

    Friend ReadOnly Property chkDTE As System.Windows.Forms.CheckBox
        Get
            Return DteCheckBox
        End Get
    End Property

    Friend ReadOnly Property chkAssignedModeFlag As System.Windows.Forms.CheckBox
        Get
            Return AssignedModeFlagCheckBox
        End Get
    End Property

    Friend ReadOnly Property chkOwnShip As System.Windows.Forms.CheckBox
        Get
            Return OwnShipCheckBox
        End Get
    End Property

#End Region

End Class
