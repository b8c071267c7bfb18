' On every tick of timerHeading, the heading values on this document are refreshed and turned into
' up to six heading sentences. The optional GPS steps first copy true and magnetic heading from an
' open GPS document, and then a non-zero rate of turn advances the true heading. The sentence
' sections that follow read those same controls, so this order decides which values go out on the
' same tick. Each ticked section builds its text in its own StringBuilder from a prefix, table
' strings and formatted control values. It then passes the text to SetSupportValue with this
' document's tab text, description, _cachedIndex and checksum choice.
Option Strict On
Imports System.Text
Imports TD.SandDock

Partial Public Class BaseHeading
	Inherits TD.SandDock.UserTabbedDocument

	''' <summary>
	''' Runs the whole refresh in one pass. Nothing is kept between ticks except the control values
	''' it writes and the two dynamic checkboxes it may untick.
	''' </summary>
	Private Sub UpdateStatusText(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerHeading.Tick
		Dim sSentence As String
		Dim isDynamic As Boolean
		Dim isDynamicMagnetic As Boolean
		Dim newHeading As Decimal
		Dim trueHeading As Double
		Dim magHeading As Double
		Dim magOffset As Double
		Dim magDeviation As Double
		Dim hdtValue As Decimal
		Dim thsValue As Decimal
		Dim hdgBuilder As StringBuilder
		Dim hdmBuilder As StringBuilder
		Dim hdtBuilder As StringBuilder
		Dim thsBuilder As StringBuilder
		Dim rotBuilder As StringBuilder
		Dim rsaBuilder As StringBuilder

		'Heading taken from a GPS document
		isDynamic = False
		If IsCheckBoxChecked(GetChkDynamic(Me)) Then
			' The GPS lookup runs only when the first three characters of the selected combo entry
			' equal a fixed table string. Any other selection leaves isDynamic False, and the
			' checkbox is then cleared below.
			If CompareTextValues(ExtractSubstring(GetComboText(GetCmbAvailableGPS(Me)), 1, 3), StringTable.Strings2.GetString(8330), False) = 0 Then
				For Each gpsDock As DockControl In DirectCast(GetDockControlList(GetMainFormState(GetMainForm(GetSessionCurrent()))), DockControl())
					' Only dock controls shown as documents are considered, and the first one
					' whose tab text matches the selected combo text wins.
					If GetDockSituation(gpsDock) = DockSituation.Document Then
						isDynamic = False
						If CompareTextValues(GetDockTabText(gpsDock), GetComboText(GetCmbAvailableGPS(Me)), False) = 0 Then
							' Reads the text of a named child nested inside another named child of
							' that GPS document. Every occurrence of one table string is replaced
							' with another (start 1, count -1, binary compare), and the result is
							' parsed as a Double and stored as the true heading.
							SetNumericValue(GetHeadingControl(Me), New Decimal(ParseDouble(ReplaceText(GetControlText(GetControlByName(GetControlCollection(GetControlByName(GetControlCollection(gpsDock), StringTable.Strings2.GetString(8340))), StringTable.Strings2.GetString(8362))), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))))
							isDynamic = True
							Exit For
						End If
					End If
				Next
			End If
		End If
		' Writing the result back unticks the box when no matching document was found, for
		' instance after that GPS document is closed. Later ticks then stop trying until the user
		' ticks the box again.
		SetCheckBoxChecked(GetChkDynamic(Me), isDynamic)

		'Magnetic heading taken from a GPS document
		isDynamicMagnetic = False
		If IsCheckBoxChecked(GetChkDynamicMagnetic(Me)) Then
			If CompareTextValues(ExtractSubstring(GetComboText(GetCmbAvailableGPSMagnetic(Me)), 1, 3), StringTable.Strings2.GetString(8330), False) = 0 Then
				For Each gpsDock As DockControl In DirectCast(GetDockControlList(GetMainFormState(GetMainForm(GetSessionCurrent()))), DockControl())
					If GetDockSituation(gpsDock) = DockSituation.Document Then
						isDynamicMagnetic = False
						If CompareTextValues(GetDockTabText(gpsDock), GetComboText(GetCmbAvailableGPSMagnetic(Me)), False) = 0 Then
							' Uses the same search and parsing as for true heading, but the value
							' goes to the magnetic heading control and the outcome is tracked
							' separately in isDynamicMagnetic.
							SetNumericValue(GetHeadingMagneticControl(Me), New Decimal(ParseDouble(ReplaceText(GetControlText(GetControlByName(GetControlCollection(GetControlByName(GetControlCollection(gpsDock), StringTable.Strings2.GetString(8340))), StringTable.Strings2.GetString(8362))), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))))
							isDynamicMagnetic = True
							Exit For
						End If
					End If
				Next
			End If
		End If
		SetCheckBoxChecked(GetChkDynamicMagnetic(Me), isDynamicMagnetic)

		'Rate of turn
		If CompareDecimal(GetNumericValue(GetUdROT(Me)), 0D) <> 0 Then
			' This advances the heading by ROT × interval / 60 (degrees per minute over the
			' seconds of one tick), rounded to one decimal. For example, heading 90, ROT 30 and
			' interval 1 give 90 + 30/60 = 90.5.
			newHeading = RoundDecimal(AddDecimal(GetNumericValue(GetHeadingControl(Me)), DivideDecimal(MultiplyDecimal(GetNumericValue(GetUdROT(Me)), GetNumericValue(GetTbInterval(Me))), 60D)), 1)
			' A result past either end wraps into 0 up to 359.9 and keeps the remainder, so 360.3
			' is stored as 0.3 and -0.5 as 359.5.
			If DecimalToDouble(newHeading) > 359.9 OrElse newHeading < 0D Then
				' Mod on Decimal keeps the sign of the dividend, which is why 360 is added before
				' the second Mod.
				SetNumericValue(GetHeadingControl(Me), (newHeading Mod 360D + 360D) Mod 360D)
			Else
				SetNumericValue(GetHeadingControl(Me), newHeading)
			End If
		End If

		'HDG
		If IsCheckBoxChecked(GetChkHDG(Me)) Then
			hdgBuilder = New StringBuilder()
			' The sentence sections share this prefix rule: the user's own text when the custom
			' option is chosen, a fixed native string when that option is chosen, and otherwise a
			' default table string.
			If IsRadioChecked(GetOptPControl(Me)) Then
				AppendText(hdgBuilder, GetTextBoxText(GetStrPControl(Me)))
			ElseIf IsRadioChecked(GetOptNativeControl(Me)) Then
				AppendText(hdgBuilder, StringTable.Strings2.GetString(36378))
			Else
				AppendText(hdgBuilder, StringTable.Strings2.GetString(34798))
			End If
			AppendText(hdgBuilder, StringTable.Strings2.GetString(36388))
			' Every numeric field goes through the same format string and then the same
			' table-string replacement that is applied when reading GPS text.
			AppendText(hdgBuilder, ReplaceText(FormatText(GetNumericValue(GetHeadingMagneticControl(Me)), StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
			AppendText(hdgBuilder, StringTable.Strings2.GetString(7012))
			' Deviation and variation are written as the unsigned control values. Their direction
			' is carried only by the letter field picked from the east radio button for each.
			AppendText(hdgBuilder, ReplaceText(FormatText(GetNumericValue(GetMagDevControl(Me)), StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
			AppendText(hdgBuilder, StringTable.Strings2.GetString(7012))
			If IsRadioChecked(GetOptEastDev(Me)) Then
				AppendText(hdgBuilder, StringTable.Strings2.GetString(26252))
			Else
				AppendText(hdgBuilder, StringTable.Strings2.GetString(26258))
			End If
			AppendText(hdgBuilder, StringTable.Strings2.GetString(7012))
			AppendText(hdgBuilder, ReplaceText(FormatText(GetNumericValue(GetMagVarControl(Me)), StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
			AppendText(hdgBuilder, StringTable.Strings2.GetString(7012))
			If IsRadioChecked(GetOptEastVar(Me)) Then
				AppendText(hdgBuilder, StringTable.Strings2.GetString(26252))
			Else
				AppendText(hdgBuilder, StringTable.Strings2.GetString(26258))
			End If
			sSentence = CStr(BuilderToText(hdgBuilder))
			' All six sections pass their sentence here with the same tab text, description,
			' _cachedIndex and checksum flag, making one call per ticked section on each tick.
			SetSupportValue(GetDockTabText(Me), GetTextBoxText(GetTbDesc(Me)), _cachedIndex, sSentence, IsCheckBoxChecked(GetChecksumCheckBox(Me)))
		End If

		'HDM
		If IsCheckBoxChecked(GetChkHDM(Me)) Then
			' Deviation becomes signed here: the control value when east is chosen, negated
			' otherwise. For example, heading 358 with 5 east gives 363, corrected to 3 below, and
			' heading 2 with 5 west gives -3, corrected to 357.
			magDeviation = ConvertToDouble(SelectByCondition(IsRadioChecked(GetOptEastDev(Me)), DecimalToDouble(GetNumericValue(GetMagDevControl(Me))), DecimalToDouble(MultiplyDecimal(GetNumericValue(GetMagDevControl(Me)), -1D))))
			' magOffset is fixed at zero, so only deviation shifts the magnetic heading in this
			' sentence.
			magOffset = 0.0
			magHeading = DecimalToDouble(GetNumericValue(GetHeadingMagneticControl(Me))) + magOffset + magDeviation
			' Each bound is corrected only once, so a sum more than one full turn out of range
			' stays out of range.
			If magHeading < 0.0 Then
				magHeading += 360.0
			End If
			If magHeading > 360.0 Then
				magHeading -= 360.0
			End If
			' The > test above leaves exactly 360 untouched, so this step maps it to 0.
			If magHeading = 360.0 Then
				magHeading = 0.0
			End If
			hdmBuilder = New StringBuilder()
			If IsRadioChecked(GetOptPControl(Me)) Then
				AppendText(hdmBuilder, GetTextBoxText(GetStrPControl(Me)))
			ElseIf IsRadioChecked(GetOptNativeControl(Me)) Then
				AppendText(hdmBuilder, StringTable.Strings2.GetString(36414))
			Else
				AppendText(hdmBuilder, StringTable.Strings2.GetString(34798))
			End If
			AppendText(hdmBuilder, StringTable.Strings2.GetString(36424))
			' Unlike HDG, the magnetic value here is a Double and is not rounded before
			' formatting.
			AppendText(hdmBuilder, ReplaceText(FormatText(magHeading, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
			AppendText(hdmBuilder, StringTable.Strings2.GetString(36436))
			sSentence = CStr(BuilderToText(hdmBuilder))
			SetSupportValue(GetDockTabText(Me), GetTextBoxText(GetTbDesc(Me)), _cachedIndex, sSentence, IsCheckBoxChecked(GetChecksumCheckBox(Me)))
		End If

		'HDT
		If IsCheckBoxChecked(GetChkHDT(Me)) Then
			trueHeading = DecimalToDouble(GetNumericValue(GetHeadingControl(Me)))
			If trueHeading < 0.0 Then
				trueHeading += 360.0
			End If
			' HDT uses >= here, so a heading of exactly 360 already becomes 0 before the check
			' below.
			If trueHeading >= 360.0 Then
				trueHeading -= 360.0
			End If
			If trueHeading = 360.0 Then
				trueHeading = 0.0
			End If
			hdtBuilder = New StringBuilder()
			If IsRadioChecked(GetOptPControl(Me)) Then
				AppendText(hdtBuilder, GetTextBoxText(GetStrPControl(Me)))
			ElseIf IsRadioChecked(GetOptNativeControl(Me)) Then
				AppendText(hdtBuilder, StringTable.Strings2.GetString(36414))
			Else
				AppendText(hdtBuilder, StringTable.Strings2.GetString(34798))
			End If
			' Rounding can reach 360 again. For example, 359.96 rounds to 360.0, which is above
			' 359.9 and is sent as 0.
			hdtValue = New Decimal(RoundDouble(trueHeading, 1))
			If DecimalToDouble(hdtValue) > 359.9 Then
				hdtValue = 0D
			End If
			AppendText(hdtBuilder, StringTable.Strings2.GetString(36444))
			AppendText(hdtBuilder, ReplaceText(FormatText(hdtValue, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
			AppendText(hdtBuilder, StringTable.Strings2.GetString(36456))
			sSentence = CStr(BuilderToText(hdtBuilder))
			SetSupportValue(GetDockTabText(Me), GetTextBoxText(GetTbDesc(Me)), _cachedIndex, sSentence, IsCheckBoxChecked(GetChecksumCheckBox(Me)))
		End If

		'THS
		If IsCheckBoxChecked(GetChkTHS(Me)) Then
			trueHeading = DecimalToDouble(GetNumericValue(GetHeadingControl(Me)))
			If trueHeading < 0.0 Then
				trueHeading += 360.0
			End If
			' THS uses > rather than >=, so exactly 360 survives this step and becomes 0 only
			' through the 359.9 check after rounding.
			If trueHeading > 360.0 Then
				trueHeading -= 360.0
			End If
			thsValue = New Decimal(RoundDouble(trueHeading, 1))
			If DecimalToDouble(thsValue) > 359.9 Then
				thsValue = 0D
			End If
			thsBuilder = New StringBuilder()
			If IsRadioChecked(GetOptPControl(Me)) Then
				AppendText(thsBuilder, GetTextBoxText(GetStrPControl(Me)))
			ElseIf IsRadioChecked(GetOptNativeControl(Me)) Then
				AppendText(thsBuilder, StringTable.Strings2.GetString(36414))
			Else
				AppendText(thsBuilder, StringTable.Strings2.GetString(34798))
			End If
			AppendText(thsBuilder, StringTable.Strings2.GetString(36464))
			AppendText(thsBuilder, ReplaceText(FormatText(thsValue, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
			AppendText(thsBuilder, StringTable.Strings2.GetString(7012))
			' The mode field is the combo box text appended as it stands, with no check on its
			' value.
			AppendText(thsBuilder, GetComboText(GetCmbTHSmode(Me)))
			sSentence = CStr(BuilderToText(thsBuilder))
			SetSupportValue(GetDockTabText(Me), GetTextBoxText(GetTbDesc(Me)), _cachedIndex, sSentence, IsCheckBoxChecked(GetChecksumCheckBox(Me)))
		End If

		'ROT
		If IsCheckBoxChecked(GetChkROT(Me)) Then
			rotBuilder = New StringBuilder()
			If IsRadioChecked(GetOptPControl(Me)) Then
				AppendText(rotBuilder, GetTextBoxText(GetStrPControl(Me)))
			ElseIf IsRadioChecked(GetOptNativeControl(Me)) Then
				AppendText(rotBuilder, StringTable.Strings2.GetString(36476))
			Else
				AppendText(rotBuilder, StringTable.Strings2.GetString(34798))
			End If
			AppendText(rotBuilder, StringTable.Strings2.GetString(36486))
			' The same udROT value that advanced the heading above is written here, formatted like
			' the other fields.
			AppendText(rotBuilder, ReplaceText(FormatText(GetNumericValue(GetUdROT(Me)), StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
			AppendText(rotBuilder, StringTable.Strings2.GetString(36498))
			sSentence = CStr(BuilderToText(rotBuilder))
			SetSupportValue(GetDockTabText(Me), GetTextBoxText(GetTbDesc(Me)), _cachedIndex, sSentence, IsCheckBoxChecked(GetChecksumCheckBox(Me)))
		End If

		'RSA
		If IsCheckBoxChecked(GetChkRSA(Me)) Then
			rsaBuilder = New StringBuilder()
			' Only the custom text option changes this prefix. Both other branches append the same
			' default table string, and the native option is not consulted.
			If IsRadioChecked(GetOptPControl(Me)) Then
				AppendText(rsaBuilder, GetTextBoxText(GetStrPControl(Me)))
			ElseIf IsRadioChecked(GetOptIIControl(Me)) Then
				AppendText(rsaBuilder, StringTable.Strings2.GetString(34798))
			Else
				AppendText(rsaBuilder, StringTable.Strings2.GetString(34798))
			End If
			AppendText(rsaBuilder, StringTable.Strings2.GetString(36506))
			' The rudder angle from the main form's rudder control goes into one of two positions.
			' When the combo text matches the table string, the angle comes first and is followed
			' by two table strings; otherwise table string 34290 is written before it.
			If CompareTextValues(GetComboText(GetCmbRSArudder(Me)), StringTable.Strings2.GetString(34862), False) = 0 Then
				AppendText(rsaBuilder, ReplaceText(FormatText(GetNumericValue(GetRudderControl(GetMainForm(GetSessionCurrent()))), StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
				AppendText(rsaBuilder, StringTable.Strings2.GetString(36498))
				AppendText(rsaBuilder, StringTable.Strings2.GetString(36518))
			Else
				AppendText(rsaBuilder, StringTable.Strings2.GetString(34290))
				AppendText(rsaBuilder, ReplaceText(FormatText(GetNumericValue(GetRudderControl(GetMainForm(GetSessionCurrent()))), StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
				AppendText(rsaBuilder, StringTable.Strings2.GetString(36498))
			End If
			sSentence = CStr(BuilderToText(rsaBuilder))
			SetSupportValue(GetDockTabText(Me), GetTextBoxText(GetTbDesc(Me)), _cachedIndex, sSentence, IsCheckBoxChecked(GetChecksumCheckBox(Me)))
		End If
	End Sub

End Class
