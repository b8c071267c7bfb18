<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AIS_ClassA_Vessel
    Inherits TD.SandDock.UserTabbedDocument

    Public Sub New()
        InitializeComponent()
        PositionUpdateTimer = New System.Windows.Forms.Timer(components)
        timerMessage1 = New System.Windows.Forms.Timer(components)
        timerMessage5 = New System.Windows.Forms.Timer(components)
    End Sub

    'Overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>The general settings row (save policy, start position), read when the tab loads.</summary>
    Private _generalSettings As dsSettings.dtGeneralSettingsRow

    Private ReadOnly Property _settings() As dsSettings.dtGeneralSettingsRow
        Get
            Return _generalSettings
        End Get
    End Property

    ''' <summary>The main window's status text.</summary>
    Friend ReadOnly Property lblStatus() As System.Windows.Forms.ToolStripStatusLabel
        Get
            Return My.Forms.frmMain.lblStatus
        End Get
    End Property

    Private Sub tsFloat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsFloat.Click
        Me.OpenFloating()
    End Sub

    Private Sub tsDock_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsDock.Click
        Me.OpenDocument(TD.SandDock.WindowOpenMethod.OnScreenActivate)
    End Sub

    Private Sub tsClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies course, speed and position from the open document chosen in the GPS list, the way the
    ''' Class B vessel's LinkGpsDevice does; the link is cleared when no such document is open.
    ''' </summary>
    Private Sub UpdateVesselState()
        Dim linked As Boolean = False
        Dim gps As Control

        If chkLinkGPS.Checked Then
            For Each dock As TD.SandDock.DockControl In My.Forms.frmMain.SandDockManager1.GetDockControls()
                If dock.DockSituation = TD.SandDock.DockSituation.Document AndAlso dock.TabText = cmbGPS.Text Then
                    gps = dock.Controls(StringTable.Strings2.GetString(8340))
                    tbCOG.Text = gps.Controls(StringTable.Strings2.GetString(8362)).Text
                    _hdgTextBox.Text = tbCOG.Text
                    tbSOG.Text = gps.Controls(StringTable.Strings2.GetString(8382)).Text
                    _degreesBox2.Text = gps.Controls(StringTable.Strings2.GetString(1674)).Text
                    _degreesBox1.Text = gps.Controls(StringTable.Strings2.GetString(1638)).Text
                    linked = True
                    Exit For
                End If
            Next
        End If
        chkLinkGPS.Checked = linked
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function ConvertCoordinates(latitude As Decimal, longitude As Decimal, range As Decimal) As Astronomy.AngleConverter.ConversionResult
        Return Astronomy.AngleConverter.ComputeAngularDifference(latitude, longitude, range)
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetIdentifierSeed() As Date
        Return Now
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function CombineText(value As Object, style As Object) As String
        Return Format(value, DirectCast(style, String))
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub DoEventsSpeedwise()
        Astronomy.AngleConverter.SaveSchema()
    End Sub

End Class
