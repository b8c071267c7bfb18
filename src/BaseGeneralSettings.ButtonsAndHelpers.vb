Partial Public Class BaseGeneralSettings
    Inherits TD.SandDock.UserTabbedDocument

    Private components As System.ComponentModel.IContainer
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkC As System.Windows.Forms.CheckBox
    Friend WithEvents chkN As System.Windows.Forms.CheckBox
    Friend WithEvents chkS As System.Windows.Forms.CheckBox
    Friend WithEvents chkG As System.Windows.Forms.CheckBox

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>Save: the page's choices go into the general settings row, settings.xml is written and the page closes.</summary>
    Private Sub HandleSaveClick(sender As Object, e As EventArgs) Handles Button1.Click
        SaveFields()
        Astronomy.AngleConverter.RebuildSchema()
        Me.Close()
    End Sub

    ''' <summary>Cancel: the page closes and the row keeps its values.</summary>
    Private Sub HandleCancelClick(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>The tag block options can be ticked only while tag blocks are sent.</summary>
    Private Sub HandleSendTagBlockChanged(sender As Object, e As EventArgs) Handles chkSendTagBlock.CheckedChanged
        Me.gbTagBlockOptions.Enabled = Me.chkSendTagBlock.Checked
    End Sub

    ''' <summary>
    ''' Writes the choices the load reads and SaveFields does not: units, variation, UTC offset,
    ''' differential, datum, save policy, log file, maxima and start range.
    ''' </summary>
    Private Sub PrepareFields()
        For Each oRow As dsSettings.dtGeneralSettingsRow In GetGeneralSettingsTable(Astronomy.AngleConverter.GeneralSettingsTable)
            oRow.Kilometers = CStr(Me.rbKilometers.Checked)
            oRow.NauticalMiles = CStr(Me.rbNauticalMiles.Checked)
            oRow.MagVarEast = CStr(Me.rbMagVarEast.Checked)
            oRow.MagVarWest = CStr(Me.rbMagVarWest.Checked)
            oRow.Version220 = CStr(Me.rbVersion220.Checked)
            oRow.Version230 = CStr(Me.rbVersion230.Checked)
            oRow.DiffAge = CStr(Me.nbDiffAge.Value)
            oRow.DiffStation = CStr(Me.nbDiffStation.Value)
            oRow.MagVar = CStr(Me.nbMagVar.Value)
            oRow.UtcOffset = CStr(Me.nbUtcOffset.Value)
            oRow.LocalDatumCode = Me.cbLocalDatum.Text
            oRow.Subdivision = Me.tbSubdivision.Text
            oRow.RefDatumCode = Me.cbRefDatum.Text
            oRow.LatOffset = CStr(Me.nbLatOffset.Value)
            oRow.NorthSouth = Me.cbNorthSouth.Text
            oRow.LonOffset = CStr(Me.nbLonOffset.Value)
            oRow.EastWest = Me.cbEastWest.Text
            oRow.AltOffset = CStr(Me.nbAltOffset.Value)
            oRow.SaveAlways = CStr(Me.rbSaveAlways.Checked)
            oRow.SaveNever = CStr(Me.rbSaveNever.Checked)
            oRow.SaveAsk = CStr(Me.rbSaveAsk.Checked)
            oRow.LogFilePath = Me.tbLogFilePath.Text
            oRow.LogDateTime = CStr(Me.chkLogDateTime.Checked)
            oRow.LogObjectId = CStr(Me.chkLogObjectId.Checked)
            oRow.LogPort = CStr(Me.chkLogPort.Checked)
            oRow.MaxAltitude = CStr(Me.udMaxAltitude.Value)
            oRow.MaxVelocity = CStr(Me.udMaxVelocity.Value)
            oRow.MaxRudder = CStr(Me.udMaxRudder.Value)
            oRow.InitRange = CStr(Me.udInitRange.Value)
        Next
    End Sub

#Region "Other names of the layout's controls"

    Friend ReadOnly Property OpenLogFileDialog As System.Windows.Forms.OpenFileDialog
        Get
            Return OpenFileDialog2
        End Get
    End Property

    Friend ReadOnly Property sfdLogFile As System.Windows.Forms.OpenFileDialog
        Get
            Return OpenFileDialog2
        End Get
    End Property

    Friend ReadOnly Property btnSaveSettings As System.Windows.Forms.Button
        Get
            Return Button1
        End Get
    End Property

    Friend ReadOnly Property btnCancel As System.Windows.Forms.Button
        Get
            Return Button2
        End Get
    End Property

    Friend ReadOnly Property rbUTCReal As System.Windows.Forms.RadioButton
        Get
            Return RadioButton2
        End Get
    End Property

    Friend ReadOnly Property rbRealUtc As System.Windows.Forms.RadioButton
        Get
            Return RadioButton2
        End Get
    End Property

    Friend ReadOnly Property rbUTCTweaked As System.Windows.Forms.RadioButton
        Get
            Return RadioButton1
        End Get
    End Property

    Friend ReadOnly Property rbTweakedUtc As System.Windows.Forms.RadioButton
        Get
            Return RadioButton1
        End Get
    End Property

    Friend ReadOnly Property chkApplyROTtoVDO As System.Windows.Forms.CheckBox
        Get
            Return CheckBox1
        End Get
    End Property

    Friend ReadOnly Property chkInclude24B As System.Windows.Forms.CheckBox
        Get
            Return CheckBox2
        End Get
    End Property

    Friend ReadOnly Property chkMulticastPrefix As System.Windows.Forms.CheckBox
        Get
            Return CheckBox3
        End Get
    End Property

    Friend ReadOnly Property chk_c As System.Windows.Forms.CheckBox
        Get
            Return chkC
        End Get
    End Property

    Friend ReadOnly Property chkCheckC As System.Windows.Forms.CheckBox
        Get
            Return chkC
        End Get
    End Property

    Friend ReadOnly Property chk_n As System.Windows.Forms.CheckBox
        Get
            Return chkN
        End Get
    End Property

    Friend ReadOnly Property chkCheckN As System.Windows.Forms.CheckBox
        Get
            Return chkN
        End Get
    End Property

    Friend ReadOnly Property chk_s As System.Windows.Forms.CheckBox
        Get
            Return chkS
        End Get
    End Property

    Friend ReadOnly Property chkCheckS As System.Windows.Forms.CheckBox
        Get
            Return chkS
        End Get
    End Property

    Friend ReadOnly Property chk_g As System.Windows.Forms.CheckBox
        Get
            Return chkG
        End Get
    End Property

    Friend ReadOnly Property chkCheckG As System.Windows.Forms.CheckBox
        Get
            Return chkG
        End Get
    End Property

    Friend ReadOnly Property mtbInitLatPos As System.Windows.Forms.MaskedTextBox
        Get
            Return tbInitLatPos
        End Get
    End Property

    Friend ReadOnly Property mtbInitLonPos As System.Windows.Forms.MaskedTextBox
        Get
            Return tbInitLonPos
        End Get
    End Property

    Friend ReadOnly Property nbDiffAge As System.Windows.Forms.NumericUpDown
        Get
            Return tbDiffAge
        End Get
    End Property

    Friend ReadOnly Property nbDiffStation As System.Windows.Forms.NumericUpDown
        Get
            Return tbDiffStation
        End Get
    End Property

    Friend ReadOnly Property nbMagVar As System.Windows.Forms.NumericUpDown
        Get
            Return tbMagVar
        End Get
    End Property

    Friend ReadOnly Property nbUtcOffset As System.Windows.Forms.NumericUpDown
        Get
            Return tbUtcOffset
        End Get
    End Property

    Friend ReadOnly Property cbLocalDatum As System.Windows.Forms.ComboBox
        Get
            Return cmbLocalDatumCode
        End Get
    End Property

    Friend ReadOnly Property cbRefDatum As System.Windows.Forms.ComboBox
        Get
            Return cmbRefDatumCode
        End Get
    End Property

    Friend ReadOnly Property nbLatOffset As System.Windows.Forms.NumericUpDown
        Get
            Return tbLatOffset
        End Get
    End Property

    Friend ReadOnly Property cbNorthSouth As System.Windows.Forms.ComboBox
        Get
            Return cmbNS
        End Get
    End Property

    Friend ReadOnly Property nbLonOffset As System.Windows.Forms.NumericUpDown
        Get
            Return tblonOffset
        End Get
    End Property

    Friend ReadOnly Property cbEastWest As System.Windows.Forms.ComboBox
        Get
            Return cmbEW
        End Get
    End Property

    Friend ReadOnly Property nbAltOffset As System.Windows.Forms.NumericUpDown
        Get
            Return tbAltOffset
        End Get
    End Property

    Friend ReadOnly Property udMaxAltitude As System.Windows.Forms.NumericUpDown
        Get
            Return udCCMaxAltitude
        End Get
    End Property

    Friend ReadOnly Property udMaxVelocity As System.Windows.Forms.NumericUpDown
        Get
            Return udCCMaxVelocity
        End Get
    End Property

    Friend ReadOnly Property udMaxRudder As System.Windows.Forms.NumericUpDown
        Get
            Return udCCMaxRudder
        End Get
    End Property

    Friend ReadOnly Property chkNewVersionCheck As System.Windows.Forms.CheckBox
        Get
            Return chkNewVersion
        End Get
    End Property

    Friend ReadOnly Property gbTagBlockOptions As System.Windows.Forms.GroupBox
        Get
            Return grpTagBlockParameters
        End Get
    End Property
#End Region

#Region "Helpers"

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetForms() As Object
        Return My.Forms
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetMainForm(forms As Object) As Object
        Return DirectCast(forms, My.MyProject.MyForms).frmMain
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetSettingsButton(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).GeneralSettingsToolstripButton
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetSettingsMenuItem(mainForm As Object) As Object
        Return DirectCast(mainForm, frmMain).tsiGeneralSettings
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButtonPushed(button As Object, value As Object)
        DirectCast(button, ToolStripButton).Enabled = DirectCast(value, Boolean)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMenuChecked(menuItem As Object, value As Object)
        DirectCast(menuItem, ToolStripMenuItem).Enabled = DirectCast(value, Boolean)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetGeneralSettingsTable(table As Object) As Object
        Return DirectCast(table, dsSettings.dtGeneralSettingsDataTable)
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetOptionChecked(control As Object) As Object
        Return DirectCast(control, RadioButton).Checked
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetBoxChecked(control As Object) As Object
        Return DirectCast(control, CheckBox).Checked
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetNumberValue(control As Object) As Object
        Return DirectCast(control, NumericUpDown).Value
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetPositionText(control As Object) As Object
        Return DirectCast(control, MaskedTextBox).Text
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function ToFieldValue(value As Object) As Object
        Return CStr(DirectCast(value, Boolean))
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function ToWholeNumber(value As Object) As Object
        Return CStr(CInt(DirectCast(value, Decimal)))
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetInitLatPosControl(page As Object) As Object
        Return DirectCast(page, BaseGeneralSettings).tbInitLatPos
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetInitLonPosControl(page As Object) As Object
        Return DirectCast(page, BaseGeneralSettings).tbInitLonPos
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdNoOfDecimals(page As Object) As Object
        Return DirectCast(page, BaseGeneralSettings).udNoOfDecimals
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetNewVersionCheckControl(page As Object) As Object
        Return DirectCast(page, BaseGeneralSettings).chkNewVersion
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetRealUtcControl(page As Object) As Object
        Return DirectCast(page, BaseGeneralSettings).RadioButton2
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetTweakedUtcControl(page As Object) As Object
        Return DirectCast(page, BaseGeneralSettings).RadioButton1
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetAltitudeSimControl(page As Object) As Object
        Return DirectCast(page, BaseGeneralSettings).chkAltitudeSim
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetAutoStartControl(page As Object) As Object
        Return DirectCast(page, BaseGeneralSettings).chkAutoStart
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetApplyRotToVdoControl(page As Object) As Object
        Return DirectCast(page, BaseGeneralSettings).CheckBox1
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetChannelAControl(page As Object) As Object
        Return DirectCast(page, BaseGeneralSettings).rbChannelA
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetChannelBControl(page As Object) As Object
        Return DirectCast(page, BaseGeneralSettings).rbChannelB
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetChannelAlternateControl(page As Object) As Object
        Return DirectCast(page, BaseGeneralSettings).rbChannelAlternate
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetInclude24BControl(page As Object) As Object
        Return DirectCast(page, BaseGeneralSettings).CheckBox2
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckSentenceLengthControl(page As Object) As Object
        Return DirectCast(page, BaseGeneralSettings).chkCheckSentenceLength
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetMulticastPrefixControl(page As Object) As Object
        Return DirectCast(page, BaseGeneralSettings).CheckBox3
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetSendTagBlockControl(page As Object) As Object
        Return DirectCast(page, BaseGeneralSettings).chkSendTagBlock
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckCControl(page As Object) As Object
        Return DirectCast(page, BaseGeneralSettings).chkC
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckNControl(page As Object) As Object
        Return DirectCast(page, BaseGeneralSettings).chkN
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckSControl(page As Object) As Object
        Return DirectCast(page, BaseGeneralSettings).chkS
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetCheckGControl(page As Object) As Object
        Return DirectCast(page, BaseGeneralSettings).chkG
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Function GetIncludeBamControl(page As Object) As Object
        Return DirectCast(page, BaseGeneralSettings).chkIncludeBam
    End Function

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetInitLatPos(row As Object, value As Object)
        DirectCast(row, dsSettings.dtGeneralSettingsRow).InitLatPos = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetInitLonPos(row As Object, value As Object)
        DirectCast(row, dsSettings.dtGeneralSettingsRow).InitLonPos = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDecimalsLatLon(row As Object, value As Object)
        DirectCast(row, dsSettings.dtGeneralSettingsRow).DecimalsLatLon = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetNewVersionCheck(row As Object, value As Object)
        DirectCast(row, dsSettings.dtGeneralSettingsRow).NewVersionCheck = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetRealUtc(row As Object, value As Object)
        DirectCast(row, dsSettings.dtGeneralSettingsRow).RealUtc = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTweakedUtc(row As Object, value As Object)
        DirectCast(row, dsSettings.dtGeneralSettingsRow).TweakedUtc = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetAltitudeSim(row As Object, value As Object)
        DirectCast(row, dsSettings.dtGeneralSettingsRow).AltitudeSim = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetAutoStart(row As Object, value As Object)
        DirectCast(row, dsSettings.dtGeneralSettingsRow).AutoStart = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetApplyRotToVdo(row As Object, value As Object)
        DirectCast(row, dsSettings.dtGeneralSettingsRow).ApplyRotToVdo = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetChannelA(row As Object, value As Object)
        DirectCast(row, dsSettings.dtGeneralSettingsRow).ChannelA = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetChannelB(row As Object, value As Object)
        DirectCast(row, dsSettings.dtGeneralSettingsRow).ChannelB = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetChannelAlternate(row As Object, value As Object)
        DirectCast(row, dsSettings.dtGeneralSettingsRow).ChannelAlternate = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetInclude24B(row As Object, value As Object)
        DirectCast(row, dsSettings.dtGeneralSettingsRow).Include24B = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckSentenceLength(row As Object, value As Object)
        DirectCast(row, dsSettings.dtGeneralSettingsRow).CheckSentenceLength = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMulticastPrefix(row As Object, value As Object)
        DirectCast(row, dsSettings.dtGeneralSettingsRow).MulticastPrefix = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSendTagBlock(row As Object, value As Object)
        DirectCast(row, dsSettings.dtGeneralSettingsRow).SendTagBlock = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckC(row As Object, value As Object)
        DirectCast(row, dsSettings.dtGeneralSettingsRow).CheckC = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckN(row As Object, value As Object)
        DirectCast(row, dsSettings.dtGeneralSettingsRow).CheckN = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckS(row As Object, value As Object)
        DirectCast(row, dsSettings.dtGeneralSettingsRow).CheckS = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckG(row As Object, value As Object)
        DirectCast(row, dsSettings.dtGeneralSettingsRow).CheckG = DirectCast(value, String)
    End Sub

    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub SetIncludeBam(row As Object, value As Object)
        DirectCast(row, dsSettings.dtGeneralSettingsRow).IncludeBam = DirectCast(value, String)
    End Sub

#End Region

End Class
