<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BaseHeading
    Inherits TD.SandDock.UserTabbedDocument

    Public Sub New()
        InitializeComponent()
    End Sub

    'Overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>The general settings row (save policy, magnetic variation), read when the tab loads.</summary>
    Private _generalSettings As dsSettings.dtGeneralSettingsRow

    Private ReadOnly Property _sourceUnit As dsSettings.dtGeneralSettingsRow
        Get
            Return _generalSettings
        End Get
    End Property

    ''' <summary>The layout's name of the RSA checkbox, RsaCheckBox.</summary>
    Friend Property chkRSA As System.Windows.Forms.CheckBox
        Get
            Return RsaCheckBox
        End Get
        Set(value As System.Windows.Forms.CheckBox)
            RsaCheckBox = value
        End Set
    End Property

    ''' <summary>
    ''' Registers the chosen port (a serial port by its index; a UDP settings row as 9900 plus its
    ''' row number, the entries after the serial ports) and starts the sending timer.
    ''' </summary>
    Public Sub btnStart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStart.Click
        If cmbSelectedPort.SelectedIndex < 0 Then
            ToolTip1.ToolTipTitle = StringTable.Strings2.GetString(9794)
            ToolTip1.Show(StringTable.Strings2.GetString(7636), cmbSelectedPort, 5000)
            ToolTip1.ToolTipTitle = ""
            cmbSelectedPort.Focus()
            Exit Sub
        End If

        If cmbSelectedPort.SelectedIndex < Astronomy.AngleConverter.PendingPorts.Count Then
            _cachedIndex = cmbSelectedPort.SelectedIndex
            If Not CBool(Astronomy.AngleConverter.TryInvokePortMethod(_cachedIndex, TabText)) Then
                Exit Sub
            End If
        Else
            _cachedIndex = 9900 + cmbSelectedPort.SelectedIndex - Astronomy.AngleConverter.PendingPorts.Count
        End If

        cmbSelectedPort.Enabled = False
        btnStart.Enabled = False
        btnStop.Enabled = True

        If tbInterval.Value > 0 Then
            timerHeading.Interval = CInt(tbInterval.Value * 1000)
            timerHeading.Start()
        Else
            UpdateStatusText(Nothing, Nothing)
        End If
    End Sub

    Public Sub btnStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStop.Click
        timerHeading.Stop()
        Astronomy.AngleConverter.ExportRecord(_cachedIndex, TabText)
        cmbSelectedPort.Enabled = True
        btnStop.Enabled = False
        btnStart.Enabled = True
    End Sub

    Private Sub tsFloat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsFloat.Click
        Me.OpenFloating()
    End Sub

    Private Sub tsDock_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsDock.Click
        Me.OpenDocument(TD.SandDock.WindowOpenMethod.OnScreenActivate)
    End Sub

    Private Sub tsClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsClose.Click
        Me.Close()
    End Sub

End Class
