#Region " Imports "

Imports System.Runtime.CompilerServices

#End Region

Partial Public Class BaseVelocity
    Inherits TD.SandDock.UserTabbedDocument

#Region " Controls of this window "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAvailableHeadingComboBox(o As Object) As Object
        Return DirectCast(o, BaseVelocity).cmbAvailableHeading
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChecksumCheckBox(o As Object) As Object
        Return DirectCast(o, BaseVelocity).chkChecksum
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDescTextBox(o As Object) As Object
        Return DirectCast(o, BaseVelocity).tbDesc
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDynamicCheckBox(o As Object) As Object
        Return DirectCast(o, BaseVelocity).chkDynamic
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGroundSpeedLongUpDown(o As Object) As Object
        Return DirectCast(o, BaseVelocity).udGroundSpeedLong
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGroundSpeedTransUpDown(o As Object) As Object
        Return DirectCast(o, BaseVelocity).udGroundSpeedTrans
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGroundSpeedValidComboBox(o As Object) As Object
        Return DirectCast(o, BaseVelocity).cmbGroundSpeedValid
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOffsetUpDown(o As Object) As Object
        Return DirectCast(o, BaseVelocity).udOffset
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptIIControl(o As Object) As Object
        Return DirectCast(o, BaseVelocity).optII
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptNativeControl(o As Object) As Object
        Return DirectCast(o, BaseVelocity).optNative
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptPControl(o As Object) As Object
        Return DirectCast(o, BaseVelocity).optP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSelectedPortComboBox(o As Object) As Object
        Return DirectCast(o, BaseVelocity).cmbSelectedPort
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSternSpeedGroundUpDown(o As Object) As Object
        Return DirectCast(o, BaseVelocity).udSternSpeedGround
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSternSpeedGroundValidComboBox(o As Object) As Object
        Return DirectCast(o, BaseVelocity).cmbSternSpeedGroundValid
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSternSpeedWaterUpDown(o As Object) As Object
        Return DirectCast(o, BaseVelocity).udSternSpeedWater
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSternSpeedWaterValidComboBox(o As Object) As Object
        Return DirectCast(o, BaseVelocity).cmbSternSpeedWaterValid
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetStrPControl(o As Object) As Object
        Return DirectCast(o, BaseVelocity).strP
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbInterval(o As Object) As Object
        Return DirectCast(o, BaseVelocity).tbInterval
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTotalUpDown(o As Object) As Object
        Return DirectCast(o, BaseVelocity).udTotal
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTripUpDown(o As Object) As Object
        Return DirectCast(o, BaseVelocity).udTrip
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetVBWCheckBox(o As Object) As Object
        Return DirectCast(o, BaseVelocity).chkVBW
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetVHWCheckBox(o As Object) As Object
        Return DirectCast(o, BaseVelocity).chkVHW
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetVLWCheckBox(o As Object) As Object
        Return DirectCast(o, BaseVelocity).chkVLW
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetWaterSpeedLongUpDown(o As Object) As Object
        Return DirectCast(o, BaseVelocity).udWaterSpeedLong
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetWaterSpeedTransUpDown(o As Object) As Object
        Return DirectCast(o, BaseVelocity).udWaterSpeedTrans
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetWaterSpeedValidComboBox(o As Object) As Object
        Return DirectCast(o, BaseVelocity).cmbWaterspeedValid
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCurrentTabKey(o As Object) As Object
        Return DirectCast(o, BaseVelocity).timerVelocity
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AssignCmbSelectedPort(o As Object, value As Object)
        DirectCast(o, BaseVelocity).cmbSelectedPort = DirectCast(value, ComboBox)
    End Sub

#End Region

#Region " Main window and settings "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSharedInstance() As Object
        Return My.Forms
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMainForm(o As Object) As Object
        Return DirectCast(o, My.MyProject.MyForms).MainForm
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMainFormInfo(o As Object) As Object
        Return DirectCast(o, frmMain).SandDockManager1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDockControlList(o As Object) As Object
        Return DirectCast(o, TD.SandDock.SandDockManager).GetDockControls()
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCourseControl(o As Object) As Object
        Return DirectCast(o, frmMain).nudCourse
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInstrumentsTree(o As Object) As Object
        Return DirectCast(o, frmMain).tvInstruments
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMagneticVariation(o As Object) As Object
        Return DirectCast(o, dsSettings.dtGeneralSettingsRow).MagVar
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMagneticVariationEast(o As Object) As Object
        Return DirectCast(o, dsSettings.dtGeneralSettingsRow).MagVarEast
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNauticalMiles(o As Object) As Object
        Return DirectCast(o, dsSettings.dtGeneralSettingsRow).NauticalMiles
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetVersion230(o As Object) As Object
        Return DirectCast(o, dsSettings.dtGeneralSettingsRow).Version230
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSaveAlwaysSetting(o As Object) As Object
        Return DirectCast(o, dsSettings.dtGeneralSettingsRow).SaveAlways
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSaveAskSetting(o As Object) As Object
        Return DirectCast(o, dsSettings.dtGeneralSettingsRow).SaveAsk
    End Function

    Private ReadOnly Property _settings As dsSettings.dtGeneralSettingsRow
        Get
            Return _generalSettings
        End Get
    End Property

#End Region

#Region " Send path "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub InvokeDynamicAction(owner As Object, description As Object, portIndex As Object, sentence As Object, checksum As Object)
        Astronomy.AngleConverter.ApplyPortSettings(DirectCast(owner, String), DirectCast(description, String), DirectCast(portIndex, Integer), DirectCast(sentence, String), DirectCast(checksum, Boolean))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ApplyIndexedValue(portIndex As Object, owner As Object)
        Astronomy.AngleConverter.ExportRecord(DirectCast(portIndex, Integer), owner)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ResetSharedConnection()
        Astronomy.AngleConverter.SaveSchema()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDatabaseRecord(o As Object) As Object
        Return Astronomy.AngleConverter.ConvertValue(o)
    End Function

#End Region

#Region " Velocity rows "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetVelocityRowId(row As Object) As Object
        Return DirectCast(row, dsInstruments.dtVelocityRow).ID
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetVelocityRowId(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).ID = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetVelocityRowTag(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).tbTag = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetVelocityOffset(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).udOffset = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetGroundSpeedLong(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).udGroundSpeedLong = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetGroundSpeedTrans(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).udGroundSpeedTrans = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetWaterSpeedLong(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).udWaterSpeedLong = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetWaterSpeedTrans(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).udWaterSpeedTrans = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSternSpeedGround(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).udSternSpeedGround = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSternSpeedWater(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).udSternSpeedWater = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTrip(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).udTrip = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTotal(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).udTotal = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetOptionII(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).optII = DirectCast(value, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetOptionNative(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).optNative = DirectCast(value, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetOptionP(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).optP = DirectCast(value, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetStrP(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).strP = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckVHW(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).chkVHW = DirectCast(value, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckVLW(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).chkVLW = DirectCast(value, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckVBW(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).chkVBW = DirectCast(value, Boolean)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetGroundSpeedValid(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).cmbGroundSpeedValid = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetWaterspeedValid(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).cmbWaterspeedValid = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSternGroundValid(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).cmbSternSpeedGroundValid = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSternWaterValid(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).cmbSternSpeedWaterValid = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSelectedPort(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).cmbSelectedPort = DirectCast(value, Integer)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetIntervalText(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).tbInterval = DirectCast(value, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckSum(row As Object, value As Object)
        DirectCast(row, dsInstruments.dtVelocityRow).chkCheckSum = DirectCast(value, Boolean)
    End Sub

#End Region

End Class
