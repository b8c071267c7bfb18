Partial Public Class BaseCommSettings
    Inherits TD.SandDock.UserTabbedDocument

    Private components As System.ComponentModel.IContainer
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents HandShakingCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ReloadButton As System.Windows.Forms.Button
    Friend WithEvents CommSettingsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents PortNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BaudRateColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataBitsColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ParityColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents StopBitsColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Nmea2000DeviceColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents StatusColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents UdpGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TagColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IpAddressColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocalPortColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RemotePortColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TtlColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DsSettings2 As FenteNix.dsSettings
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource4 As System.Windows.Forms.BindingSource

    ''' <summary>The generic communications row (handshaking) the load shows.</summary>
    Private currentSettingsRow As dsSettings.dtGenericCommSettingsRow

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>Shows the rows again after the port settings have been written into the grid cells.</summary>
    Private Sub RefreshComPortList()
        CommSettingsGrid.Refresh()
    End Sub

    ''' <summary>Commits the cell being edited in either grid into its settings table row.</summary>
    Private Sub UpdateComPortSettings()
        CommSettingsGrid.EndEdit()
        CType(Me.BindingContext(CommSettingsGrid.DataSource), CurrencyManager).EndCurrentEdit()
        UdpGrid.EndEdit()
        BindingSource1.EndEdit()
    End Sub

#Region "Other names of the layout's controls"

    Friend ReadOnly Property btnOK As System.Windows.Forms.Button
        Get
            Return OkButton
        End Get
    End Property

    Friend ReadOnly Property chkHandShakingRTS As System.Windows.Forms.CheckBox
        Get
            Return HandShakingCheckBox
        End Get
    End Property

    Friend ReadOnly Property chkHandShaking As System.Windows.Forms.CheckBox
        Get
            Return HandShakingCheckBox
        End Get
    End Property

    Friend ReadOnly Property btnReload As System.Windows.Forms.Button
        Get
            Return ReloadButton
        End Get
    End Property

    Friend ReadOnly Property dgvCommSettings As System.Windows.Forms.DataGridView
        Get
            Return CommSettingsGrid
        End Get
    End Property

    Friend ReadOnly Property PortName As System.Windows.Forms.DataGridViewTextBoxColumn
        Get
            Return PortNameColumn
        End Get
    End Property

    Friend ReadOnly Property BaudRate As System.Windows.Forms.DataGridViewComboBoxColumn
        Get
            Return BaudRateColumn
        End Get
    End Property

    Friend ReadOnly Property DataBits As System.Windows.Forms.DataGridViewComboBoxColumn
        Get
            Return DataBitsColumn
        End Get
    End Property

    Friend ReadOnly Property Parity As System.Windows.Forms.DataGridViewComboBoxColumn
        Get
            Return ParityColumn
        End Get
    End Property

    Friend ReadOnly Property StopBits As System.Windows.Forms.DataGridViewComboBoxColumn
        Get
            Return StopBitsColumn
        End Get
    End Property

    Friend ReadOnly Property NMEA2000Device As System.Windows.Forms.DataGridViewComboBoxColumn
        Get
            Return Nmea2000DeviceColumn
        End Get
    End Property

    Friend ReadOnly Property Status As System.Windows.Forms.DataGridViewTextBoxColumn
        Get
            Return StatusColumn
        End Get
    End Property

    Friend ReadOnly Property GroupBox3 As System.Windows.Forms.GroupBox
        Get
            Return GroupBox2
        End Get
    End Property

    Friend ReadOnly Property dgvUDP As System.Windows.Forms.DataGridView
        Get
            Return UdpGrid
        End Get
    End Property

    Friend ReadOnly Property TagDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
        Get
            Return TagColumn
        End Get
    End Property

    Friend ReadOnly Property TbIPaddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
        Get
            Return IpAddressColumn
        End Get
    End Property

    Friend ReadOnly Property TbLocalPortDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
        Get
            Return LocalPortColumn
        End Get
    End Property

    Friend ReadOnly Property TbRemotePortDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
        Get
            Return RemotePortColumn
        End Get
    End Property

    Friend ReadOnly Property tbTTL As System.Windows.Forms.DataGridViewTextBoxColumn
        Get
            Return TtlColumn
        End Get
    End Property

    Friend ReadOnly Property UdpSettingsBindingSource As System.Windows.Forms.BindingSource
        Get
            Return BindingSource1
        End Get
    End Property

    Friend ReadOnly Property DtUDPsettingsBindingSource As System.Windows.Forms.BindingSource
        Get
            Return BindingSource1
        End Get
    End Property

    Friend ReadOnly Property SettingsData As FenteNix.dsSettings
        Get
            Return DsSettings1
        End Get
    End Property

    Friend ReadOnly Property UdpAddressBindingSource As System.Windows.Forms.BindingSource
        Get
            Return BindingSource2
        End Get
    End Property

    Friend ReadOnly Property DtUDPaddressTableBindingSource As System.Windows.Forms.BindingSource
        Get
            Return BindingSource2
        End Get
    End Property

    Friend ReadOnly Property SecondSettingsData As FenteNix.dsSettings
        Get
            Return DsSettings2
        End Get
    End Property

    Friend ReadOnly Property DsSettings As FenteNix.dsSettings
        Get
            Return DsSettings2
        End Get
    End Property

    Friend ReadOnly Property UdpSettingsBindingSource1 As System.Windows.Forms.BindingSource
        Get
            Return BindingSource3
        End Get
    End Property

    Friend ReadOnly Property DtUDPsettingsBindingSource1 As System.Windows.Forms.BindingSource
        Get
            Return BindingSource3
        End Get
    End Property

    Friend ReadOnly Property UdpSettingsBindingSource2 As System.Windows.Forms.BindingSource
        Get
            Return BindingSource4
        End Get
    End Property

    Friend ReadOnly Property DtUDPsettingsBindingSource2 As System.Windows.Forms.BindingSource
        Get
            Return BindingSource4
        End Get
    End Property
#End Region

End Class
