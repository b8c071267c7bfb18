' Static helpers that let code holding only Object references read and write the controls of a
' BaseBAM document and set common Windows Forms properties on them. Most field setters cast the
' first argument to BaseBAM and store the second in the matching field, and the field getters
' return that field as Object. The other helpers cast their first argument to a Windows Forms type
' and set one property or call one method. The collection getters return exactly the collection
' types that AddControl, AddComboItems and AddToolStripItems cast to, so a getter's result can be
' passed straight back in. Each cast is a DirectCast, so a wrong runtime type raises
' InvalidCastException, and every helper carries NoInlining, so the JIT keeps each one as a
' separate call.
Imports System.Runtime.CompilerServices

Partial Class BaseBAM
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Stores o in tbTotALF; e must be a BaseBAM and o a TextBox or Nothing. DirectCast of Nothing
    ''' yields Nothing, so passing Nothing clears the field rather than throwing. The other
    ''' Set...Box, label, combo and menu setters follow this pattern for their own fields and types.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTotalAlfBox(e As Object, o As Object)
        DirectCast(e, BaseBAM).tbTotALF = DirectCast(o, System.Windows.Forms.TextBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetEscCountBox(e As Object, o As Object)
        DirectCast(e, BaseBAM).tbEscCount = DirectCast(o, System.Windows.Forms.TextBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetAlertInstBox(e As Object, o As Object)
        DirectCast(e, BaseBAM).tbAlertInst = DirectCast(o, System.Windows.Forms.TextBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetManufacturerBox(e As Object, o As Object)
        DirectCast(e, BaseBAM).tbManufacturer = DirectCast(o, System.Windows.Forms.TextBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetAlertPriBox(e As Object, o As Object)
        DirectCast(e, BaseBAM).tbAlertPri = DirectCast(o, System.Windows.Forms.TextBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTimeBox(e As Object, o As Object)
        DirectCast(e, BaseBAM).tbTime = DirectCast(o, System.Windows.Forms.TextBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSentNoBox(e As Object, o As Object)
        DirectCast(e, BaseBAM).tbSentNo = DirectCast(o, System.Windows.Forms.TextBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetIdentBox(e As Object, o As Object)
        DirectCast(e, BaseBAM).tbIdent = DirectCast(o, System.Windows.Forms.TextBox)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetBamSentencesBox(e As Object, o As Object)
        DirectCast(e, BaseBAM).tbBAMSentences = DirectCast(o, System.Windows.Forms.TextBox)
    End Sub

    ''' <summary>
    ''' Same pattern, but o must be a Button: a TextBox or other control throws InvalidCastException
    ''' even though both derive from Control.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetRespondButton(e As Object, o As Object)
        DirectCast(e, BaseBAM).btnRespond = DirectCast(o, System.Windows.Forms.Button)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel1(e As Object, o As Object)
        DirectCast(e, BaseBAM).Label1 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCommandCombo(e As Object, o As Object)
        DirectCast(e, BaseBAM).cmbCommand = DirectCast(o, System.Windows.Forms.ComboBox)
    End Sub

    ''' <summary>
    ''' Only stores the menu in the field; showing it on right-click also needs SetContextMenuStrip
    ''' to attach it to a control.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetContextMenu(e As Object, o As Object)
        DirectCast(e, BaseBAM).ContextMenuStrip1 = DirectCast(o, System.Windows.Forms.ContextMenuStrip)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetFloatMenuItem(e As Object, o As Object)
        DirectCast(e, BaseBAM).tsFloat = DirectCast(o, System.Windows.Forms.ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDockMenuItem(e As Object, o As Object)
        DirectCast(e, BaseBAM).tsDock = DirectCast(o, System.Windows.Forms.ToolStripMenuItem)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSeparator(e As Object, o As Object)
        DirectCast(e, BaseBAM).ToolStripSeparator1 = DirectCast(o, System.Windows.Forms.ToolStripSeparator)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCloseMenuItem(e As Object, o As Object)
        DirectCast(e, BaseBAM).tsClose = DirectCast(o, System.Windows.Forms.ToolStripMenuItem)
    End Sub

    ''' <summary>
    ''' Unlike its sibling setters, this routes the ToolTip through the form's SetToolTipControl
    ''' method instead of assigning a field, so whatever that method does runs on this call.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolTip(e As Object, o As Object)
        DirectCast(e, BaseBAM).SetToolTipControl(DirectCast(o, System.Windows.Forms.ToolTip))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabel19(e As Object, o As Object)
        DirectCast(e, BaseBAM).Label19 = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetSentencesInStackLabel(e As Object, o As Object)
        DirectCast(e, BaseBAM).lbSentencesinStack = DirectCast(o, System.Windows.Forms.Label)
    End Sub

    ''' <summary>
    ''' Like every field getter here, it returns the form's own control instance typed as Object, so
    ''' property setters applied to the result change the control on the form; it returns Nothing
    ''' while the field is unset.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetIntervalBox(e As Object) As Object
        Return DirectCast(e, BaseBAM).tbInterval
    End Function

    ''' <summary>
    ''' Accepts any component implementing ISupportInitialize, such as NumericUpDown. BeginInit
    ''' holds the component in initialization mode until its EndInit, and for NumericUpDown that
    ''' defers the range check on Value, so Value can be set before Maximum without an exception.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub BeginInitialize(e As Object)
        DirectCast(e, System.ComponentModel.ISupportInitialize).BeginInit()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGroupBox1(e As Object) As Object
        Return DirectCast(e, BaseBAM).GroupBox1
    End Function

    ''' <summary>
    ''' SuspendLayout stops layout logic from running on each child property change until
    ''' ResumeLayout is called on the same control; suspends nest, so each one needs its own resume
    ''' before layout runs again.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SuspendChildLayout(e As Object)
        DirectCast(e, System.Windows.Forms.Control).SuspendLayout()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetGroupBox3(e As Object) As Object
        Return DirectCast(e, BaseBAM).GroupBox3
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetParsedGroup(e As Object) As Object
        Return DirectCast(e, BaseBAM).grpParsed
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetContextMenu(e As Object) As Object
        Return DirectCast(e, BaseBAM).ContextMenuStrip1
    End Function

    ''' <summary>
    ''' Same effect as SuspendChildLayout; works on any Control, whether a group box or the form
    ''' itself.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SuspendGroupLayout(e As Object)
        DirectCast(e, System.Windows.Forms.Control).SuspendLayout()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetChecksumCheckBox(e As Object) As Object
        Return DirectCast(e, BaseBAM).chkChecksum
    End Function

    ''' <summary>
    ''' The cast is to ButtonBase, so CheckBox and RadioButton are accepted too; with AutoSize True
    ''' the control sizes itself to its text, which can replace a size set through SetControlSize.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetAutoSizeButton(e As Object, o As Boolean)
        DirectCast(e, System.Windows.Forms.ButtonBase).AutoSize = o
    End Sub

    ''' <summary>
    ''' Checked and CheckState are two views of one state: Checked True sets CheckState to Checked
    ''' and False sets Unchecked, so when both helpers are used the later call wins. For example,
    ''' Checked True followed by CheckState Indeterminate still reads Checked as True, because
    ''' Indeterminate counts as checked.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckedBox(e As Object, o As Boolean)
        DirectCast(e, System.Windows.Forms.CheckBox).Checked = o
    End Sub

    ''' <summary>
    ''' This is the only helper that can produce Indeterminate; SetCheckedBox can reach only Checked
    ''' or Unchecked.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetCheckState(e As Object, o As System.Windows.Forms.CheckState)
        DirectCast(e, System.Windows.Forms.CheckBox).CheckState = o
    End Sub

    ''' <summary>
    ''' Point is a structure, so the control receives its own value and later changes to the
    ''' caller's variable do not move it.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLocation(e As Object, o As System.Drawing.Point)
        DirectCast(e, System.Windows.Forms.Control).Location = o
    End Sub

    ''' <summary>
    ''' DirectCast does no conversion, so o must already be a String; an Integer throws
    ''' InvalidCastException where CType would convert. Name is the key that ControlCollection.Find
    ''' and the collection's string indexer look up.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetControlName(e As Object, o As Object)
        DirectCast(e, System.Windows.Forms.Control).Name = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetControlSize(e As Object, o As System.Drawing.Size)
        DirectCast(e, System.Windows.Forms.Control).Size = o
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTabIndex(e As Object, o As Integer)
        DirectCast(e, System.Windows.Forms.Control).TabIndex = o
    End Sub

    ''' <summary>
    ''' Casts to ButtonBase, so it sets the caption of buttons and check boxes; labels need
    ''' SetLabelText and group boxes SetGroupText, although all three end up setting Text.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetButtonText(e As Object, o As Object)
        DirectCast(e, System.Windows.Forms.ButtonBase).Text = DirectCast(o, String)
    End Sub

    ''' <summary>
    ''' When True and visual styles are active, the button paints the themed background instead of
    ''' its BackColor.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetVisualStyleBackColor(e As Object, o As Boolean)
        DirectCast(e, System.Windows.Forms.ButtonBase).UseVisualStyleBackColor = o
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDescBox(e As Object) As Object
        Return DirectCast(e, BaseBAM).tbDesc
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabel12(e As Object) As Object
        Return DirectCast(e, BaseBAM).Label12
    End Function

    ''' <summary>
    ''' Same idea as SetAutoSizeButton, cast to Label: an auto-sized label grows to fit its text, so
    ''' a size from SetControlSize is replaced once text is assigned.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabelAutoSize(e As Object, o As Boolean)
        DirectCast(e, System.Windows.Forms.Label).AutoSize = o
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetLabelText(e As Object, o As Object)
        DirectCast(e, System.Windows.Forms.Label).Text = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetStopButton(e As Object) As Object
        Return DirectCast(e, BaseBAM).btnStop
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabel11(e As Object) As Object
        Return DirectCast(e, BaseBAM).Label11
    End Function

    ''' <summary>
    ''' Child controls that have no Font of their own take this font through ambient property
    ''' inheritance.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetControlFont(e As Object, o As Object)
        DirectCast(e, System.Windows.Forms.Control).Font = DirectCast(o, System.Drawing.Font)
    End Sub

    ''' <summary>
    ''' Visible False hides the control and all its children, while the control stays in its
    ''' parent's Controls collection.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetControlVisible(e As Object, o As Boolean)
        DirectCast(e, System.Windows.Forms.Control).Visible = o
    End Sub

    ''' <summary>
    ''' NumericUpDown accepts 0 to 99 here and throws ArgumentOutOfRangeException outside that; with
    ''' 2, a Value of 1.5 displays as 1.50.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetDecimalPlaces(e As Object, o As Integer)
        DirectCast(e, System.Windows.Forms.NumericUpDown).DecimalPlaces = o
    End Sub

    ''' <summary>
    ''' Increment is the step of the up and down arrows and may not be negative, else
    ''' ArgumentOutOfRangeException; with Increment 0.5 and Value 1, one up-arrow press gives 1.5.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetIncrement(e As Object, o As Decimal)
        DirectCast(e, System.Windows.Forms.NumericUpDown).Increment = o
    End Sub

    ''' <summary>
    ''' Setting Maximum below Minimum moves Minimum down to it, and the current Value is pulled into
    ''' range: with Minimum 0 and Value 80, setting Maximum to 50 leaves Value at 50.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetMaximum(e As Object, o As Decimal)
        DirectCast(e, System.Windows.Forms.NumericUpDown).Maximum = o
    End Sub

    ''' <summary>
    ''' Cast to UpDownBase, so it serves both NumericUpDown and DomainUpDown; it aligns only the
    ''' text inside the edit box.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTextAlign(e As Object, o As System.Windows.Forms.HorizontalAlignment)
        DirectCast(e, System.Windows.Forms.UpDownBase).TextAlign = o
    End Sub

    ''' <summary>
    ''' Outside initialization, a Value below Minimum or above Maximum throws
    ''' ArgumentOutOfRangeException, so set Maximum first or call BeginInitialize beforehand: with
    ''' Maximum 100, a Value of 150 throws while 100 is accepted.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetValue(e As Object, o As Decimal)
        DirectCast(e, System.Windows.Forms.NumericUpDown).Value = o
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabel100(e As Object) As Object
        Return DirectCast(e, BaseBAM).Label100
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetPortParametersLabel(e As Object) As Object
        Return DirectCast(e, BaseBAM).lblPortParameters
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetReceiveNextButton(e As Object) As Object
        Return DirectCast(e, BaseBAM).btnReceiveNext
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSelectedPortCombo(e As Object) As Object
        Return DirectCast(e, BaseBAM).cmbSelectedPort
    End Function

    ''' <summary>
    ''' Cast to ListControl, so it covers ComboBox and ListBox; when True, the Format event and
    ''' format settings shape each item's displayed text.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetFormattingEnabled(e As Object, o As Boolean)
        DirectCast(e, System.Windows.Forms.ListControl).FormattingEnabled = o
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetControls(e As Object) As Object
        Return DirectCast(e, System.Windows.Forms.Control).Controls
    End Function

    ''' <summary>
    ''' Adding sets the child's Parent, and a control already in another parent is removed from it
    ''' first, since a control has one parent. Index 0 is the top of the z-order and Add appends, so
    ''' a later-added control is drawn beneath earlier ones where they overlap.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AddControl(e As Object, o As Object)
        DirectCast(e, System.Windows.Forms.Control.ControlCollection).Add(DirectCast(o, System.Windows.Forms.Control))
    End Sub

    ''' <summary>
    ''' Casts to GroupBox rather than Control, so any other control type here throws
    ''' InvalidCastException even though TabStop exists on Control.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetTabStop(e As Object, o As Boolean)
        DirectCast(e, System.Windows.Forms.GroupBox).TabStop = o
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetGroupText(e As Object, o As Object)
        DirectCast(e, System.Windows.Forms.GroupBox).Text = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetBamSentencesBox(e As Object) As Object
        Return DirectCast(e, BaseBAM).tbBAMSentences
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabel18(e As Object) As Object
        Return DirectCast(e, BaseBAM).Label18
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetNoAlertEntriesBox(e As Object) As Object
        Return DirectCast(e, BaseBAM).tbNoAlertEntries
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabel6(e As Object) As Object
        Return DirectCast(e, BaseBAM).Label6
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabel10(e As Object) As Object
        Return DirectCast(e, BaseBAM).Label10
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabel13(e As Object) As Object
        Return DirectCast(e, BaseBAM).Label13
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabel14(e As Object) As Object
        Return DirectCast(e, BaseBAM).Label14
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabel15(e As Object) As Object
        Return DirectCast(e, BaseBAM).Label15
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabel16(e As Object) As Object
        Return DirectCast(e, BaseBAM).Label16
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabel17(e As Object) As Object
        Return DirectCast(e, BaseBAM).Label17
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabel7(e As Object) As Object
        Return DirectCast(e, BaseBAM).Label7
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabel8(e As Object) As Object
        Return DirectCast(e, BaseBAM).Label8
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabel9(e As Object) As Object
        Return DirectCast(e, BaseBAM).Label9
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabel4(e As Object) As Object
        Return DirectCast(e, BaseBAM).Label4
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabel5(e As Object) As Object
        Return DirectCast(e, BaseBAM).Label5
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabel3(e As Object) As Object
        Return DirectCast(e, BaseBAM).Label3
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabel2(e As Object) As Object
        Return DirectCast(e, BaseBAM).Label2
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDescTextBox(e As Object) As Object
        Return DirectCast(e, BaseBAM).tbDescText
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRevCountBox(e As Object) As Object
        Return DirectCast(e, BaseBAM).tbRevCount
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAlertIdentBox(e As Object) As Object
        Return DirectCast(e, BaseBAM).tbAlertIdent
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAlertStateBox(e As Object) As Object
        Return DirectCast(e, BaseBAM).tbAlertState
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAlertCatBox(e As Object) As Object
        Return DirectCast(e, BaseBAM).tbAlertCat
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSeqMsgIdentBox(e As Object) As Object
        Return DirectCast(e, BaseBAM).tbSeqMsgIdent
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTotalAlfBox(e As Object) As Object
        Return DirectCast(e, BaseBAM).tbTotALF
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetEscCountBox(e As Object) As Object
        Return DirectCast(e, BaseBAM).tbEscCount
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAlertInstBox(e As Object) As Object
        Return DirectCast(e, BaseBAM).tbAlertInst
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetManufacturerBox(e As Object) As Object
        Return DirectCast(e, BaseBAM).tbManufacturer
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetAlertPriBox(e As Object) As Object
        Return DirectCast(e, BaseBAM).tbAlertPri
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetTimeBox(e As Object) As Object
        Return DirectCast(e, BaseBAM).tbTime
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSentNoBox(e As Object) As Object
        Return DirectCast(e, BaseBAM).tbSentNo
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetIdentBox(e As Object) As Object
        Return DirectCast(e, BaseBAM).tbIdent
    End Function

    ''' <summary>
    ''' Cast to TextBoxBase, so it also takes RichTextBox; a read-only box still allows selecting
    ''' and copying but rejects typing and pasting.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetReadOnly(e As Object, o As Boolean)
        DirectCast(e, System.Windows.Forms.TextBoxBase).ReadOnly = o
    End Sub

    ''' <summary>
    ''' Cast to TextBox only; scroll bars appear only when Multiline is True, and a horizontal bar
    ''' only when WordWrap is False.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetScrollBars(e As Object, o As System.Windows.Forms.ScrollBars)
        DirectCast(e, System.Windows.Forms.TextBox).ScrollBars = o
    End Sub

    ''' <summary>
    ''' With WordWrap True, long lines wrap at the box edge and no horizontal scroll bar is shown
    ''' whatever SetScrollBars requested; the final pair of values decides, not the order of the
    ''' calls.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetWordWrap(e As Object, o As Boolean)
        DirectCast(e, System.Windows.Forms.TextBoxBase).WordWrap = o
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetRespondButton(e As Object) As Object
        Return DirectCast(e, BaseBAM).btnRespond
    End Function

    ''' <summary>
    ''' A disabled control ignores input and its children act disabled with it, while their own
    ''' Enabled settings are kept for when it is re-enabled.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetControlEnabled(e As Object, o As Boolean)
        DirectCast(e, System.Windows.Forms.Control).Enabled = o
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabel1(e As Object) As Object
        Return DirectCast(e, BaseBAM).Label1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCommandCombo(e As Object) As Object
        Return DirectCast(e, BaseBAM).cmbCommand
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetComboItems(e As Object) As Object
        Return DirectCast(e, System.Windows.Forms.ComboBox).Items
    End Function

    ''' <summary>
    ''' o must be a typed array with reference-type elements: array covariance lets a String() pass
    ''' as Object(), but an Integer() throws InvalidCastException. Items are appended after any
    ''' already present, and duplicate values are kept as separate entries.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AddComboItems(e As Object, o As Object)
        DirectCast(e, System.Windows.Forms.ComboBox.ObjectCollection).AddRange(DirectCast(o, Object()))
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetComboText(e As Object, o As Object)
        DirectCast(e, System.Windows.Forms.ComboBox).Text = DirectCast(o, String)
    End Sub

    ''' <summary>
    ''' ContextMenuStrip derives from ToolStrip, so passing ContextMenuStrip1 here returns the item
    ''' collection that AddToolStripItems expects.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetToolStripItems(e As Object) As Object
        Return DirectCast(e, System.Windows.Forms.ToolStrip).Items
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetFloatMenuItem(e As Object) As Object
        Return DirectCast(e, BaseBAM).tsFloat
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetDockMenuItem(e As Object) As Object
        Return DirectCast(e, BaseBAM).tsDock
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSeparator(e As Object) As Object
        Return DirectCast(e, BaseBAM).ToolStripSeparator1
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetCloseMenuItem(e As Object) As Object
        Return DirectCast(e, BaseBAM).tsClose
    End Function

    ''' <summary>
    ''' The array's runtime type must be ToolStripItem() or an array of a derived item type; a mix
    ''' of menu items and a separator fits only in a ToolStripItem() array. Items are appended in
    ''' array order, so a separator appears where it sits in the array.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub AddToolStripItems(e As Object, o As Object)
        DirectCast(e, System.Windows.Forms.ToolStripItemCollection).AddRange(DirectCast(o, System.Windows.Forms.ToolStripItem()))
    End Sub

    ''' <summary>
    ''' Name is the key used by the ToolStripItemCollection string indexer and Find to locate this
    ''' item.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripItemName(e As Object, o As Object)
        DirectCast(e, System.Windows.Forms.ToolStripItem).Name = DirectCast(o, String)
    End Sub

    ''' <summary>
    ''' When the item's AutoSize is True, the owning strip recomputes the size from its text and
    ''' this value can be replaced.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripItemSize(e As Object, o As System.Drawing.Size)
        DirectCast(e, System.Windows.Forms.ToolStripItem).Size = o
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetToolStripItemText(e As Object, o As Object)
        DirectCast(e, System.Windows.Forms.ToolStripItem).Text = DirectCast(o, String)
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetLabel19(e As Object) As Object
        Return DirectCast(e, BaseBAM).Label19
    End Function

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetSentencesInStackLabel(e As Object) As Object
        Return DirectCast(e, BaseBAM).lbSentencesinStack
    End Function

    ''' <summary>
    ''' With AutoScroll True, scroll bars appear when children extend past the client area, which
    ''' depends on the Location and Size given to them.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetAutoScroll(e As Object, o As Boolean)
        DirectCast(e, System.Windows.Forms.ScrollableControl).AutoScroll = o
    End Sub

    ''' <summary>
    ''' Attaching the menu makes a right-click on the control show it; one menu instance can be
    ''' attached to several controls.
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Sub SetContextMenuStrip(e As Object, o As Object)
        DirectCast(e, System.Windows.Forms.Control).ContextMenuStrip = DirectCast(o, System.Windows.Forms.ContextMenuStrip)
    End Sub
End Class
