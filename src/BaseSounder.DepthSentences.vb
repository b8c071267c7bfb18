' Builds simulated depth-sounder sentences on each tick of the sounder timer and passes each one
' on through RunBridgeOperation. The tick handler reads depth, offset and percentage variation
' from the form's numeric controls and picks one random depth inside the variation band. It
' converts that depth into feet, metres and fathoms from the chosen unit, then assembles the
' enabled DBT, DPT, DBK and DBS sentences in that fixed order, because the DBK and DBS values
' depend on offset changes made between them. The shared helpers below cast untyped arguments to
' form or control types to assign members, attach Load and Closing handlers, and dispose objects.
Imports System.Text

Partial Class BaseSounder
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Runs once per timerSounder tick and sends a separate sentence for each enabled checkbox, so
    ''' zero to four sentences go out per tick.
    ''' </summary>
    Private Sub SendDepthSentences(sender As Object, e As EventArgs) Handles timerSounder.Tick
        Dim sentence As String
        Dim depth, offset, randomVariation, variation, feet, meters, fathoms As Double
        Dim dbtBuilder, dptBuilder, dbkBuilder, dbsBuilder As StringBuilder

        ' The numeric controls hold Decimal values, which are converted to Double here so the
        ' variation and unit arithmetic below runs in floating point.
        depth = DecimalToDouble(GetNumericValue(GetDepthUpDown(Me)))
        offset = DecimalToDouble(GetNumericValue(GetOffsetUpDown(Me)))
        randomVariation = DecimalToDouble(GetNumericValue(GetRandomVarUpDown(Me)))
        ' Seeding happens before NextRandom is used further down, so the order of these two calls
        ' must be kept.
        SeedRandom()
        ' Variation is a percentage of the depth, giving a half-width for the band: a depth of 10
        ' with 5 percent gives 0.5, so the band runs from 9.5 to 10.5.
        variation = depth * randomVariation / 100
        ' When the variation control equals the value parsed from the string table, the range
        ' label is cleared; otherwise it shows the upper and lower band limits.
        If DecimalToDouble(GetNumericValue(GetRandomVarUpDown(Me))) = ParseDouble(StringTable.Strings2.GetString(7006)) Then
            SetLabelText(GetLabel3(Me), "")
        Else
            ' The band limits use the same format string and ReplaceText substitution that the DPT
            ' fields use.
            SetLabelText(GetLabel3(Me), ConcatStrings(New String() {StringTable.Strings2.GetString(40238), CStr(ReplaceText(FormatValue(depth + variation, StringTable.Strings2.GetString(34376)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary)), StringTable.Strings2.GetString(40336), CStr(ReplaceText(FormatValue(depth - variation, StringTable.Strings2.GetString(34376)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary)), StringTable.Strings2.GetString(6764)}))
        End If
        ' This works out to (2 × variation) × NextRandom() + depth − variation. With depth 10 and
        ' variation 0.5, a random value of 0 gives 9.5 and 0.5 gives 10.
        depth = (depth + variation - (depth - variation)) * NextRandom() + (depth - variation)

        ' Exactly one of these three blocks fills the unit values from the entered unit. If no
        ' unit option is checked, feet, metres and fathoms all stay at zero. A fathom is 6 feet
        ' and a foot is 0.3048 metres.
        If GetRadioChecked(GetOptFeet(Me)) Then
            feet = depth
            meters = depth * 0.3048
            fathoms = depth / 6
        End If
        If GetRadioChecked(GetOptMeters(Me)) Then
            feet = depth * 3.2808
            meters = depth
            fathoms = depth * 0.5468
        End If
        If GetRadioChecked(GetOptFathoms(Me)) Then
            feet = depth * 6
            meters = depth * 1.8288
            fathoms = depth
        End If

        ' All enabled sentences in one call use the same varied depth, so they agree with each
        ' other. DBT is the depth below the transducer, so the offset is not applied to it.
        If GetCheckBoxChecked(GetDbtCheckBox(Me)) Then
            ' Every sentence starts with the same three-way prefix choice: the text typed in the
            ' port box, a fixed native string, or a default string.
            dbtBuilder = New StringBuilder()
            If GetRadioChecked(GetPortRadioButton(Me)) Then
                AppendToBuilder(dbtBuilder, GetTextBoxText(GetPortTextBox(Me)))
            ElseIf GetRadioChecked(GetNativeRadioButton(Me)) Then
                AppendToBuilder(dbtBuilder, StringTable.Strings2.GetString(40350))
            Else
                AppendToBuilder(dbtBuilder, StringTable.Strings2.GetString(34798))
            End If
            AppendToBuilder(dbtBuilder, StringTable.Strings2.GetString(40360))
            ' DBT, DBK and DBS carry feet, metres and fathoms in that order and share format
            ' 36400, while DPT uses format 34376.
            AppendToBuilder(dbtBuilder, ReplaceText(FormatValue(feet, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
            AppendToBuilder(dbtBuilder, StringTable.Strings2.GetString(40372))
            AppendToBuilder(dbtBuilder, ReplaceText(FormatValue(meters, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
            AppendToBuilder(dbtBuilder, StringTable.Strings2.GetString(34410))
            AppendToBuilder(dbtBuilder, ReplaceText(FormatValue(fathoms, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
            AppendToBuilder(dbtBuilder, StringTable.Strings2.GetString(40382))
            sentence = CStr(BuilderToText(dbtBuilder))
            ' The sentence is passed along with the tab text, the description, the display mode
            ' and whether a checksum is wanted.
            RunBridgeOperation(GetTabText(Me), GetTextBoxText(GetDescriptionTextBox(Me)), _displayMode, sentence, GetCheckBoxChecked(GetChecksumCheckBox(Me)))
        End If

        If GetCheckBoxChecked(GetDptCheckBox(Me)) Then
            dptBuilder = New StringBuilder()
            If GetRadioChecked(GetPortRadioButton(Me)) Then
                AppendToBuilder(dptBuilder, GetTextBoxText(GetPortTextBox(Me)))
            ElseIf GetRadioChecked(GetNativeRadioButton(Me)) Then
                AppendToBuilder(dptBuilder, StringTable.Strings2.GetString(40350))
            Else
                AppendToBuilder(dptBuilder, StringTable.Strings2.GetString(34798))
            End If
            AppendToBuilder(dptBuilder, StringTable.Strings2.GetString(40390))
            AppendToBuilder(dptBuilder, ReplaceText(FormatValue(meters, StringTable.Strings2.GetString(34376)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
            AppendToBuilder(dptBuilder, StringTable.Strings2.GetString(7012))
            ' DPT sends metres plus the raw offset as entered, which is unaffected by the keel and
            ' waterline adjustments made later.
            AppendToBuilder(dptBuilder, ReplaceText(FormatValue(offset, StringTable.Strings2.GetString(34376)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
            ' The extra field appears only when the general version setting is true. Its separator
            ' is always added in that case, but the maximum range is written only when it is above
            ' zero, so a zero range leaves the field empty.
            If ToBooleanValue(GetGeneralVersion(AppConfig)) Then
                AppendToBuilder(dptBuilder, StringTable.Strings2.GetString(7012))
                If CompareDecimals(GetNumericValue(GetMaxRangeUpDown(Me)), Decimal.Zero) > 0 Then
                    AppendToBuilder(dptBuilder, ReplaceText(FormatValue(GetNumericValue(GetMaxRangeUpDown(Me)), StringTable.Strings2.GetString(34376)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
                End If
            End If
            sentence = CStr(BuilderToText(dptBuilder))
            RunBridgeOperation(GetTabText(Me), GetTextBoxText(GetDescriptionTextBox(Me)), _displayMode, sentence, GetCheckBoxChecked(GetChecksumCheckBox(Me)))
        End If

        ' DBK and DBS give the depth below the keel and below the surface: the offset (in metres,
        ' signed as DPT sends it) is added to the one whose reference is chosen.
        If GetRadioChecked(GetToKeelRadioButton(Me)) Then
            ' This runs after DBT and DPT are built, so those two never see the keel adjustment.
            AddDepthOffset(feet, meters, fathoms, offset)
        End If

        If GetCheckBoxChecked(GetDbkCheckBox(Me)) Then
            dbkBuilder = New StringBuilder()
            If GetRadioChecked(GetPortRadioButton(Me)) Then
                AppendToBuilder(dbkBuilder, GetTextBoxText(GetPortTextBox(Me)))
            ElseIf GetRadioChecked(GetNativeRadioButton(Me)) Then
                AppendToBuilder(dbkBuilder, StringTable.Strings2.GetString(40350))
            Else
                AppendToBuilder(dbkBuilder, StringTable.Strings2.GetString(34798))
            End If
            AppendToBuilder(dbkBuilder, StringTable.Strings2.GetString(40402))
            AppendToBuilder(dbkBuilder, ReplaceText(FormatValue(feet, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
            AppendToBuilder(dbkBuilder, StringTable.Strings2.GetString(40372))
            AppendToBuilder(dbkBuilder, ReplaceText(FormatValue(meters, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
            AppendToBuilder(dbkBuilder, StringTable.Strings2.GetString(34410))
            AppendToBuilder(dbkBuilder, ReplaceText(FormatValue(fathoms, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
            AppendToBuilder(dbkBuilder, StringTable.Strings2.GetString(40382))
            sentence = CStr(BuilderToText(dbkBuilder))
            RunBridgeOperation(GetTabText(Me), GetTextBoxText(GetDescriptionTextBox(Me)), _displayMode, sentence, GetCheckBoxChecked(GetChecksumCheckBox(Me)))
        End If

        ' With keel chosen, this backs out the offset added for DBK, so DBS starts again from the
        ' transducer depth before the waterline check.
        If GetRadioChecked(GetToKeelRadioButton(Me)) Then
            AddDepthOffset(feet, meters, fathoms, -offset)
        End If
        If GetRadioChecked(GetToWaterlineRadioButton(Me)) Then
            AddDepthOffset(feet, meters, fathoms, offset)
        End If

        If GetCheckBoxChecked(GetDbsCheckBox(Me)) Then
            dbsBuilder = New StringBuilder()
            If GetRadioChecked(GetPortRadioButton(Me)) Then
                AppendToBuilder(dbsBuilder, GetTextBoxText(GetPortTextBox(Me)))
            ElseIf GetRadioChecked(GetNativeRadioButton(Me)) Then
                AppendToBuilder(dbsBuilder, StringTable.Strings2.GetString(40350))
            Else
                AppendToBuilder(dbsBuilder, StringTable.Strings2.GetString(34798))
            End If
            AppendToBuilder(dbsBuilder, StringTable.Strings2.GetString(40414))
            AppendToBuilder(dbsBuilder, ReplaceText(FormatValue(feet, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
            AppendToBuilder(dbsBuilder, StringTable.Strings2.GetString(40372))
            AppendToBuilder(dbsBuilder, ReplaceText(FormatValue(meters, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
            AppendToBuilder(dbsBuilder, StringTable.Strings2.GetString(34410))
            AppendToBuilder(dbsBuilder, ReplaceText(FormatValue(fathoms, StringTable.Strings2.GetString(36400)), StringTable.Strings2.GetString(7012), StringTable.Strings2.GetString(7018), 1, -1, CompareMethod.Binary))
            AppendToBuilder(dbsBuilder, StringTable.Strings2.GetString(40382))
            sentence = CStr(BuilderToText(dbsBuilder))
            RunBridgeOperation(GetTabText(Me), GetTextBoxText(GetDescriptionTextBox(Me)), _displayMode, sentence, GetCheckBoxChecked(GetChecksumCheckBox(Me)))
        End If
    End Sub

    Friend Shared Sub AssignTimer(target As Object, value As Object)
        ' Each helper casts its Object arguments directly, so passing a target or value of the
        ' wrong type throws InvalidCastException.
        DirectCast(target, BaseSounder).SetSoundTimer(DirectCast(value, Timer))
    End Sub

    Friend Shared Sub AddLoadHandler(target As Object, handler As Object)
        ' The handler must be an EventHandler delegate instance, because the cast does not convert
        ' other delegate types.
        AddHandler DirectCast(target, TD.SandDock.DockControl).Load, DirectCast(handler, EventHandler)
    End Sub

    Friend Shared Sub AddClosingHandler(target As Object, handler As Object)
        AddHandler DirectCast(target, TD.SandDock.DockControl).Closing, DirectCast(handler, TD.SandDock.DockControlClosingEventHandler)
    End Sub

    Friend Shared Sub AssignGroupBox(target As Object, value As Object)
        DirectCast(target, BaseSounder).GroupBox2 = DirectCast(value, GroupBox)
    End Sub

    Friend Shared Sub DisposeDock(target As Object, disposing As Boolean)
        ' Calls the form's own Dispose(Boolean) overload with the flag supplied by the caller.
        DirectCast(target, BaseSounder).Dispose(disposing)
    End Sub

    Friend Shared Sub DisposeControl(target As Object)
        ' This accepts any IDisposable, not only BaseSounder.
        DirectCast(target, IDisposable).Dispose()
    End Sub

End Class
