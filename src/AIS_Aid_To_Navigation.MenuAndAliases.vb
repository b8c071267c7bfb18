Partial Public Class AIS_Aid_To_Navigation
    Inherits TD.SandDock.UserTabbedDocument

    Private GeneralSettingsRow As dsSettings.dtGeneralSettingsRow

    Private ReadOnly Property _settings As dsSettings.dtGeneralSettingsRow
        Get
            Return GeneralSettingsRow
        End Get
    End Property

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

#Region "Other names of the layout's controls"

    Friend ReadOnly Property cbPort As System.Windows.Forms.ComboBox
        Get
            Return cmbSelectedPort
        End Get
    End Property

    Friend ReadOnly Property mtbLatitude As System.Windows.Forms.MaskedTextBox
        Get
            Return DegreesInputBox1
        End Get
    End Property

    Friend ReadOnly Property mtbLongitude As System.Windows.Forms.MaskedTextBox
        Get
            Return DegreesInputBox2
        End Get
    End Property

    Friend ReadOnly Property txtMmsi As System.Windows.Forms.TextBox
        Get
            Return tbMMSI
        End Get
    End Property

    Friend ReadOnly Property txtName As System.Windows.Forms.TextBox
        Get
            Return tbName
        End Get
    End Property

    Friend ReadOnly Property txtDimA As System.Windows.Forms.TextBox
        Get
            Return tbDimA
        End Get
    End Property

    Friend ReadOnly Property txtDimB As System.Windows.Forms.TextBox
        Get
            Return tbDimB
        End Get
    End Property

    Friend ReadOnly Property txtDimC As System.Windows.Forms.TextBox
        Get
            Return tbDimC
        End Get
    End Property

    Friend ReadOnly Property txtDimD As System.Windows.Forms.TextBox
        Get
            Return tbDimD
        End Get
    End Property

    Friend ReadOnly Property cbShipType As System.Windows.Forms.ComboBox
        Get
            Return cmbTypeOfShip
        End Get
    End Property

    Friend ReadOnly Property cbPositionDevice As System.Windows.Forms.ComboBox
        Get
            Return cmbPositionDevice
        End Get
    End Property

    Friend ReadOnly Property cbPositionAccuracy As System.Windows.Forms.ComboBox
        Get
            Return cmbPositionAccuracy
        End Get
    End Property

    Friend ReadOnly Property chkAssignedMode As System.Windows.Forms.CheckBox
        Get
            Return chkAssignedModeFlag
        End Get
    End Property

    Friend ReadOnly Property chkOffPosition As System.Windows.Forms.CheckBox
        Get
            Return chkOffPositionInd
        End Get
    End Property

    Friend ReadOnly Property chkVirtualAton As System.Windows.Forms.CheckBox
        Get
            Return chkVirtualAtonFlag
        End Get
    End Property

    Friend ReadOnly Property nudInterval As System.Windows.Forms.NumericUpDown
        Get
            Return tbInterval
        End Get
    End Property

    Friend ReadOnly Property txtTag As System.Windows.Forms.TextBox
        Get
            Return tbTag
        End Get
    End Property

#End Region

End Class
