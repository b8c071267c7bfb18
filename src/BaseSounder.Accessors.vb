Imports System.Text

Partial Class BaseSounder
    Inherits TD.SandDock.UserTabbedDocument

    Friend Shared Function GetDbtCheckBox(target As Object) As Object
        Return DirectCast(target, BaseSounder).chkDBT
    End Function

    Friend Shared Function GetDptCheckBox(target As Object) As Object
        Return DirectCast(target, BaseSounder).chkDPT
    End Function

    Friend Shared Function GetDbkCheckBox(target As Object) As Object
        Return DirectCast(target, BaseSounder).chkDBK
    End Function

    Friend Shared Function GetDbsCheckBox(target As Object) As Object
        Return DirectCast(target, BaseSounder).chkDBS
    End Function

    Friend Shared Function GetChecksumCheckBox(target As Object) As Object
        Return DirectCast(target, BaseSounder).chkChecksum
    End Function

    Friend Shared Function GetDescriptionTextBox(target As Object) As Object
        Return DirectCast(target, BaseSounder).tbDesc
    End Function

    Friend Shared Function GetPortTextBox(target As Object) As Object
        Return DirectCast(target, BaseSounder).strP
    End Function

    Friend Shared Function GetPortRadioButton(target As Object) As Object
        Return DirectCast(target, BaseSounder).optP
    End Function

    Friend Shared Function GetIIRadioButton(target As Object) As Object
        Return DirectCast(target, BaseSounder).optII
    End Function

    Friend Shared Function GetNativeRadioButton(target As Object) As Object
        Return DirectCast(target, BaseSounder).optNative
    End Function

    Friend Shared Function GetDepthUpDown(target As Object) As Object
        Return DirectCast(target, BaseSounder).udDepth
    End Function

    Friend Shared Function GetRandomVarUpDown(target As Object) As Object
        Return DirectCast(target, BaseSounder).udRandomVar
    End Function

    Friend Shared Function GetOffsetUpDown(target As Object) As Object
        Return DirectCast(target, BaseSounder).udOffset
    End Function

    Friend Shared Function GetMaxRangeUpDown(target As Object) As Object
        Return DirectCast(target, BaseSounder).udMaxRange
    End Function

    Friend Shared Function GetIntervalUpDown(target As Object) As Object
        Return DirectCast(target, BaseSounder).tbInterval
    End Function

    Friend Shared Function GetOptFeet(target As Object) As Object
        Return DirectCast(target, BaseSounder).optFeet
    End Function

    Friend Shared Function GetOptMeters(target As Object) As Object
        Return DirectCast(target, BaseSounder).optMeters
    End Function

    Friend Shared Function GetOptFathoms(target As Object) As Object
        Return DirectCast(target, BaseSounder).optFathoms
    End Function

    Friend Shared Function GetToWaterlineRadioButton(target As Object) As Object
        Return DirectCast(target, BaseSounder).optToWaterline
    End Function

    Friend Shared Function GetToKeelRadioButton(target As Object) As Object
        Return DirectCast(target, BaseSounder).optToKeel
    End Function

    Friend Shared Function GetSelectedPortComboBox(target As Object) As Object
        Return DirectCast(target, BaseSounder).cmbSelectedPort
    End Function

    Friend Shared Function GetPortParametersLabel(target As Object) As Object
        Return DirectCast(target, BaseSounder).lblPortParameters
    End Function

    Friend Shared Function GetLabel3(target As Object) As Object
        Return DirectCast(target, BaseSounder).Label3
    End Function

    Friend Shared Function GetTabText(target As Object) As Object
        Return DirectCast(target, TD.SandDock.DockControl).TabText
    End Function

    Friend Shared Function GetTextBoxText(target As Object) As Object
        Return DirectCast(target, TextBox).Text
    End Function

    Friend Shared Sub SetTextBoxText(target As Object, value As Object)
        DirectCast(target, TextBox).Text = DirectCast(value, String)
    End Sub

    Friend Shared Function GetNumericValue(target As Object) As Object
        Return DirectCast(target, NumericUpDown).Value
    End Function

    Friend Shared Sub SetUpDownValue(target As Object, value As Object)
        DirectCast(target, NumericUpDown).Value = DirectCast(value, Decimal)
    End Sub

    Friend Shared Function GetRadioChecked(target As Object) As Boolean
        Return DirectCast(target, RadioButton).Checked
    End Function

    Friend Shared Sub SetRadioButtonChecked(target As Object, value As Object)
        DirectCast(target, RadioButton).Checked = DirectCast(value, Boolean)
    End Sub

    Friend Shared Function GetCheckBoxChecked(target As Object) As Boolean
        Return DirectCast(target, CheckBox).Checked
    End Function

    Friend Shared Sub SetCheckBoxChecked(target As Object, value As Object)
        DirectCast(target, CheckBox).Checked = DirectCast(value, Boolean)
    End Sub

    Friend Shared Function GetComboText(target As Object) As Object
        Return DirectCast(target, ComboBox).Text
    End Function

    Friend Shared Function GetSelectedPortIndex(target As Object) As Integer
        Return DirectCast(target, ComboBox).SelectedIndex
    End Function

    Friend Shared Sub SetComboSelectedIndex(target As Object, value As Object)
        DirectCast(target, ComboBox).SelectedIndex = DirectCast(value, Integer)
    End Sub

    Friend Shared Sub SetLabelText(target As Object, value As Object)
        DirectCast(target, Label).Text = DirectCast(value, String)
    End Sub

    Friend Shared Function GetSettingsInstance() As Object
        Return My.Forms
    End Function

    Friend Shared Function GetMainForm(target As Object) As Object
        Return DirectCast(target, My.MyProject.MyForms).MainForm
    End Function

    Friend Shared Function GetInstrumentsTree(target As Object) As Object
        Return DirectCast(target, frmMain).tvInstruments
    End Function

    Friend Shared Function GetTreeNodes(target As Object) As Object
        Return DirectCast(target, TreeView).Nodes
    End Function

    Friend Shared Function TextStartsWith(target As Object, value As Object) As Boolean
        Return DirectCast(target, String).StartsWith(DirectCast(value, String))
    End Function

    Friend Shared Function GetTextLength(target As Object) As Integer
        Return Len(DirectCast(target, String))
    End Function

    Friend Shared Function SubstringFrom(target As Object, start As Integer) As Object
        Return Mid(DirectCast(target, String), start)
    End Function

    Friend Shared Function ParseDouble(target As Object) As Double
        Return Val(DirectCast(target, String))
    End Function

    Friend Shared Function DecimalToDouble(target As Object) As Double
        Return Convert.ToDouble(DirectCast(target, Decimal))
    End Function

    Friend Shared Function CompareDecimals(target As Object, value As Object) As Integer
        Return Decimal.Compare(DirectCast(target, Decimal), DirectCast(value, Decimal))
    End Function

    Friend Shared Function ToBooleanValue(target As Object) As Boolean
        Return Convert.ToBoolean(target)
    End Function

    Friend Shared Function FormatValue(target As Object, style As Object) As Object
        Return Strings.Format(target, DirectCast(style, String))
    End Function

    Friend Shared Function ReplaceText(target As Object, find As Object, replacement As Object, start As Integer, count As Integer, compare As CompareMethod) As Object
        Return Replace(DirectCast(target, String), DirectCast(find, String), DirectCast(replacement, String), start, count, compare)
    End Function

    Friend Shared Function ConcatStrings(target As Object) As Object
        Return String.Concat(DirectCast(target, String()))
    End Function

    Friend Shared Sub AppendToBuilder(target As Object, value As Object)
        DirectCast(target, StringBuilder).Append(DirectCast(value, String))
    End Sub

    Friend Shared Function BuilderToText(target As Object) As Object
        Return DirectCast(target, StringBuilder).ToString()
    End Function

    Friend Shared Sub SeedRandom()
        Randomize()
    End Sub

    Friend Shared Function NextRandom() As Double
        Return Rnd()
    End Function

    Friend Shared Function GetRows(target As Object) As Object
        Return DirectCast(target, DataTable).Rows
    End Function

    Friend Shared Function NewRow2(target As Object) As Object
        Return DirectCast(target, DataTable).NewRow()
    End Function

    Friend Shared Sub AddRow(target As Object, value As Object)
        DirectCast(target, DataRowCollection).Add(DirectCast(value, DataRow))
    End Sub

    Friend Shared Function GetRowAt(target As Object, index As Integer) As Object
        Return DirectCast(target, DataRowCollection)(index)
    End Function

    Friend Shared Function GetListItem(target As Object, index As Integer) As Object
        Return DirectCast(target, ArrayList)(index)
    End Function

    Friend Shared Function GetUdpIpAddress(target As Object) As Object
        Return DirectCast(target, dsSettings.dtUDPsettingsRow).IP
    End Function

    Friend Shared Function GetUdpLocalPort(target As Object) As Object
        Return DirectCast(target, dsSettings.dtUDPsettingsRow).LocalPort
    End Function

    Friend Shared Function GetUdpRemotePort(target As Object) As Object
        Return DirectCast(target, dsSettings.dtUDPsettingsRow).RemotePort
    End Function

    Friend Shared Function GetGeneralVersion(target As Object) As Object
        Return DirectCast(target, dsSettings.dtGeneralSettingsRow).Version230
    End Function

    Friend Shared Sub RunBridgeOperation(owner As Object, description As Object, portIndex As Integer, sentence As Object, checksum As Boolean)
        Astronomy.AngleConverter.ApplyPortSettings(DirectCast(owner, String), DirectCast(description, String), portIndex, DirectCast(sentence, String), checksum)
    End Sub

    Friend Shared Sub ForwardToHelper(portIndex As Integer, owner As Object)
        Astronomy.AngleConverter.ExportRecord(portIndex, owner)
    End Sub

    Friend Shared Sub InvokeSoundingCore()
        Astronomy.AngleConverter.SaveSchema()
    End Sub

    Friend Shared Function GetSounderId(target As Object) As Object
        Return DirectCast(target, dsInstruments.dtSounderRow).ID
    End Function

    Friend Shared Function GetRowTag(target As Object) As Object
        Return DirectCast(target, dsInstruments.dtSounderRow).tbTag
    End Function

    Friend Shared Function GetRowCheckDbt(target As Object) As Object
        Return DirectCast(target, dsInstruments.dtSounderRow).chkDBT
    End Function

    Friend Shared Function GetRowCheckDpt(target As Object) As Object
        Return DirectCast(target, dsInstruments.dtSounderRow).chkDPT
    End Function

    Friend Shared Function GetRowCheckDbk(target As Object) As Object
        Return DirectCast(target, dsInstruments.dtSounderRow).chkDBK
    End Function

    Friend Shared Function GetRowCheckDbs(target As Object) As Object
        Return DirectCast(target, dsInstruments.dtSounderRow).chkDBS
    End Function

    Friend Shared Function GetRowCheckSum(target As Object) As Object
        Return DirectCast(target, dsInstruments.dtSounderRow).chkCheckSum
    End Function

    Friend Shared Function GetRowDepth(target As Object) As Object
        Return DirectCast(target, dsInstruments.dtSounderRow).udDepth
    End Function

    Friend Shared Function GetRowInterval(target As Object) As Object
        Return DirectCast(target, dsInstruments.dtSounderRow).tbInterval
    End Function

    Friend Shared Function GetRowMaxRange(target As Object) As Object
        Return DirectCast(target, dsInstruments.dtSounderRow).udMaxRange
    End Function

    Friend Shared Function GetRowOffset(target As Object) As Object
        Return DirectCast(target, dsInstruments.dtSounderRow).udOffset
    End Function

    Friend Shared Function GetRowRandomVar(target As Object) As Object
        Return DirectCast(target, dsInstruments.dtSounderRow).udRandomVar
    End Function

    Friend Shared Function GetRowOptionII(target As Object) As Object
        Return DirectCast(target, dsInstruments.dtSounderRow).optII
    End Function

    Friend Shared Function GetRowToKeel(target As Object) As Object
        Return DirectCast(target, dsInstruments.dtSounderRow).optToKeel
    End Function

    Friend Shared Function GetRowToWaterline(target As Object) As Object
        Return DirectCast(target, dsInstruments.dtSounderRow).optToWaterline
    End Function

    Friend Shared Function GetRowUseFathoms(target As Object) As Object
        Return DirectCast(target, dsInstruments.dtSounderRow).optFathoms
    End Function

    Friend Shared Function GetRowUseFeet(target As Object) As Object
        Return DirectCast(target, dsInstruments.dtSounderRow).optFeet
    End Function

    Friend Shared Function GetRowUseMeters(target As Object) As Object
        Return DirectCast(target, dsInstruments.dtSounderRow).optMeters
    End Function

    Friend Shared Function GetRowUseNative(target As Object) As Object
        Return DirectCast(target, dsInstruments.dtSounderRow).optNative
    End Function

    Friend Shared Function GetRowUseP(target As Object) As Object
        Return DirectCast(target, dsInstruments.dtSounderRow).optP
    End Function

    Friend Shared Function GetRowStringP(target As Object) As Object
        Return DirectCast(target, dsInstruments.dtSounderRow).strP
    End Function

    Friend Shared Function GetSelectedPort(target As Object) As Object
        Return DirectCast(target, dsInstruments.dtSounderRow).cmbSelectedPort
    End Function

    Friend Shared Sub SetSounderId(target As Object, value As Object)
        DirectCast(target, dsInstruments.dtSounderRow).ID = DirectCast(value, String)
    End Sub

    Friend Shared Sub SetTbTag(target As Object, value As Object)
        DirectCast(target, dsInstruments.dtSounderRow).tbTag = DirectCast(value, String)
    End Sub

    Friend Shared Sub SetChkDbt(target As Object, value As Object)
        DirectCast(target, dsInstruments.dtSounderRow).chkDBT = DirectCast(value, Boolean)
    End Sub

    Friend Shared Sub SetChkDpt(target As Object, value As Object)
        DirectCast(target, dsInstruments.dtSounderRow).chkDPT = DirectCast(value, Boolean)
    End Sub

    Friend Shared Sub SetChkDbk(target As Object, value As Object)
        DirectCast(target, dsInstruments.dtSounderRow).chkDBK = DirectCast(value, Boolean)
    End Sub

    Friend Shared Sub SetChkDbs(target As Object, value As Object)
        DirectCast(target, dsInstruments.dtSounderRow).chkDBS = DirectCast(value, Boolean)
    End Sub

    Friend Shared Sub SetRowCheckSum(target As Object, value As Object)
        DirectCast(target, dsInstruments.dtSounderRow).chkCheckSum = DirectCast(value, Boolean)
    End Sub

    Friend Shared Sub SetUdDepth(target As Object, value As Object)
        DirectCast(target, dsInstruments.dtSounderRow).udDepth = DirectCast(value, String)
    End Sub

    Friend Shared Sub SetRowInterval(target As Object, value As Object)
        DirectCast(target, dsInstruments.dtSounderRow).tbInterval = DirectCast(value, String)
    End Sub

    Friend Shared Sub SetUdMaxRange(target As Object, value As Object)
        DirectCast(target, dsInstruments.dtSounderRow).udMaxRange = DirectCast(value, String)
    End Sub

    Friend Shared Sub SetUdOffset(target As Object, value As Object)
        DirectCast(target, dsInstruments.dtSounderRow).udOffset = DirectCast(value, String)
    End Sub

    Friend Shared Sub SetUdRandomVar(target As Object, value As Object)
        DirectCast(target, dsInstruments.dtSounderRow).udRandomVar = DirectCast(value, String)
    End Sub

    Friend Shared Sub SetOptII(target As Object, value As Object)
        DirectCast(target, dsInstruments.dtSounderRow).optII = DirectCast(value, Boolean)
    End Sub

    Friend Shared Sub SetOptToKeel(target As Object, value As Object)
        DirectCast(target, dsInstruments.dtSounderRow).optToKeel = DirectCast(value, Boolean)
    End Sub

    Friend Shared Sub SetOptToWaterline(target As Object, value As Object)
        DirectCast(target, dsInstruments.dtSounderRow).optToWaterline = DirectCast(value, Boolean)
    End Sub

    Friend Shared Sub SetOptFathomsValue(target As Object, value As Object)
        DirectCast(target, dsInstruments.dtSounderRow).optFathoms = DirectCast(value, Boolean)
    End Sub

    Friend Shared Sub SetOptFeet(target As Object, value As Object)
        DirectCast(target, dsInstruments.dtSounderRow).optFeet = DirectCast(value, Boolean)
    End Sub

    Friend Shared Sub SetOptMeters(target As Object, value As Object)
        DirectCast(target, dsInstruments.dtSounderRow).optMeters = DirectCast(value, Boolean)
    End Sub

    Friend Shared Sub SetOptNative(target As Object, value As Object)
        DirectCast(target, dsInstruments.dtSounderRow).optNative = DirectCast(value, Boolean)
    End Sub

    Friend Shared Sub SetOptP(target As Object, value As Object)
        DirectCast(target, dsInstruments.dtSounderRow).optP = DirectCast(value, Boolean)
    End Sub

    Friend Shared Sub SetStrP(target As Object, value As Object)
        DirectCast(target, dsInstruments.dtSounderRow).strP = DirectCast(value, String)
    End Sub

    Friend Shared Sub SetCmbSelectedPort(target As Object, value As Object)
        DirectCast(target, dsInstruments.dtSounderRow).cmbSelectedPort = DirectCast(value, Integer)
    End Sub

End Class
