' Gives code that holds the document and its controls only as Object a set of shared, non-inlined
' entry points for building and reading a BaseRadar's controls. Each setter casts its first
' argument to BaseRadar and its second to one exact control type, then stores it in the matching
' field; each getter casts and returns a field as Object. The generic helpers near the end work on
' any Control: they suspend layout, begin component initialization, fetch a Controls collection,
' add a child to it, and set location, name, size, tab index, tab stop and text. A caller can take
' a control from a getter, set its properties, then pass GetControls of the parent and the child
' to AddControl to place it.
Imports System.Runtime.CompilerServices

Partial Class BaseRadar
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Every accessor is Shared and takes the form as Object, so calling it needs no typed
    ''' reference. NoInlining keeps each one a real call that the JIT does not fold into its caller.
    ''' DirectCast follows inheritance only and never converts, so a wrong type raises
    ''' InvalidCastException.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetBtnStop(e As Object, o As Object)
        ' A Nothing o passes DirectCast unchanged and clears the field; a Nothing e raises
        ' NullReferenceException when the field is accessed.
        DirectCast(e, BaseRadar).btnStop = DirectCast(o, System.Windows.Forms.Button)
    End Sub

    ''' <summary>
    ''' The object must be a Label or derive from it; any other control type fails the cast before
    ''' the field is touched.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel11(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label11 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    ''' <summary>
    ''' GetTbInterval further down reads this same field, so whatever is stored here is what that
    ''' getter hands back.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTbInterval(e As Object, o As Object)
        DirectCast(e, BaseRadar).tbInterval = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel100(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label100 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    ''' <summary>
    ''' This follows the same pattern as the other Label setters: nothing is created, and the
    ''' instance passed in becomes the field's value.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLblPortParameters(e As Object, o As Object)
        DirectCast(e, BaseRadar).lblPortParameters = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    ''' <summary>
    ''' This is a separate field from btnStop above; each button must be stored through its own
    ''' setter.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetBtnStart(e As Object, o As Object)
        DirectCast(e, BaseRadar).btnStart = DirectCast(o, System.Windows.Forms.Button)
    End Sub

    ''' <summary>
    ''' Any ComboBox subclass is accepted because DirectCast allows derived types.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCmbSelectedPort(e As Object, o As Object)
        DirectCast(e, BaseRadar).cmbSelectedPort = DirectCast(o, System.Windows.Forms.ComboBox)
    End Sub

    ''' <summary>
    ''' GetGroupBox1 returns this same field, so a container stored here can later be fed to
    ''' GetControls to receive children.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetGroupBox1(e As Object, o As Object)
        DirectCast(e, BaseRadar).GroupBox1 = DirectCast(o, System.Windows.Forms.GroupBox)
    End Sub

    ''' <summary>
    ''' GetGrpOwnVessel returns the reference stored here.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetGrpOwnVessel(e As Object, o As Object)
        DirectCast(e, BaseRadar).grpOwnVessel = DirectCast(o, System.Windows.Forms.GroupBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel25(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label25 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    ''' <summary>
    ''' GetUdOwnDrift reads this field back, which lets a caller store the NumericUpDown and then
    ''' reach it again for BeginInitialization.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetUdOwnDrift(e As Object, o As Object)
        DirectCast(e, BaseRadar).udOwnDrift = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel24(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label24 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    ''' <summary>
    ''' GetUdOwnSet further down returns the same field.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetUdOwnSet(e As Object, o As Object)
        DirectCast(e, BaseRadar).udOwnSet = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel23(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label23 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel22(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label22 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    ''' <summary>
    ''' This combo box and the next two share one ComboBox cast; mixing up which setter receives
    ''' which instance puts it in the wrong field without any error.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCmbOwnVesselSpeedRef(e As Object, o As Object)
        DirectCast(e, BaseRadar).cmbOwnVesselSpeedRef = DirectCast(o, System.Windows.Forms.ComboBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCmbOwnVesselCourseRef(e As Object, o As Object)
        DirectCast(e, BaseRadar).cmbOwnVesselCourseRef = DirectCast(o, System.Windows.Forms.ComboBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCmbOwnVesselGps(e As Object, o As Object)
        DirectCast(e, BaseRadar).cmbOwnVesselGPS = DirectCast(o, System.Windows.Forms.ComboBox)
    End Sub

    ''' <summary>
    ''' The object must be a CheckBox; a RadioButton also derives from ButtonBase but would fail
    ''' this cast.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetChkOwnVesselLinkGps(e As Object, o As Object)
        DirectCast(e, BaseRadar).chkOwnVesselLinkGPS = DirectCast(o, System.Windows.Forms.CheckBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel21(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label21 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    ''' <summary>
    ''' GetUdOwnSpeed and GetUdOwnCourse are the matching readers for this field and the one set
    ''' just below.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetUdOwnSpeed(e As Object, o As Object)
        DirectCast(e, BaseRadar).udOwnSpeed = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel20(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label20 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetUdOwnCourse(e As Object, o As Object)
        DirectCast(e, BaseRadar).udOwnCourse = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    ''' <summary>
    ''' A MaskedTextBox is required here. A plain TextBox fails, since both derive only from
    ''' TextBoxBase.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetOwnVesselDegreesInputBox2(e As Object, o As Object)
        DirectCast(e, BaseRadar).OwnVesselDegreesInputBox2 = DirectCast(o, System.Windows.Forms.MaskedTextBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetOwnVesselDegreesInputBox1(e As Object, o As Object)
        DirectCast(e, BaseRadar).OwnVesselDegreesInputBox1 = DirectCast(o, System.Windows.Forms.MaskedTextBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel12(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label12 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel19(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label19 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    ''' <summary>
    ''' GetGroupBox3 returns this field.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetGroupBox3(e As Object, o As Object)
        DirectCast(e, BaseRadar).GroupBox3 = DirectCast(o, System.Windows.Forms.GroupBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel4(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label4 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    ''' <summary>
    ''' A TextBox is required; a MaskedTextBox would fail this cast because it derives from
    ''' TextBoxBase, not TextBox.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTbLabel(e As Object, o As Object)
        DirectCast(e, BaseRadar).tbLabel = DirectCast(o, System.Windows.Forms.TextBox)
    End Sub

    ''' <summary>
    ''' This field is distinct from cmbOwnVesselGPS, which SetCmbOwnVesselGps fills.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCmbGps(e As Object, o As Object)
        DirectCast(e, BaseRadar).cmbGPS = DirectCast(o, System.Windows.Forms.ComboBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetChkLinkGps(e As Object, o As Object)
        DirectCast(e, BaseRadar).chkLinkGPS = DirectCast(o, System.Windows.Forms.CheckBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel18(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label18 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    ''' <summary>
    ''' This field is distinct from cmbHeadingStatus, which is only read further down.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCmbStatus(e As Object, o As Object)
        DirectCast(e, BaseRadar).cmbStatus = DirectCast(o, System.Windows.Forms.ComboBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel7(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label7 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCmbType(e As Object, o As Object)
        DirectCast(e, BaseRadar).cmbType = DirectCast(o, System.Windows.Forms.ComboBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel17(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label17 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel16(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label16 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    ''' <summary>
    ''' This setter and the next one fill two distinct ComboBox fields with identical casts.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCmbCourse(e As Object, o As Object)
        DirectCast(e, BaseRadar).cmbCourse = DirectCast(o, System.Windows.Forms.ComboBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCmbBearing(e As Object, o As Object)
        DirectCast(e, BaseRadar).cmbBearing = DirectCast(o, System.Windows.Forms.ComboBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel14(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label14 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel15(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label15 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    ''' <summary>
    ''' GetUdSpeed, GetUdDistance, GetUdCourse and GetUdBearing are the readers for this setter and
    ''' its neighbours.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetUdSpeed(e As Object, o As Object)
        DirectCast(e, BaseRadar).udSpeed = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetUdDistance(e As Object, o As Object)
        DirectCast(e, BaseRadar).udDistance = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel13(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label13 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel10(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label10 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetUdCourse(e As Object, o As Object)
        DirectCast(e, BaseRadar).udCourse = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetUdBearing(e As Object, o As Object)
        DirectCast(e, BaseRadar).udBearing = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel9(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label9 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel8(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label8 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    ''' <summary>
    ''' GetUdCpaTime and GetUdCpaDistance return this field and the next.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetUdCpaTime(e As Object, o As Object)
        DirectCast(e, BaseRadar).udCPATime = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetUdCpaDistance(e As Object, o As Object)
        DirectCast(e, BaseRadar).udCPADistance = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    ''' <summary>
    ''' The object must be a CheckBox or a subclass of one.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetChkReferenceTarget(e As Object, o As Object)
        DirectCast(e, BaseRadar).chkReferenceTarget = DirectCast(o, System.Windows.Forms.CheckBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel5(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label5 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    ''' <summary>
    ''' The object must be a TextBox, as in SetTbLabel.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTbName(e As Object, o As Object)
        DirectCast(e, BaseRadar).tbName = DirectCast(o, System.Windows.Forms.TextBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel3(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label3 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    ''' <summary>
    ''' GetUdTargetNumber returns this field.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetUdTargetNumber(e As Object, o As Object)
        DirectCast(e, BaseRadar).udTargetNumber = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    ''' <summary>
    ''' This setter and the next take a MaskedTextBox for fields that are separate from the two
    ''' OwnVesselDegreesInputBox fields.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDegreesInputBox2(e As Object, o As Object)
        DirectCast(e, BaseRadar).DegreesInputBox2 = DirectCast(o, System.Windows.Forms.MaskedTextBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDegreesInputBox1(e As Object, o As Object)
        DirectCast(e, BaseRadar).DegreesInputBox1 = DirectCast(o, System.Windows.Forms.MaskedTextBox)
    End Sub

    ''' <summary>
    ''' GetUdUtcOffset returns this field.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetUdUtcOffset(e As Object, o As Object)
        DirectCast(e, BaseRadar).udUTCOffset = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    ''' <summary>
    ''' DateTimePicker is the only non-NumericUpDown value control in this file.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDtpUtc(e As Object, o As Object)
        DirectCast(e, BaseRadar).dtpUTC = DirectCast(o, System.Windows.Forms.DateTimePicker)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel2(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label2 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel1(e As Object, o As Object)
        DirectCast(e, BaseRadar).Label1 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    ''' <summary>
    ''' ContextMenuStrip derives from Control, but the menu items stored below derive from
    ''' ToolStripItem, so they cannot go through AddControl.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetContextMenuStrip1(e As Object, o As Object)
        DirectCast(e, BaseRadar).ContextMenuStrip1 = DirectCast(o, System.Windows.Forms.ContextMenuStrip)
    End Sub

    ''' <summary>
    ''' A ToolStripMenuItem is required; the separator setter below takes the separate
    ''' ToolStripSeparator type.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTsFloat(e As Object, o As Object)
        DirectCast(e, BaseRadar).tsFloat = DirectCast(o, System.Windows.Forms.ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTsDock(e As Object, o As Object)
        DirectCast(e, BaseRadar).tsDock = DirectCast(o, System.Windows.Forms.ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripSeparator1(e As Object, o As Object)
        DirectCast(e, BaseRadar).ToolStripSeparator1 = DirectCast(o, System.Windows.Forms.ToolStripSeparator)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTsClose(e As Object, o As Object)
        DirectCast(e, BaseRadar).tsClose = DirectCast(o, System.Windows.Forms.ToolStripMenuItem)
    End Sub

    ''' <summary>
    ''' Unlike the other setters, this one does not assign a field directly. It hands the cast
    ''' ToolTip to the instance's SetToolTip1, so that method's behaviour decides what is kept.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolTip(e As Object, o As Object)
        DirectCast(e, BaseRadar).SetToolTip1(DirectCast(o, System.Windows.Forms.ToolTip))
    End Sub

    ''' <summary>
    ''' Each getter returns its field typed as Object; the caller must cast the result back, or pass
    ''' it to a helper that does.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGroupBox2(e As Object) As Object
        Return DirectCast(e, BaseRadar).GroupBox2
    End Function

    ''' <summary>
    ''' This needs only a Control, not a BaseRadar, so it works on any child. SuspendLayout raises
    ''' the control's suspend count, and layout stays deferred until matching ResumeLayout calls
    ''' bring the count back to zero.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SuspendControlLayout(e As Object)
        DirectCast(e, System.Windows.Forms.Control).SuspendLayout()
    End Sub

    ''' <summary>
    ''' This getter and the next return GroupBox7 and GroupBox6 as Object.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGroupBox7(e As Object) As Object
        Return DirectCast(e, BaseRadar).GroupBox7
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGroupBox6(e As Object) As Object
        Return DirectCast(e, BaseRadar).GroupBox6
    End Function

    ''' <summary>
    ''' This returns the same field that SetTbInterval assigns.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTbInterval(e As Object) As Object
        Return DirectCast(e, BaseRadar).tbInterval
    End Function

    ''' <summary>
    ''' The argument must implement ISupportInitialize, which NumericUpDown does. For example,
    ''' outside initialization, setting Value to 360 while Maximum is still its default of 100
    ''' throws ArgumentOutOfRangeException. Between BeginInit and EndInit that range check is held
    ''' back, so properties can be set in any order.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub BeginInitialization(e As Object)
        DirectCast(e, System.ComponentModel.ISupportInitialize).BeginInit()
    End Sub

    ''' <summary>
    ''' The getters from here through GetUdUtcOffset mirror earlier setters and read back the
    ''' references those setters stored.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGroupBox1(e As Object) As Object
        Return DirectCast(e, BaseRadar).GroupBox1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGrpOwnVessel(e As Object) As Object
        Return DirectCast(e, BaseRadar).grpOwnVessel
    End Function

    ''' <summary>
    ''' Because the result is typed as Object, it can go straight into BeginInitialization or the
    ''' Control helpers without an intermediate cast.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdOwnDrift(e As Object) As Object
        Return DirectCast(e, BaseRadar).udOwnDrift
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdOwnSet(e As Object) As Object
        Return DirectCast(e, BaseRadar).udOwnSet
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdOwnSpeed(e As Object) As Object
        Return DirectCast(e, BaseRadar).udOwnSpeed
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdOwnCourse(e As Object) As Object
        Return DirectCast(e, BaseRadar).udOwnCourse
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGroupBox3(e As Object) As Object
        Return DirectCast(e, BaseRadar).GroupBox3
    End Function

    ''' <summary>
    ''' A Nothing field comes back as Nothing; the failure only appears when a later helper casts or
    ''' dereferences it.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdSpeed(e As Object) As Object
        Return DirectCast(e, BaseRadar).udSpeed
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdDistance(e As Object) As Object
        Return DirectCast(e, BaseRadar).udDistance
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdCourse(e As Object) As Object
        Return DirectCast(e, BaseRadar).udCourse
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdBearing(e As Object) As Object
        Return DirectCast(e, BaseRadar).udBearing
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdCpaTime(e As Object) As Object
        Return DirectCast(e, BaseRadar).udCPATime
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdCpaDistance(e As Object) As Object
        Return DirectCast(e, BaseRadar).udCPADistance
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdTargetNumber(e As Object) As Object
        Return DirectCast(e, BaseRadar).udTargetNumber
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetUdUtcOffset(e As Object) As Object
        Return DirectCast(e, BaseRadar).udUTCOffset
    End Function

    ''' <summary>
    ''' This reads back the field that SetContextMenuStrip1 assigns.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetContextMenuStrip1(e As Object) As Object
        Return DirectCast(e, BaseRadar).ContextMenuStrip1
    End Function

    ''' <summary>
    ''' This has the same body as SuspendControlLayout, so either one can be used on any Control.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SuspendOwnerLayout(e As Object)
        DirectCast(e, System.Windows.Forms.Control).SuspendLayout()
    End Sub

    ''' <summary>
    ''' This returns the ControlCollection as Object, which is exactly the first argument AddControl
    ''' expects.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetControls(e As Object) As Object
        Return DirectCast(e, System.Windows.Forms.Control).Controls
    End Function

    ''' <summary>
    ''' For example, AddControl(GetControls(GetGroupBox1(form)), label) places label inside
    ''' GroupBox1. Add also sets the child's Parent, which removes the child from any container it
    ''' was in before.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AddControl(e As Object, o As Object)
        DirectCast(e, System.Windows.Forms.Control.ControlCollection).Add(DirectCast(o, System.Windows.Forms.Control))
    End Sub

    ''' <summary>
    ''' The getters from here to the end return fields that no setter in this class assigns.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkChecksum(e As Object) As Object
        Return DirectCast(e, BaseRadar).chkChecksum
    End Function

    ''' <summary>
    ''' Point is a structure passed by value, so the property receives its own copy. The coordinates
    ''' are relative to the parent's client area.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLocation(e As Object, o As System.Drawing.Point)
        DirectCast(e, System.Windows.Forms.Control).Location = o
    End Sub

    ''' <summary>
    ''' o must already be a String; a boxed number raises InvalidCastException rather than being
    ''' converted to text.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetName(e As Object, o As Object)
        DirectCast(e, System.Windows.Forms.Control).Name = DirectCast(o, String)
    End Sub

    ''' <summary>
    ''' Size is passed by value, like Point in SetLocation.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSize(e As Object, o As System.Drawing.Size)
        DirectCast(e, System.Windows.Forms.Control).Size = o
    End Sub

    ''' <summary>
    ''' This works on any Control. TabIndex orders keyboard focus among controls that share the same
    ''' parent.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTabIndex(e As Object, o As Integer)
        DirectCast(e, System.Windows.Forms.Control).TabIndex = o
    End Sub

    ''' <summary>
    ''' This casts to GroupBox, not Control. Passing any other control raises InvalidCastException,
    ''' even though Control also has a TabStop property.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTabStop(e As Object, o As Boolean)
        DirectCast(e, System.Windows.Forms.GroupBox).TabStop = o
    End Sub

    ''' <summary>
    ''' This is also limited to GroupBox, and o must be a String. A Label or CheckBox passed as e
    ''' fails the cast.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetText(e As Object, o As Object)
        DirectCast(e, System.Windows.Forms.GroupBox).Text = DirectCast(o, String)
    End Sub

    ''' <summary>
    ''' Like the other getters, this one returns the field as Object for the caller to cast back.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkTlb(e As Object) As Object
        Return DirectCast(e, BaseRadar).chkTLB
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCmbHeadingStatus(e As Object) As Object
        Return DirectCast(e, BaseRadar).cmbHeadingStatus
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLblStatus(e As Object) As Object
        Return DirectCast(e, BaseRadar).lblStatus
    End Function

    ''' <summary>
    ''' This and the next two getters return the chkOSD, chkTTM and chkTLL fields as Object.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkOsd(e As Object) As Object
        Return DirectCast(e, BaseRadar).chkOSD
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkTtm(e As Object) As Object
        Return DirectCast(e, BaseRadar).chkTTM
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChkTll(e As Object) As Object
        Return DirectCast(e, BaseRadar).chkTLL
    End Function

End Class
