' Lets code that holds a BaseAttitude only as Object build and wire up its form through Shared
' routines that each take the target first and cast it with DirectCast. The setters store a
' freshly created control into the matching field, the getters hand that same field back as
' Object, and the helpers at the end set single properties on any Control, GroupBox or Label. The
' usual order is to create a control and store it with its setter, then read it back with its
' getter and feed it to the property helpers. A getter called before its setter returns whatever
' the field already held. No routine catches errors: an argument of the wrong type raises
' InvalidCastException, and a Nothing target raises NullReferenceException when a member is used
' on it.
Imports System.Net.Sockets
Imports VB = Microsoft.VisualBasic
Imports System.Data.SqlClient
Imports TD.SandDock

Partial Public Class BaseAttitude
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Both arguments are Object, so the types are checked only at run time: e must be a
    ''' BaseAttitude and o a CheckBox, or DirectCast throws InvalidCastException. Passing o =
    ''' Nothing does not fail; it stores Nothing in the field. Every setter below follows this same
    ''' pattern with its own control type.
    ''' </summary>
    Friend Shared Sub SetChkChecksum(e As Object, o As Object)
        DirectCast(e, BaseAttitude).chkChecksum = DirectCast(o, System.Windows.Forms.CheckBox)
    End Sub

    ''' <summary>
    ''' o must be a TextBox; a MaskedTextBox would also cast because it derives from TextBoxBase,
    ''' not TextBox, so it would fail here.
    ''' </summary>
    Friend Shared Sub SetTbTag(e As Object, o As Object)
        DirectCast(e, BaseAttitude).tbTag = DirectCast(o, System.Windows.Forms.TextBox)
    End Sub

    Friend Shared Sub SetLabel12(e As Object, o As Object)
        DirectCast(e, BaseAttitude).Label12 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    Friend Shared Sub SetBtnStop(e As Object, o As Object)
        DirectCast(e, BaseAttitude).btnStop = DirectCast(o, System.Windows.Forms.Button)
    End Sub

    Friend Shared Sub SetLabel11(e As Object, o As Object)
        DirectCast(e, BaseAttitude).Label11 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    ''' <summary>
    ''' Despite the tb prefix, this field is a NumericUpDown, so passing a TextBox here throws
    ''' InvalidCastException.
    ''' </summary>
    Friend Shared Sub SetTbInterval(e As Object, o As Object)
        DirectCast(e, BaseAttitude).tbInterval = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    Friend Shared Sub SetLblPortParameters(e As Object, o As Object)
        DirectCast(e, BaseAttitude).lblPortParameters = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    Friend Shared Sub SetLabel100(e As Object, o As Object)
        DirectCast(e, BaseAttitude).Label100 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    Friend Shared Sub SetBtnStart(e As Object, o As Object)
        DirectCast(e, BaseAttitude).btnStart = DirectCast(o, System.Windows.Forms.Button)
    End Sub

    ''' <summary>
    ''' The stored ComboBox is the same object that any later read of cmbSelectedPort returns, so it
    ''' must be the instance that was actually added to the form.
    ''' </summary>
    Friend Shared Sub SetCmbSelectedPort(e As Object, o As Object)
        DirectCast(e, BaseAttitude).cmbSelectedPort = DirectCast(o, System.Windows.Forms.ComboBox)
    End Sub

    Friend Shared Sub SetGroupBox1(e As Object, o As Object)
        DirectCast(e, BaseAttitude).GroupBox1 = DirectCast(o, System.Windows.Forms.GroupBox)
    End Sub

    Friend Shared Sub SetGrpHeading(e As Object, o As Object)
        DirectCast(e, BaseAttitude).grpHeading = DirectCast(o, System.Windows.Forms.GroupBox)
    End Sub

    Friend Shared Sub SetCmbAvailableHeadings(e As Object, o As Object)
        DirectCast(e, BaseAttitude).cmbAvailableHeadings = DirectCast(o, System.Windows.Forms.ComboBox)
    End Sub

    Friend Shared Sub SetChkDynamic(e As Object, o As Object)
        DirectCast(e, BaseAttitude).chkDynamic = DirectCast(o, System.Windows.Forms.CheckBox)
    End Sub

    Friend Shared Sub SetGrpManufacturer(e As Object, o As Object)
        DirectCast(e, BaseAttitude).grpManufacturer = DirectCast(o, System.Windows.Forms.GroupBox)
    End Sub

    Friend Shared Sub SetCmbManufacturer(e As Object, o As Object)
        DirectCast(e, BaseAttitude).cmbManufacturer = DirectCast(o, System.Windows.Forms.ComboBox)
    End Sub

    Friend Shared Sub SetGroupBox9(e As Object, o As Object)
        DirectCast(e, BaseAttitude).GroupBox9 = DirectCast(o, System.Windows.Forms.GroupBox)
    End Sub

    Friend Shared Sub SetLabel1(e As Object, o As Object)
        DirectCast(e, BaseAttitude).Label1 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    ''' <summary>
    ''' udHeading takes a NumericUpDown; GetUdHeading further down returns this same object for
    ''' layout and property calls.
    ''' </summary>
    Friend Shared Sub SetUdHeading(e As Object, o As Object)
        DirectCast(e, BaseAttitude).udHeading = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    Friend Shared Sub SetLblStatus(e As Object, o As Object)
        DirectCast(e, BaseAttitude).lblStatus = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    Friend Shared Sub SetCmbStatus(e As Object, o As Object)
        DirectCast(e, BaseAttitude).cmbStatus = DirectCast(o, System.Windows.Forms.ComboBox)
    End Sub

    Friend Shared Sub SetLblGPSposmode(e As Object, o As Object)
        DirectCast(e, BaseAttitude).lblGPSposmode = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    Friend Shared Sub SetCmbGPSPosMode(e As Object, o As Object)
        DirectCast(e, BaseAttitude).cmbGPSPosMode = DirectCast(o, System.Windows.Forms.ComboBox)
    End Sub

    Friend Shared Sub SetLblIMOstatus(e As Object, o As Object)
        DirectCast(e, BaseAttitude).lblIMOstatus = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    ''' <summary>
    ''' The field and type here are cmbIMUStatus and ComboBox, while the neighbouring label setter
    ''' uses the name lblIMOstatus; each routine writes only the field it names.
    ''' </summary>
    Friend Shared Sub SetCmbIMUStatus(e As Object, o As Object)
        DirectCast(e, BaseAttitude).cmbIMUStatus = DirectCast(o, System.Windows.Forms.ComboBox)
    End Sub

    Friend Shared Sub SetGroupBox10(e As Object, o As Object)
        DirectCast(e, BaseAttitude).GroupBox10 = DirectCast(o, System.Windows.Forms.GroupBox)
    End Sub

    Friend Shared Sub SetGroupBox11(e As Object, o As Object)
        DirectCast(e, BaseAttitude).GroupBox11 = DirectCast(o, System.Windows.Forms.GroupBox)
    End Sub

    Friend Shared Sub SetLabel7(e As Object, o As Object)
        DirectCast(e, BaseAttitude).Label7 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    Friend Shared Sub SetLabel6(e As Object, o As Object)
        DirectCast(e, BaseAttitude).Label6 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    Friend Shared Sub SetLabel5(e As Object, o As Object)
        DirectCast(e, BaseAttitude).Label5 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    Friend Shared Sub SetLabel4(e As Object, o As Object)
        DirectCast(e, BaseAttitude).Label4 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    Friend Shared Sub SetLabel3(e As Object, o As Object)
        DirectCast(e, BaseAttitude).Label3 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    Friend Shared Sub SetLabel2(e As Object, o As Object)
        DirectCast(e, BaseAttitude).Label2 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    Friend Shared Sub SetLabel13(e As Object, o As Object)
        DirectCast(e, BaseAttitude).Label13 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    Friend Shared Sub SetLabel10(e As Object, o As Object)
        DirectCast(e, BaseAttitude).Label10 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    ''' <summary>
    ''' The chkSim setters and the udSim setters after them each store one control, and each is read
    ''' back by its own GetUdSim getter further down.
    ''' </summary>
    Friend Shared Sub SetChkSimHeave(e As Object, o As Object)
        DirectCast(e, BaseAttitude).chkSimHeave = DirectCast(o, System.Windows.Forms.CheckBox)
    End Sub

    Friend Shared Sub SetChkSimPitch(e As Object, o As Object)
        DirectCast(e, BaseAttitude).chkSimPitch = DirectCast(o, System.Windows.Forms.CheckBox)
    End Sub

    Friend Shared Sub SetLabel8(e As Object, o As Object)
        DirectCast(e, BaseAttitude).Label8 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    Friend Shared Sub SetChkSimRoll(e As Object, o As Object)
        DirectCast(e, BaseAttitude).chkSimRoll = DirectCast(o, System.Windows.Forms.CheckBox)
    End Sub

    Friend Shared Sub SetUdSimHeaveMeters(e As Object, o As Object)
        DirectCast(e, BaseAttitude).udSimHeaveMeters = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    Friend Shared Sub SetUdSimHeave(e As Object, o As Object)
        DirectCast(e, BaseAttitude).udSimHeave = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    Friend Shared Sub SetUdSimPitchTime(e As Object, o As Object)
        DirectCast(e, BaseAttitude).udSimPitchTime = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    Friend Shared Sub SetUdSimPitch(e As Object, o As Object)
        DirectCast(e, BaseAttitude).udSimPitch = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    Friend Shared Sub SetUdSimRollTime(e As Object, o As Object)
        DirectCast(e, BaseAttitude).udSimRollTime = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    Friend Shared Sub SetUdSimRoll(e As Object, o As Object)
        DirectCast(e, BaseAttitude).udSimRoll = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    Friend Shared Sub SetLblHeadingVar(e As Object, o As Object)
        DirectCast(e, BaseAttitude).lblHeadingVar = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    ''' <summary>
    ''' The three accuracy NumericUpDowns (heave, pitch, roll) each have a matching label setter and
    ''' a getter further down that returns the same field.
    ''' </summary>
    Friend Shared Sub SetUdHeaveAccuracy(e As Object, o As Object)
        DirectCast(e, BaseAttitude).udHeaveAccuracy = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    Friend Shared Sub SetLblPitchVar(e As Object, o As Object)
        DirectCast(e, BaseAttitude).lblPitchVar = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    Friend Shared Sub SetUdPitchAccuracy(e As Object, o As Object)
        DirectCast(e, BaseAttitude).udPitchAccuracy = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    Friend Shared Sub SetLblRollVar(e As Object, o As Object)
        DirectCast(e, BaseAttitude).lblRollVar = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    Friend Shared Sub SetUdRollAccuracy(e As Object, o As Object)
        DirectCast(e, BaseAttitude).udRollAccuracy = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    Friend Shared Sub SetLblHeave(e As Object, o As Object)
        DirectCast(e, BaseAttitude).lblHeave = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    Friend Shared Sub SetUdHeave(e As Object, o As Object)
        DirectCast(e, BaseAttitude).udHeave = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    Friend Shared Sub SetLblPitch(e As Object, o As Object)
        DirectCast(e, BaseAttitude).lblPitch = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    Friend Shared Sub SetUdPitch(e As Object, o As Object)
        DirectCast(e, BaseAttitude).udPitch = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    Friend Shared Sub SetLblRoll(e As Object, o As Object)
        DirectCast(e, BaseAttitude).lblRoll = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    Friend Shared Sub SetUdRoll(e As Object, o As Object)
        DirectCast(e, BaseAttitude).udRoll = DirectCast(o, System.Windows.Forms.NumericUpDown)
    End Sub

    ''' <summary>
    ''' Unlike the other setters, this one passes the ToolTip to the instance method SetToolTip1
    ''' instead of assigning a field directly, so whatever that method does runs as part of the
    ''' call.
    ''' </summary>
    Friend Shared Sub AssignToolTip1(e As Object, o As Object)
        DirectCast(e, BaseAttitude).SetToolTip1(DirectCast(o, System.Windows.Forms.ToolTip))
    End Sub

    ''' <summary>
    ''' The ContextMenuStrip and the tsFloat, tsDock, ToolStripSeparator1 and tsClose items that
    ''' follow are stored separately. Any link between the menu and its items is made elsewhere, not
    ''' by these setters.
    ''' </summary>
    Friend Shared Sub SetContextMenuStrip1(e As Object, o As Object)
        DirectCast(e, BaseAttitude).ContextMenuStrip1 = DirectCast(o, System.Windows.Forms.ContextMenuStrip)
    End Sub

    Friend Shared Sub SetTsFloat(e As Object, o As Object)
        DirectCast(e, BaseAttitude).tsFloat = DirectCast(o, System.Windows.Forms.ToolStripMenuItem)
    End Sub

    Friend Shared Sub SetTsDock(e As Object, o As Object)
        DirectCast(e, BaseAttitude).tsDock = DirectCast(o, System.Windows.Forms.ToolStripMenuItem)
    End Sub

    Friend Shared Sub SetToolStripSeparator1(e As Object, o As Object)
        DirectCast(e, BaseAttitude).ToolStripSeparator1 = DirectCast(o, System.Windows.Forms.ToolStripSeparator)
    End Sub

    Friend Shared Sub SetTsClose(e As Object, o As Object)
        DirectCast(e, BaseAttitude).tsClose = DirectCast(o, System.Windows.Forms.ToolStripMenuItem)
    End Sub

    ''' <summary>
    ''' Like every getter here, this returns the field typed as Object. The caller must cast it back
    ''' or pass it as e into one of the property helpers below, which recast it to Control or
    ''' GroupBox.
    ''' </summary>
    Friend Shared Function GetGroupBox2(e As Object) As Object
        Return DirectCast(e, BaseAttitude).GroupBox2
    End Function

    ''' <summary>
    ''' Works on any Control, not only BaseAttitude. Layout events for e stay deferred until
    ''' ResumeLayout is called on the same control, so each call should be matched by one later
    ''' call.
    ''' </summary>
    Friend Shared Sub SuspendFirstControlLayout(e As Object)
        DirectCast(e, System.Windows.Forms.Control).SuspendLayout()
    End Sub

    Friend Shared Function GetGrpUpdateRate(e As Object) As Object
        Return DirectCast(e, BaseAttitude).grpUpdateRate
    End Function

    Friend Shared Function GetGroupBox6(e As Object) As Object
        Return DirectCast(e, BaseAttitude).GroupBox6
    End Function

    ''' <summary>
    ''' Returns the NumericUpDown that SetTbInterval stored, for example so it can be passed to
    ''' BeginControlInit.
    ''' </summary>
    Friend Shared Function GetTbInterval(e As Object) As Object
        Return DirectCast(e, BaseAttitude).tbInterval
    End Function

    ''' <summary>
    ''' e must implement ISupportInitialize, as NumericUpDown does; a GroupBox or Label would throw
    ''' InvalidCastException. Until EndInit is called, a NumericUpDown defers checking its value
    ''' against Minimum and Maximum, so those properties can be set in any order.
    ''' </summary>
    Friend Shared Sub BeginControlInit(e As Object)
        DirectCast(e, System.ComponentModel.ISupportInitialize).BeginInit()
    End Sub

    Friend Shared Function GetGroupBox1(e As Object) As Object
        Return DirectCast(e, BaseAttitude).GroupBox1
    End Function

    Friend Shared Function GetGrpHeading(e As Object) As Object
        Return DirectCast(e, BaseAttitude).grpHeading
    End Function

    Friend Shared Function GetGrpManufacturer(e As Object) As Object
        Return DirectCast(e, BaseAttitude).grpManufacturer
    End Function

    Friend Shared Function GetGroupBox9(e As Object) As Object
        Return DirectCast(e, BaseAttitude).GroupBox9
    End Function

    ''' <summary>
    ''' Returns the control stored by SetUdHeading; with no setter call yet, it returns whatever the
    ''' field already held.
    ''' </summary>
    Friend Shared Function GetUdHeading(e As Object) As Object
        Return DirectCast(e, BaseAttitude).udHeading
    End Function

    Friend Shared Function GetGroupBox10(e As Object) As Object
        Return DirectCast(e, BaseAttitude).GroupBox10
    End Function

    Friend Shared Function GetGroupBox11(e As Object) As Object
        Return DirectCast(e, BaseAttitude).GroupBox11
    End Function

    ''' <summary>
    ''' The six udSim getters return the same objects the matching setters stored, so initialization
    ''' calls made through them affect the controls that were stored.
    ''' </summary>
    Friend Shared Function GetUdSimHeaveMeters(e As Object) As Object
        Return DirectCast(e, BaseAttitude).udSimHeaveMeters
    End Function

    Friend Shared Function GetUdSimHeave(e As Object) As Object
        Return DirectCast(e, BaseAttitude).udSimHeave
    End Function

    Friend Shared Function GetUdSimPitchTime(e As Object) As Object
        Return DirectCast(e, BaseAttitude).udSimPitchTime
    End Function

    Friend Shared Function GetUdSimPitch(e As Object) As Object
        Return DirectCast(e, BaseAttitude).udSimPitch
    End Function

    Friend Shared Function GetUdSimRollTime(e As Object) As Object
        Return DirectCast(e, BaseAttitude).udSimRollTime
    End Function

    Friend Shared Function GetUdSimRoll(e As Object) As Object
        Return DirectCast(e, BaseAttitude).udSimRoll
    End Function

    Friend Shared Function GetUdHeaveAccuracy(e As Object) As Object
        Return DirectCast(e, BaseAttitude).udHeaveAccuracy
    End Function

    Friend Shared Function GetUdPitchAccuracy(e As Object) As Object
        Return DirectCast(e, BaseAttitude).udPitchAccuracy
    End Function

    Friend Shared Function GetUdRollAccuracy(e As Object) As Object
        Return DirectCast(e, BaseAttitude).udRollAccuracy
    End Function

    ''' <summary>
    ''' The udHeave, udPitch and udRoll getters pair with SetUdHeave, SetUdPitch and SetUdRoll
    ''' above; together with the accuracy getters they give six NumericUpDowns on which
    ''' BeginControlInit can be called.
    ''' </summary>
    Friend Shared Function GetUdHeave(e As Object) As Object
        Return DirectCast(e, BaseAttitude).udHeave
    End Function

    Friend Shared Function GetUdPitch(e As Object) As Object
        Return DirectCast(e, BaseAttitude).udPitch
    End Function

    Friend Shared Function GetUdRoll(e As Object) As Object
        Return DirectCast(e, BaseAttitude).udRoll
    End Function

    Friend Shared Function GetContextMenuStrip1(e As Object) As Object
        Return DirectCast(e, BaseAttitude).ContextMenuStrip1
    End Function

    ''' <summary>
    ''' Does exactly the same as SuspendFirstControlLayout; either one may be used on any Control.
    ''' </summary>
    Friend Shared Sub SuspendSecondControlLayout(e As Object)
        DirectCast(e, System.Windows.Forms.Control).SuspendLayout()
    End Sub

    ''' <summary>
    ''' Returns the live ControlCollection, not a copy. Passing the result as e to
    ''' AddControlToCollection adds a child to this very control.
    ''' </summary>
    Friend Shared Function GetControlCollection(e As Object) As Object
        Return DirectCast(e, System.Windows.Forms.Control).Controls
    End Function

    ''' <summary>
    ''' e must be a ControlCollection, such as the result of GetControlCollection, and o must be a
    ''' Control. Adding o makes the collection's owner its parent and takes o out of any collection
    ''' it was in before.
    ''' </summary>
    Friend Shared Sub AddControlToCollection(e As Object, o As Object)
        DirectCast(e, System.Windows.Forms.Control.ControlCollection).Add(DirectCast(o, System.Windows.Forms.Control))
    End Sub

    Friend Shared Function GetChkChecksum(e As Object) As Object
        Return DirectCast(e, BaseAttitude).chkChecksum
    End Function

    ''' <summary>
    ''' Point and Size are structures passed by value, so no cast is applied to o; only e is
    ''' checked.
    ''' </summary>
    Friend Shared Sub SetControlLocation(e As Object, o As System.Drawing.Point)
        DirectCast(e, System.Windows.Forms.Control).Location = o
    End Sub

    ''' <summary>
    ''' o must be a String or Nothing. A boxed number or other object throws InvalidCastException
    ''' instead of being converted, because DirectCast does not convert.
    ''' </summary>
    Friend Shared Sub SetControlName(e As Object, o As Object)
        DirectCast(e, System.Windows.Forms.Control).Name = DirectCast(o, String)
    End Sub

    Friend Shared Sub SetControlSize(e As Object, o As System.Drawing.Size)
        DirectCast(e, System.Windows.Forms.Control).Size = o
    End Sub

    ''' <summary>
    ''' Control.TabIndex rejects negative values with ArgumentOutOfRangeException. Two controls
    ''' under the same parent can share an index; ties are then ordered by their place in the
    ''' parent's collection.
    ''' </summary>
    Friend Shared Sub SetControlTabIndex(e As Object, o As Integer)
        DirectCast(e, System.Windows.Forms.Control).TabIndex = o
    End Sub

    ''' <summary>
    ''' Unlike the other property helpers, this casts e to GroupBox, so calling it on any other
    ''' control type throws InvalidCastException.
    ''' </summary>
    Friend Shared Sub SetGroupBoxTabStop(e As Object, o As Boolean)
        DirectCast(e, System.Windows.Forms.GroupBox).TabStop = o
    End Sub

    ''' <summary>
    ''' The same String-only rule as SetControlName applies to o.
    ''' </summary>
    Friend Shared Sub SetGroupBoxText(e As Object, o As Object)
        DirectCast(e, System.Windows.Forms.GroupBox).Text = DirectCast(o, String)
    End Sub

    ''' <summary>
    ''' lblHeaveUpdate, lblPitchUpdate and lblRollUpdate are read here but written by none of the
    ''' setters in this class part, so these getters return whatever the field was given elsewhere.
    ''' </summary>
    Friend Shared Function GetLblHeaveUpdate(e As Object) As Object
        Return DirectCast(e, BaseAttitude).lblHeaveUpdate
    End Function

    Friend Shared Function GetLblPitchUpdate(e As Object) As Object
        Return DirectCast(e, BaseAttitude).lblPitchUpdate
    End Function

    Friend Shared Function GetLblRollUpdate(e As Object) As Object
        Return DirectCast(e, BaseAttitude).lblRollUpdate
    End Function

    ''' <summary>
    ''' Setting Visible to False on a container also hides all of its child controls, without
    ''' changing their own Visible settings.
    ''' </summary>
    Friend Shared Sub SetControlVisible(e As Object, o As Boolean)
        DirectCast(e, System.Windows.Forms.Control).Visible = o
    End Sub

    ''' <summary>
    ''' e must be a Label. With AutoSize True the label resizes itself to fit its text, so a size
    ''' set earlier through SetControlSize can be overridden.
    ''' </summary>
    Friend Shared Sub SetLabelAutoSize(e As Object, o As Boolean)
        DirectCast(e, System.Windows.Forms.Label).AutoSize = o
    End Sub

    ''' <summary>
    ''' strP, optP and optNative are returned as Object like the control getters; the caller must
    ''' cast each one to its declared type before using it.
    ''' </summary>
    Friend Shared Function GetStrP(e As Object) As Object
        Return DirectCast(e, BaseAttitude).strP
    End Function

    Friend Shared Function GetOptP(e As Object) As Object
        Return DirectCast(e, BaseAttitude).optP
    End Function

    Friend Shared Function GetOptNative(e As Object) As Object
        Return DirectCast(e, BaseAttitude).optNative
    End Function

    ''' <summary>
    ''' Disabling a container such as a GroupBox makes every child report Enabled as False until the
    ''' container is enabled again, even though the children's own settings stay unchanged.
    ''' </summary>
    Friend Shared Sub SetControlEnabled(e As Object, o As Boolean)
        DirectCast(e, System.Windows.Forms.Control).Enabled = o
    End Sub
End Class
