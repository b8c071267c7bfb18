Partial Public Class BaseSounder
    Inherits TD.SandDock.UserTabbedDocument

    Private components As System.ComponentModel.IContainer
    Private _generalSettings As dsSettings.dtGeneralSettingsRow
    Private ReadOnly mLangRM As New StringTable.Strings2()

    Public Sub New()
        InitializeComponent()
        SetSoundTimer(New System.Windows.Forms.Timer(Me.components))
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend Sub SetSoundTimer(ByVal value As System.Windows.Forms.Timer)
        timerSounder = value
    End Sub

    Private ReadOnly Property AppConfig As dsSettings.dtGeneralSettingsRow
        Get
            Return _generalSettings
        End Get
    End Property

#Region "Start / Stop"

    Public Sub btnStart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStart.Click
        btnStop.Enabled = True
        btnStart.Enabled = False

        If cmbSelectedPort.SelectedIndex < 0 Then
            btnStop.Enabled = False
            btnStart.Enabled = True
            cmbSelectedPort.Focus()
            Exit Sub
        End If

        ' The UDP settings rows follow the serial ports in the port list.
        If cmbSelectedPort.SelectedIndex >= Astronomy.AngleConverter.PendingPorts.Count Then
            _displayMode = 9900 + cmbSelectedPort.SelectedIndex - Astronomy.AngleConverter.PendingPorts.Count
        Else
            _displayMode = cmbSelectedPort.SelectedIndex
            If CBool(Astronomy.AngleConverter.TryInvokePortMethod(_displayMode, Me.TabText)) = False Then
                btnStop.Enabled = False
                btnStart.Enabled = True
                Exit Sub
            End If
        End If

        If tbInterval.Value > 0 Then
            ' The interval is in seconds.
            timerSounder.Interval = CInt(tbInterval.Value * 1000)
            timerSounder.Start()
        Else
            SendDepthSentences(Nothing, Nothing)
        End If
        cmbSelectedPort.Enabled = False
    End Sub

    Public Sub btnStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStop.Click
        timerSounder.Stop()
        cmbSelectedPort.Enabled = True
        btnStop.Enabled = False
        btnStart.Enabled = True
        ForwardToHelper(_displayMode, Me.TabText)
    End Sub

#End Region

#Region "Context menu"

    Private Sub tsFloat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsFloat.Click
        Me.OpenFloating()
    End Sub

    Private Sub tsDock_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsDock.Click
        Me.OpenDocument(TD.SandDock.WindowOpenMethod.OnScreenActivate)
    End Sub

    Private Sub tsClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsClose.Click
        Me.Close()
    End Sub

#End Region

    ''' <summary>
    ''' Moves the depth by an offset given in metres, in all three units.
    ''' </summary>
    Private Shared Sub AddDepthOffset(ByRef feet As Double, ByRef meters As Double, ByRef fathoms As Double, ByVal offset As Double)
        feet = feet + offset * 3.2808
        meters = meters + offset
        fathoms = fathoms + offset * 0.5468
    End Sub

#Region "Layout names"

    Friend ReadOnly Property DbsCheckBox As System.Windows.Forms.CheckBox
        Get
            Return chkDBS
        End Get
    End Property

    Friend ReadOnly Property DbkCheckBox As System.Windows.Forms.CheckBox
        Get
            Return chkDBK
        End Get
    End Property

    Friend ReadOnly Property DptCheckBox As System.Windows.Forms.CheckBox
        Get
            Return chkDPT
        End Get
    End Property

    Friend ReadOnly Property DbtCheckBox As System.Windows.Forms.CheckBox
        Get
            Return chkDBT
        End Get
    End Property

    Friend ReadOnly Property PortTextBox As System.Windows.Forms.TextBox
        Get
            Return strP
        End Get
    End Property

    Friend ReadOnly Property PortRadioButton As System.Windows.Forms.RadioButton
        Get
            Return optP
        End Get
    End Property

    Friend ReadOnly Property IIRadioButton As System.Windows.Forms.RadioButton
        Get
            Return optII
        End Get
    End Property

    Friend ReadOnly Property NativeRadioButton As System.Windows.Forms.RadioButton
        Get
            Return optNative
        End Get
    End Property

    Friend ReadOnly Property ChecksumCheckBox As System.Windows.Forms.CheckBox
        Get
            Return chkChecksum
        End Get
    End Property

    Friend ReadOnly Property DescriptionTextBox As System.Windows.Forms.TextBox
        Get
            Return tbDesc
        End Get
    End Property

    Friend ReadOnly Property StopButton As System.Windows.Forms.Button
        Get
            Return btnStop
        End Get
    End Property

    Friend ReadOnly Property IntervalUpDown As System.Windows.Forms.NumericUpDown
        Get
            Return tbInterval
        End Get
    End Property

    Friend ReadOnly Property PortParametersLabel As System.Windows.Forms.Label
        Get
            Return lblPortParameters
        End Get
    End Property

    Friend ReadOnly Property StartButton As System.Windows.Forms.Button
        Get
            Return btnStart
        End Get
    End Property

    Friend ReadOnly Property SelectedPortComboBox As System.Windows.Forms.ComboBox
        Get
            Return cmbSelectedPort
        End Get
    End Property

    Friend ReadOnly Property MaxRangeUpDown As System.Windows.Forms.NumericUpDown
        Get
            Return udMaxRange
        End Get
    End Property

    Friend ReadOnly Property ToKeelRadioButton As System.Windows.Forms.RadioButton
        Get
            Return optToKeel
        End Get
    End Property

    Friend ReadOnly Property ToWaterlineRadioButton As System.Windows.Forms.RadioButton
        Get
            Return optToWaterline
        End Get
    End Property

    Friend ReadOnly Property CelsiusLabel As System.Windows.Forms.Label
        Get
            Return lblCelsius
        End Get
    End Property

    Friend ReadOnly Property OffsetUpDown As System.Windows.Forms.NumericUpDown
        Get
            Return udOffset
        End Get
    End Property

    Friend ReadOnly Property RandomVarUpDown As System.Windows.Forms.NumericUpDown
        Get
            Return udRandomVar
        End Get
    End Property

    Friend ReadOnly Property FathomsRadioButton As System.Windows.Forms.RadioButton
        Get
            Return optFathoms
        End Get
    End Property

    Friend ReadOnly Property MetersRadioButton As System.Windows.Forms.RadioButton
        Get
            Return optMeters
        End Get
    End Property

    Friend ReadOnly Property FeetRadioButton As System.Windows.Forms.RadioButton
        Get
            Return optFeet
        End Get
    End Property

    Friend ReadOnly Property DepthUpDown As System.Windows.Forms.NumericUpDown
        Get
            Return udDepth
        End Get
    End Property

#End Region

End Class
