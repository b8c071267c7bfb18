' Links the weather document's option controls together and exposes shared accessors for building
' and reading those controls. The checkbox and radio handlers enable or show dependent controls
' whenever their state changes. The dynamic-heading checkbox first rebuilds a combo list from the
' main form's open document tabs, then decides whether it may stay checked. The shared members
' take every target as Object and cast it with DirectCast, so passing the wrong type raises
' InvalidCastException. The setters store controls into fields, and some of those fields carry the
' Handles subscriptions above.
Imports TD.SandDock

Partial Class BaseWeather
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Both wind-angle options follow the MWV box: checking it enables them and unchecking it
    ''' disables them, so neither option can be changed while MWV is off.
    ''' </summary>
    Private Sub OnStartStopClicked(e As Object, o As EventArgs) Handles chkMWV.CheckedChanged
        If IsCheckBoxChecked(GetMwvCheckBox(Me)) Then
            SetControlEnabled(GetWindAngleRelativeOption(Me), True)
            SetControlEnabled(GetWindAngleTrueOption2(Me), True)
        Else
            SetControlEnabled(GetWindAngleRelativeOption(Me), False)
            SetControlEnabled(GetWindAngleTrueOption2(Me), False)
        End If
    End Sub

    ''' <summary>
    ''' Runs on both checking and unchecking of optP, so the strP control's enabled state tracks the
    ''' radio in both directions.
    ''' </summary>
    Private Sub RefreshPanelVisibility(e As Object, o As EventArgs) Handles optP.CheckedChanged
        If IsRadioChecked(GetParityOption(Me)) Then
            SetControlEnabled(GetStrPControl(Me), True)
        Else
            SetControlEnabled(GetStrPControl(Me), False)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the heading combo from scratch. The list is cleared first so repeated calls do not
    ''' pile up duplicate entries, then every dock control listed for the main form is scanned.
    ''' </summary>
    Private Function ArrangeDockControls() As Boolean
        ClearComboItems(GetComboItems(GetAvailableHeadingCombo(Me)))
        Dim s As DockControl() = DirectCast(ListDockControls(GetMainFormInfo(GetMainForm(GetAppInstance()))), DockControl())
        For Each o As DockControl In s
            ' Only windows in the Document situation count; any other dock situation is skipped.
            If GetDockSituation(o) = DockSituation.Document Then
                ' A tab qualifies when a substring of its text (start 1, length 7) compares to a
                ' string-table entry with a result of 0. Only then is the full tab text added as
                ' an item.
                If CompareStrings(GetSubstring(GetDockTabText(o), 1, 7), StringTable.Strings2.GetString(13288), False) = 0 Then
                    AddComboItem(GetComboItems(GetAvailableHeadingCombo(Me)), GetDockTabText(o))
                    ' The combo text is reset to item 0 after every addition, so after the loop it
                    ' shows the first matching tab, not the last one. For example, if tabs A and B
                    ' both match, the list holds A, B and the text reads A.
                    SetComboText(GetAvailableHeadingCombo(Me), ToText(GetComboItem(GetComboItems(GetAvailableHeadingCombo(Me)), 0)))
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' The list is refreshed before the count is checked, so the count reflects the windows open at
    ''' this moment rather than a stale list.
    ''' </summary>
    Private Sub ApplyDockLayout(e As Object, o As EventArgs) Handles chkDynamic.CheckedChanged
        ArrangeDockControls()
        ' Dynamic mode needs at least one candidate heading. With zero items the user is shown a
        ' message and the box is forced back to unchecked.
        If IsCheckBoxChecked(GetDynamicCheckBox(Me)) AndAlso GetComboItemCount(GetComboItems(GetAvailableHeadingCombo(Me))) < 1 Then
            ShowMessage(StringTable.Strings2.GetString(13876))
            SetCheckBoxChecked(GetDynamicCheckBox(Me), False)
        End If
        ' Visibility is read after the possible reset, so a rejected check leaves the combo
        ' hidden.
        SetControlVisible(GetAvailableHeadingCombo(Me), IsCheckBoxChecked(GetDynamicCheckBox(Me)))
    End Sub

    ''' <summary>
    ''' The link-to-heading group is shared by VWR and VWT. Checking either box shows it, and
    ''' unchecking one hides it only if the other is also unchecked. For example, with both boxes
    ''' checked, clearing VWR keeps the group visible because VWT is still on.
    ''' </summary>
    Private Sub UpdateLinkToHeadingState(e As Object, o As EventArgs) Handles chkVWR.CheckedChanged
        If IsCheckBoxChecked(GetVwrCheckBox(Me)) Then
            SetControlVisible(GetGrpLinkToHeading(Me), True)
        ElseIf Not IsCheckBoxChecked(GetVwtCheckBox(Me)) Then
            SetControlVisible(GetGrpLinkToHeading(Me), False)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the VWR handler with the roles swapped. The two handlers must stay in step, or the
    ''' group could be hidden while one box is still checked.
    ''' </summary>
    Private Sub UpdateWindOptionsState(e As Object, o As EventArgs) Handles chkVWT.CheckedChanged
        If IsCheckBoxChecked(GetVwtCheckBox(Me)) Then
            SetControlVisible(GetGrpLinkToHeading(Me), True)
        ElseIf Not IsCheckBoxChecked(GetVwrCheckBox(Me)) Then
            SetControlVisible(GetGrpLinkToHeading(Me), False)
        End If
    End Sub

    Friend Shared Sub InitializeStaticData()
    End Sub

    ''' <summary>
    ''' Subscribes the given handler to a dock control's Closing event. Both arguments must be of
    ''' the cast types or DirectCast throws.
    ''' </summary>
    Friend Shared Sub BindDockControlClosing(e As Object, o As Object)
        AddHandler DirectCast(e, DockControl).Closing, DirectCast(o, DockControlClosingEventHandler)
    End Sub

    ''' <summary>
    ''' Same pattern for the Load event, taking a plain EventHandler.
    ''' </summary>
    Friend Shared Sub BindDockControlLoad(e As Object, o As Object)
        AddHandler DirectCast(e, DockControl).Load, DirectCast(o, EventHandler)
    End Sub

    ''' <summary>
    ''' Hands the timer to the instance through SetTimerWeather rather than writing a field
    ''' directly.
    ''' </summary>
    Friend Shared Sub AssignUpdateTimer(e As Object, o As Object)
        DirectCast(e, BaseWeather).SetTimerWeather(DirectCast(o, System.Windows.Forms.Timer))
    End Sub

    Friend Shared Function AlwaysTrue() As Boolean
        Return True
    End Function

    Friend Shared Function AlwaysFalse() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Passing Nothing gets through the cast as a null reference, so the Dispose call throws
    ''' NullReferenceException.
    ''' </summary>
    Friend Shared Sub DisposeObject(e As Object)
        DirectCast(e, IDisposable).Dispose()
    End Sub

    ''' <summary>
    ''' Each setter below casts the instance to BaseWeather and the value to the field's control
    ''' type, then stores it. A value of another type throws InvalidCastException before the field
    ''' changes.
    ''' </summary>
    Friend Shared Sub SetGroupBox1(e As Object, o As Object)
        DirectCast(e, BaseWeather).GroupBox1 = DirectCast(o, GroupBox)
    End Sub

    Friend Shared Sub SetGrpLinkToHeading(e As Object, o As Object)
        DirectCast(e, BaseWeather).grpLinkToHeading = DirectCast(o, GroupBox)
    End Sub

    Friend Shared Sub SetCmbAvailableHeading(e As Object, o As Object)
        DirectCast(e, BaseWeather).cmbAvailableHeading = DirectCast(o, ComboBox)
    End Sub

    ''' <summary>
    ''' chkDynamic is named in a Handles clause, so it is a WithEvents field. Assigning it here
    ''' moves ApplyDockLayout's subscription from the old box to the new one.
    ''' </summary>
    Friend Shared Sub SetChkDynamic(e As Object, o As Object)
        DirectCast(e, BaseWeather).chkDynamic = DirectCast(o, CheckBox)
    End Sub

    Friend Shared Sub SetGroupBox5(e As Object, o As Object)
        DirectCast(e, BaseWeather).GroupBox5 = DirectCast(o, GroupBox)
    End Sub

    Friend Shared Sub SetLabel5(e As Object, o As Object)
        DirectCast(e, BaseWeather).Label5 = DirectCast(o, Label)
    End Sub

    Friend Shared Sub SetLblCelsius(e As Object, o As Object)
        DirectCast(e, BaseWeather).lblCelsius = DirectCast(o, Label)
    End Sub

    Friend Shared Sub SetUdWaterTemperature(e As Object, o As Object)
        DirectCast(e, BaseWeather).udWaterTemperature = DirectCast(o, NumericUpDown)
    End Sub

    Friend Shared Sub SetGroupBox4(e As Object, o As Object)
        DirectCast(e, BaseWeather).GroupBox4 = DirectCast(o, GroupBox)
    End Sub

    Friend Shared Sub SetLblWindAngleShift(e As Object, o As Object)
        DirectCast(e, BaseWeather).lblWindAngleShift = DirectCast(o, Label)
    End Sub

    Friend Shared Sub SetLabel4(e As Object, o As Object)
        DirectCast(e, BaseWeather).Label4 = DirectCast(o, Label)
    End Sub

    Friend Shared Sub SetLabel3(e As Object, o As Object)
        DirectCast(e, BaseWeather).Label3 = DirectCast(o, Label)
    End Sub

    Friend Shared Sub SetUdRandomWindShift(e As Object, o As Object)
        DirectCast(e, BaseWeather).udRandomWindShift = DirectCast(o, NumericUpDown)
    End Sub

    Friend Shared Sub SetUdWindAngle(e As Object, o As Object)
        DirectCast(e, BaseWeather).udWindAngle = DirectCast(o, NumericUpDown)
    End Sub

    Friend Shared Sub SetOptWindAngleTrue(e As Object, o As Object)
        DirectCast(e, BaseWeather).optWindAngleTrue = DirectCast(o, RadioButton)
    End Sub

    Friend Shared Sub SetOptWindAngleRelative(e As Object, o As Object)
        DirectCast(e, BaseWeather).optWindAngleRelative = DirectCast(o, RadioButton)
    End Sub

    Friend Shared Sub SetGroupBox3(e As Object, o As Object)
        DirectCast(e, BaseWeather).GroupBox3 = DirectCast(o, GroupBox)
    End Sub

    Friend Shared Sub SetLblWindSpeedVar(e As Object, o As Object)
        DirectCast(e, BaseWeather).lblWindSpeedVar = DirectCast(o, Label)
    End Sub

    Friend Shared Sub SetLabel2(e As Object, o As Object)
        DirectCast(e, BaseWeather).Label2 = DirectCast(o, Label)
    End Sub

    Friend Shared Sub SetLabel1(e As Object, o As Object)
        DirectCast(e, BaseWeather).Label1 = DirectCast(o, Label)
    End Sub

    Friend Shared Sub SetUdRandomVar(e As Object, o As Object)
        DirectCast(e, BaseWeather).udRandomVar = DirectCast(o, NumericUpDown)
    End Sub

    Friend Shared Sub SetOptKM(e As Object, o As Object)
        DirectCast(e, BaseWeather).optKM = DirectCast(o, RadioButton)
    End Sub

    Friend Shared Sub SetOptMeters(e As Object, o As Object)
        DirectCast(e, BaseWeather).optMeters = DirectCast(o, RadioButton)
    End Sub

    Friend Shared Sub SetOptKnots(e As Object, o As Object)
        DirectCast(e, BaseWeather).optKnots = DirectCast(o, RadioButton)
    End Sub

    Friend Shared Sub SetUdWindSpeed(e As Object, o As Object)
        DirectCast(e, BaseWeather).udWindSpeed = DirectCast(o, NumericUpDown)
    End Sub

    Friend Shared Sub SetBtnStop(e As Object, o As Object)
        DirectCast(e, BaseWeather).btnStop = DirectCast(o, Button)
    End Sub

    Friend Shared Sub SetLabel11(e As Object, o As Object)
        DirectCast(e, BaseWeather).Label11 = DirectCast(o, Label)
    End Sub

    Friend Shared Sub SetTbInterval(e As Object, o As Object)
        DirectCast(e, BaseWeather).tbInterval = DirectCast(o, NumericUpDown)
    End Sub

    Friend Shared Sub SetLabel100(e As Object, o As Object)
        DirectCast(e, BaseWeather).Label100 = DirectCast(o, Label)
    End Sub

    Friend Shared Sub SetLblPortParameters(e As Object, o As Object)
        DirectCast(e, BaseWeather).lblPortParameters = DirectCast(o, Label)
    End Sub

    Friend Shared Sub SetBtnStart(e As Object, o As Object)
        DirectCast(e, BaseWeather).btnStart = DirectCast(o, Button)
    End Sub

    Friend Shared Sub SetCmbSelectedPort(e As Object, o As Object)
        DirectCast(e, BaseWeather).cmbSelectedPort = DirectCast(o, ComboBox)
    End Sub

    Friend Shared Sub SetTbDesc(e As Object, o As Object)
        DirectCast(e, BaseWeather).tbDesc = DirectCast(o, TextBox)
    End Sub

    Friend Shared Sub SetLabel12(e As Object, o As Object)
        DirectCast(e, BaseWeather).Label12 = DirectCast(o, Label)
    End Sub

    Friend Shared Sub SetGroupBox2(e As Object, o As Object)
        DirectCast(e, BaseWeather).GroupBox2 = DirectCast(o, GroupBox)
    End Sub

    Friend Shared Sub SetGroupBox7(e As Object, o As Object)
        DirectCast(e, BaseWeather).GroupBox7 = DirectCast(o, GroupBox)
    End Sub

    Friend Shared Sub SetChkMTW(e As Object, o As Object)
        DirectCast(e, BaseWeather).chkMTW = DirectCast(o, CheckBox)
    End Sub

    ''' <summary>
    ''' chkVWT is a WithEvents field, so assigning it rewires UpdateWindOptionsState to the new box.
    ''' </summary>
    Friend Shared Sub SetChkVWT(e As Object, o As Object)
        DirectCast(e, BaseWeather).chkVWT = DirectCast(o, CheckBox)
    End Sub

    ''' <summary>
    ''' chkVWR is a WithEvents field, so assigning it rewires UpdateLinkToHeadingState to the new
    ''' box.
    ''' </summary>
    Friend Shared Sub SetChkVWR(e As Object, o As Object)
        DirectCast(e, BaseWeather).chkVWR = DirectCast(o, CheckBox)
    End Sub

    ''' <summary>
    ''' chkMWV is a WithEvents field, so assigning it rewires OnStartStopClicked to the new box.
    ''' </summary>
    Friend Shared Sub SetChkMWV(e As Object, o As Object)
        DirectCast(e, BaseWeather).chkMWV = DirectCast(o, CheckBox)
    End Sub

    Friend Shared Sub SetChkMWD(e As Object, o As Object)
        DirectCast(e, BaseWeather).chkMWD = DirectCast(o, CheckBox)
    End Sub

    Friend Shared Sub SetGroupBox6(e As Object, o As Object)
        DirectCast(e, BaseWeather).GroupBox6 = DirectCast(o, GroupBox)
    End Sub

    ''' <summary>
    ''' Stores the value into the strP field. Because strP is a TextBox, any other control type
    ''' fails the cast.
    ''' </summary>
    Friend Shared Sub SetStrP2(e As Object, o As Object)
        DirectCast(e, BaseWeather).strP = DirectCast(o, TextBox)
    End Sub

    ''' <summary>
    ''' optP is a WithEvents field, so assigning it rewires RefreshPanelVisibility to the new radio.
    ''' </summary>
    Friend Shared Sub SetOptP(e As Object, o As Object)
        DirectCast(e, BaseWeather).optP = DirectCast(o, RadioButton)
    End Sub

    Friend Shared Sub SetOptII(e As Object, o As Object)
        DirectCast(e, BaseWeather).optII = DirectCast(o, RadioButton)
    End Sub

    Friend Shared Sub SetOptWI(e As Object, o As Object)
        DirectCast(e, BaseWeather).optWI = DirectCast(o, RadioButton)
    End Sub

    Friend Shared Sub SetChkChecksum(e As Object, o As Object)
        DirectCast(e, BaseWeather).chkChecksum = DirectCast(o, CheckBox)
    End Sub

    ''' <summary>
    ''' Passes the tooltip to SetToolTip3 instead of assigning a field.
    ''' </summary>
    Friend Shared Sub SetToolTip4(e As Object, o As Object)
        DirectCast(e, BaseWeather).SetToolTip3(DirectCast(o, ToolTip))
    End Sub

    Friend Shared Sub SetContextMenuStrip1(e As Object, o As Object)
        DirectCast(e, BaseWeather).ContextMenuStrip1 = DirectCast(o, ContextMenuStrip)
    End Sub

    Friend Shared Sub SetTsFloat(e As Object, o As Object)
        DirectCast(e, BaseWeather).tsFloat = DirectCast(o, ToolStripMenuItem)
    End Sub

    Friend Shared Sub SetTsDock(e As Object, o As Object)
        DirectCast(e, BaseWeather).tsDock = DirectCast(o, ToolStripMenuItem)
    End Sub

    Friend Shared Sub SetToolStripSeparator1(e As Object, o As Object)
        DirectCast(e, BaseWeather).ToolStripSeparator1 = DirectCast(o, ToolStripSeparator)
    End Sub

    Friend Shared Sub SetTsClose(e As Object, o As Object)
        DirectCast(e, BaseWeather).tsClose = DirectCast(o, ToolStripMenuItem)
    End Sub

    ''' <summary>
    ''' The getters return the stored field typed as Object, so callers must cast the result back
    ''' before using control members.
    ''' </summary>
    Friend Shared Function GetGroupBox1(e As Object) As Object
        Return DirectCast(e, BaseWeather).GroupBox1
    End Function

    ''' <summary>
    ''' Calls SuspendLayout on any Control. Layout logic on that control stays deferred until
    ''' ResumeLayout is called on the same control.
    ''' </summary>
    Friend Shared Sub SuspendControlLayout(e As Object)
        DirectCast(e, Control).SuspendLayout()
    End Sub

    ''' <summary>
    ''' Returns grpLinkToHeading, the group whose visibility the VWR and VWT handlers control.
    ''' </summary>
    Friend Shared Function GetGrpLinkToHeading(e As Object) As Object
        Return DirectCast(e, BaseWeather).grpLinkToHeading
    End Function

    Friend Shared Function GetGroupBox5(e As Object) As Object
        Return DirectCast(e, BaseWeather).GroupBox5
    End Function

    Friend Shared Function GetUdWaterTemperature(e As Object) As Object
        Return DirectCast(e, BaseWeather).udWaterTemperature
    End Function

    ''' <summary>
    ''' Starts batch initialization on a component that implements ISupportInitialize, such as
    ''' NumericUpDown. Property changes made before the matching EndInit are applied together when
    ''' EndInit runs.
    ''' </summary>
    Friend Shared Sub BeginInitialize(e As Object)
        DirectCast(e, System.ComponentModel.ISupportInitialize).BeginInit()
    End Sub

    Friend Shared Function GetGroupBox4(e As Object) As Object
        Return DirectCast(e, BaseWeather).GroupBox4
    End Function

End Class
