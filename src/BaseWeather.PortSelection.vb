<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BaseWeather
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

    ''' <summary>The general settings row (save policy), read when the tab loads.</summary>
    Private _generalSettings As dsSettings.dtGeneralSettingsRow

    ''' <summary>The layout's name of the talker text box strP.</summary>
    Friend Property strP2 As System.Windows.Forms.TextBox
        Get
            Return strP
        End Get
        Set(value As System.Windows.Forms.TextBox)
            strP = value
        End Set
    End Property

    ''' <summary>The layout's name of the tool tip ToolTip1.</summary>
    Friend Property ToolTip4 As System.Windows.Forms.ToolTip
        Get
            Return ToolTip1
        End Get
        Set(value As System.Windows.Forms.ToolTip)
            ToolTip1 = value
        End Set
    End Property

    Friend Sub SetToolTip3(value As System.Windows.Forms.ToolTip)
        ToolTip1 = value
    End Sub

    Friend Sub SetTimerWeather(value As System.Windows.Forms.Timer)
        timerWeather = value
    End Sub

    ''' <summary>
    ''' Keeps the chosen port's index (a serial port by its index; a UDP settings row as 9900 plus
    ''' its row number, the entries after the serial ports) and shows its parameters.
    ''' </summary>
    Private Sub cmbSelectedPort_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSelectedPort.SelectedIndexChanged
        Dim parameters As New System.Text.StringBuilder()

        If cmbSelectedPort.SelectedIndex < 0 Then
            Exit Sub
        End If

        If cmbSelectedPort.SelectedIndex < Astronomy.AngleConverter.PendingPorts.Count Then
            _rowIndex = cmbSelectedPort.SelectedIndex
            Dim port As System.IO.Ports.SerialPort = CType(Astronomy.AngleConverter.PendingPorts(_rowIndex), System.IO.Ports.SerialPort)
            parameters.Append(port.BaudRate)
            parameters.Append(StringTable.Strings2.GetString(7012))
            parameters.Append(port.DataBits)
            parameters.Append(StringTable.Strings2.GetString(7012))
            parameters.Append(port.Parity.ToString())
            parameters.Append(StringTable.Strings2.GetString(7012))
            parameters.Append(port.StopBits.ToString())
        Else
            Dim udpRow As Integer = cmbSelectedPort.SelectedIndex - Astronomy.AngleConverter.PendingPorts.Count
            _rowIndex = 9900 + udpRow
            Dim row As dsSettings.dtUDPsettingsRow = CType(CType(Astronomy.AngleConverter.UdpSettingsTable, DataTable).Rows(udpRow), dsSettings.dtUDPsettingsRow)
            parameters.Append(row.IP)
            parameters.Append(StringTable.Strings2.GetString(7012))
            parameters.Append(row.LocalPort)
            parameters.Append(StringTable.Strings2.GetString(7012))
            parameters.Append(row.RemotePort)
        End If
        lblPortParameters.Text = parameters.ToString()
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
