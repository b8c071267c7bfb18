Imports System.Runtime.CompilerServices

Partial Public Class BaseRadar
    Inherits TD.SandDock.UserTabbedDocument

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDockTabText(e As Object) As Object
        Return DirectCast(e, TD.SandDock.DockControl).TabText
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ReadRadarState(e As Object) As Object
        Return DirectCast(e, BaseRadar).PositionUpdateTimer
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabelTextBox(e As Object) As Object
        Return DirectCast(e, BaseRadar).tbLabel
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSyncRadioButton(e As Object) As Object
        Return DirectCast(e, BaseRadar).optP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSyncTarget(e As Object) As Object
        Return DirectCast(e, BaseRadar).tbStrP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSourceCheckBox(e As Object) As Object
        Return DirectCast(e, BaseRadar).chkLinkGps
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSourceCombo(e As Object) As Object
        Return DirectCast(e, BaseRadar).cmbGps
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSecondaryCheckBox(e As Object) As Object
        Return DirectCast(e, BaseRadar).chkOwnVesselLinkGps
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSecondaryCombo(e As Object) As Object
        Return DirectCast(e, BaseRadar).cmbOwnVesselGps
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetModeCombo(e As Object) As Object
        Return DirectCast(e, BaseRadar).cmbType
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetToolTip(e As Object) As Object
        Return DirectCast(e, BaseRadar).ToolTip1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboItems(e As Object) As Object
        Return DirectCast(e, ComboBox).Items
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSaveAlwaysSetting(e As Object) As Object
        Return DirectCast(e, dsSettings.dtGeneralSettingsRow).SaveAlways
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSaveAskSetting(e As Object) As Object
        Return DirectCast(e, dsSettings.dtGeneralSettingsRow).SaveAsk
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetFlagSetting(e As Object) As Object
        Return DirectCast(e, dsSettings.dtGeneralSettingsRow).Kilometers
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTableRows(e As Object) As Object
        Return DirectCast(e, DataTable).Rows
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRadarId(e As Object) As Object
        Return DirectCast(e, dsInstruments.dtRadarRow).RadarId
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMainForm(e As Object) As Object
        Return DirectCast(e, My.MyProject.MyForms).MainForm
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInstrumentsTree(e As Object) As Object
        Return DirectCast(e, frmMain).tvInstruments
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ResolveHelperValue(e As Object) As Object
        Return Astronomy.AngleConverter.ConvertValue(e)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSharedProvider() As Object
        Return My.Forms
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub StopTimer(e As Object)
        DirectCast(e, Timer).Stop()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ForwardIntegerMessage(e As Integer, o As Object)
        Astronomy.AngleConverter.ExportRecord(e, o)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub UpdateSentence(e As Object, o As Object, s As Integer, ae As Object, af As Boolean)
        Astronomy.AngleConverter.ApplyPortSettings(DirectCast(e, String), DirectCast(o, String), s, DirectCast(ae, String), af)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ToDecimalLatitude(e As Object) As Decimal
        Return Astronomy.AngleConverter.ParseLatitude(DirectCast(e, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ToDecimalLongitude(e As Object) As Decimal
        Return Astronomy.AngleConverter.ParseLongitude(DirectCast(e, String))
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ConvertDecimalToObject(e As Decimal) As Object
        Return Astronomy.AngleConverter.FormatLatitude(e)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ConvertDecimalToBoxed(e As Decimal) As Object
        Return Astronomy.AngleConverter.FormatLongitude(e)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function BuildCoordinateResult(e As Decimal, o As Decimal, s As Decimal) As Astronomy.AngleConverter.ConversionResult
        Return Astronomy.AngleConverter.ComputeAngularDifference(e, o, s)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNumericUpDownValue(e As Object) As Decimal
        Return DirectCast(e, NumericUpDown).Value
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function CompareDecimals(e As Decimal, o As Decimal) As Integer
        Return Decimal.Compare(e, o)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function CompareStringValues(e As Object, o As Object, s As Boolean) As Integer
        Return Microsoft.VisualBasic.CompilerServices.Operators.CompareString(DirectCast(e, String), DirectCast(o, String), s)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsRadioButtonChecked(e As Object) As Boolean
        Return DirectCast(e, RadioButton).Checked
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function IsCheckBoxChecked(e As Object) As Boolean
        Return DirectCast(e, CheckBox).Checked
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckBoxChecked(e As Object, o As Boolean)
        DirectCast(e, CheckBox).Checked = o
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetControlEnabled(e As Object, o As Boolean)
        DirectCast(e, Control).Enabled = o
    End Sub

    ''' <summary>The layout hides each source list until its link box is ticked, so the list is shown as well as enabled.</summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetComboEnabled(e As Object, o As Boolean)
        DirectCast(e, ComboBox).Enabled = o
        DirectCast(e, ComboBox).Visible = o
    End Sub


    Private ReadOnly Property _settings As dsSettings.dtGeneralSettingsRow
        Get
            Return generalSettings
        End Get
    End Property

    Private ReadOnly Property _appSettings As dsSettings.dtGeneralSettingsRow
        Get
            Return generalSettings
        End Get
    End Property

    Private ReadOnly Property cmbPort As ComboBox
        Get
            Return cmbSelectedPort
        End Get
    End Property

    Private ReadOnly Property txtName As TextBox
        Get
            Return tbName
        End Get
    End Property

    Private ReadOnly Property txtTargetName As TextBox
        Get
            Return tbName
        End Get
    End Property

    Private ReadOnly Property txtLabel As TextBox
        Get
            Return tbLabel
        End Get
    End Property

    Private ReadOnly Property txtTargetLabel As TextBox
        Get
            Return tbLabel
        End Get
    End Property

    Private ReadOnly Property grpTLB As TextBox
        Get
            Return tbLabel
        End Get
    End Property

    Private ReadOnly Property txtStrP As TextBox
        Get
            Return tbStrP
        End Get
    End Property

    Private ReadOnly Property txtCustomTalker As TextBox
        Get
            Return tbStrP
        End Get
    End Property

    Private ReadOnly Property rbCustomTalker As RadioButton
        Get
            Return optP
        End Get
    End Property

    Private ReadOnly Property rbStandardTalker As RadioButton
        Get
            Return optNative
        End Get
    End Property

    Private ReadOnly Property optRA As RadioButton
        Get
            Return optNative
        End Get
    End Property

    Private ReadOnly Property dtpTime As DateTimePicker
        Get
            Return dtpUtc
        End Get
    End Property

    Private ReadOnly Property cmbTargetStatus As ComboBox
        Get
            Return cmbStatus
        End Get
    End Property

    Private ReadOnly Property cmbAcquisition As ComboBox
        Get
            Return cmbType
        End Get
    End Property

    Private ReadOnly Property cmbOwnVesselSource As ComboBox
        Get
            Return cmbType
        End Get
    End Property

    Private ReadOnly Property cmbBearingUnit As ComboBox
        Get
            Return cmbBearing
        End Get
    End Property

    Private ReadOnly Property udBearingOffset As ComboBox
        Get
            Return cmbBearing
        End Get
    End Property

    Private ReadOnly Property cmbCourseUnit As ComboBox
        Get
            Return cmbCourse
        End Get
    End Property

    Private ReadOnly Property cmbCourseReference As ComboBox
        Get
            Return cmbOwnVesselCourseRef
        End Get
    End Property

    Private ReadOnly Property cmbSpeedReference As ComboBox
        Get
            Return cmbOwnVesselSpeedRef
        End Get
    End Property

    Private ReadOnly Property udRateOfTurn As NumericUpDown
        Get
            Return udOwnHeading
        End Get
    End Property

    Private ReadOnly Property chkManualTarget As CheckBox
        Get
            Return chkLinkGps
        End Get
    End Property

    Private ReadOnly Property chkLinked As CheckBox
        Get
            Return chkLinkGps
        End Get
    End Property

    Private ReadOnly Property cmbSource As ComboBox
        Get
            Return cmbGps
        End Get
    End Property

    Private ReadOnly Property cmbSecondary As ComboBox
        Get
            Return cmbGps
        End Get
    End Property

    Private ReadOnly Property chkOwnManual As CheckBox
        Get
            Return chkOwnVesselLinkGps
        End Get
    End Property

    Private ReadOnly Property chkLinkOwnVessel As CheckBox
        Get
            Return chkOwnVesselLinkGps
        End Get
    End Property

    Private ReadOnly Property cmbDocument As ComboBox
        Get
            Return cmbOwnVesselGps
        End Get
    End Property

    Private ReadOnly Property cmbPrimary As ComboBox
        Get
            Return cmbOwnVesselGps
        End Get
    End Property

    Private ReadOnly Property mtbTargetLatitude As DegreesInputBox
        Get
            Return DegreesInputBox1
        End Get
    End Property

    Private ReadOnly Property mtbLatitude As DegreesInputBox
        Get
            Return DegreesInputBox1
        End Get
    End Property

    Private ReadOnly Property txtHemisphere As DegreesInputBox
        Get
            Return DegreesInputBox1
        End Get
    End Property

    Private ReadOnly Property mtbTargetLongitude As DegreesInputBox
        Get
            Return DegreesInputBox2
        End Get
    End Property

    Private ReadOnly Property mtbLongitude As DegreesInputBox
        Get
            Return DegreesInputBox2
        End Get
    End Property

    Private ReadOnly Property mtbOwnLatitude As DegreesInputBox
        Get
            Return OwnVesselDegreesInputBox1
        End Get
    End Property

    Private ReadOnly Property mtxOwnLatitude As DegreesInputBox
        Get
            Return OwnVesselDegreesInputBox1
        End Get
    End Property

    Private ReadOnly Property txtOwnHemisphere As DegreesInputBox
        Get
            Return OwnVesselDegreesInputBox1
        End Get
    End Property

    Private ReadOnly Property mtbOwnLongitude As DegreesInputBox
        Get
            Return OwnVesselDegreesInputBox2
        End Get
    End Property

    Private ReadOnly Property mtxOwnLongitude As DegreesInputBox
        Get
            Return OwnVesselDegreesInputBox2
        End Get
    End Property

End Class
