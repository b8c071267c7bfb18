' Declares Friend WithEvents fields for the controls of one part of the partial BaseGPS class, a
' tabbed document. Because the fields are WithEvents, any method with a Handles clause naming one
' of them is attached automatically whenever a control instance is assigned to that field.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.ComponentModel

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Friend access lets other code in the same assembly read or change these controls directly,
    ''' not just this class.
    ''' </summary>
    Friend WithEvents chkTrackBack As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal kept between Minimum and Maximum, so code that uses it as a
    ''' number must convert it to Double or Integer.
    ''' </summary>
    Friend WithEvents udPosUpdate As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tbRudder As System.Windows.Forms.TextBox
    Friend WithEvents optFix2 As System.Windows.Forms.RadioButton
    Friend WithEvents udMagVar As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkGSV As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Controls placed inside a GroupBox are its children, so disabling or hiding the group
    ''' disables or hides them too.
    ''' </summary>
    Friend WithEvents grpAltitudeSimulation As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents udAltDecreaseSeconds As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents udAltLevelSeconds As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents udAltIncreaseSeconds As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents udAltIncreaseMetersMinute As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents udAltDecreaseMetersMinute As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Assigning a new control to a WithEvents field detaches its handlers from the old control and
    ''' attaches them to the new one.
    ''' </summary>
    Friend WithEvents chkAltLoop As System.Windows.Forms.CheckBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents cmbNavStatRMC As System.Windows.Forms.ComboBox
    Friend WithEvents tbSats As System.Windows.Forms.TextBox
    Friend WithEvents rbSync As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents tbVMG As System.Windows.Forms.TextBox
    Friend WithEvents tbBearingNextWPRhumbline As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents strP As System.Windows.Forms.TextBox
    Friend WithEvents optP As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' RadioButtons that share one parent container uncheck each other automatically, so each
    ''' button's container decides which options exclude one another.
    ''' </summary>
    Friend WithEvents optNative As System.Windows.Forms.RadioButton
#End Region
End Class
