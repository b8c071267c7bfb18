Imports System.Runtime.CompilerServices

Partial Public Class AIS_SAR_Aircraft
    Inherits TD.SandDock.UserTabbedDocument

#Region " Controls and rows "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAircraftSnapshot(aircraft As Object) As Object
        Return DirectCast(aircraft, AIS_SAR_Aircraft).PositionUpdateTimer
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNameTextBox(aircraft As Object) As Object
        Return DirectCast(aircraft, AIS_SAR_Aircraft).NameTextBox
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDockTabText(dock As Object) As Object
        Return DirectCast(dock, TD.SandDock.DockControl).TabText
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub StopTimer(timer As Object)
        DirectCast(timer, System.Windows.Forms.Timer).Stop()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSaveAlwaysValue(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).SaveAlways
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSaveAskValue(settingsRow As Object) As Object
        Return DirectCast(settingsRow, dsSettings.dtGeneralSettingsRow).SaveAsk
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTargetId(targetRow As Object) As Object
        Return DirectCast(targetRow, dsInstruments.dtTargetRow).ID
    End Function

    ''' <summary>Puts the port list (after ConvertFromHelper added the UDP entries) back in place.</summary>
    Private Sub ApplySelectedPort(ByVal combo As Object)
        SelectedPortComboBox = DirectCast(combo, System.Windows.Forms.ComboBox)
    End Sub

#End Region

#Region " Main window "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAppContext() As Object
        Return My.Forms
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetMainForm(forms As Object) As Object
        Return DirectCast(forms, My.MyProject.MyForms).frmMain
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetInstrumentsTree(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).tvInstruments
    End Function

#End Region

#Region " AngleConverter "

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ConvertFromHelper(combo As Object) As Object
        Return Astronomy.AngleConverter.ConvertValue(combo)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function ComputeFromThreeValues(latitude As Decimal, longitude As Decimal, range As Decimal) As Astronomy.AngleConverter.ConversionResult
        Return Astronomy.AngleConverter.ComputeAngularDifference(latitude, longitude, range)
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SendSentence(owner As String, description As String, portIndex As Integer, sentence As String, checksum As Boolean)
        Astronomy.AngleConverter.ApplyPortSettings(owner, description, portIndex, sentence, checksum)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub WriteLogEntry(portIndex As Object, owner As Object)
        Astronomy.AngleConverter.ExportRecord(DirectCast(portIndex, Integer), owner)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub ResetHelperState()
        Astronomy.AngleConverter.SaveSchema()
    End Sub

#End Region

End Class
