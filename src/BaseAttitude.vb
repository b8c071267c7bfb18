' Defines the designer-generated part of a SandDock tabbed document that holds pitch and roll
' labels, a heading group with a checkbox, four Windows Forms timers, and fields for heave, pitch,
' speed, course, port and timing state.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BaseAttitude
    Inherits TD.SandDock.UserTabbedDocument

    Public Sub New()
        InitializeComponent()
    End Sub

    'Overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is released only during explicit disposal, not during
        ' finalization, and only if the designer created one.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' Base disposal runs after the components are released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents lblPitchUpdate As System.Windows.Forms.Label
    Friend WithEvents lblRollUpdate As System.Windows.Forms.Label
    Friend WithEvents grpHeading As System.Windows.Forms.GroupBox
    Friend WithEvents chkDynamic As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' These timers come from field initialisers, so they already exist before the constructor
    ''' calls InitializeComponent.
    ''' </summary>
    Friend WithEvents timerAttitude As New System.Windows.Forms.Timer
    Friend WithEvents timerUpdateRoll As New System.Windows.Forms.Timer
    Friend WithEvents timerUpdatePitch As New System.Windows.Forms.Timer
    Friend WithEvents timerUpdateHeave As New System.Windows.Forms.Timer

    Dim _listenPort As Integer
    Dim _closeConfirmed As Boolean
    Dim _lastUpdateTime As Date
    Public Timer_Interval As Long
    Public Speed, Course As Single

    Dim _heaveValue As Double
    Dim _pitchValue As Double
    Dim old_heave As Double

    Public RestoreTraceScreen As Boolean

End Class
