Partial Class BaseAttitude
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents cmbStatus As System.Windows.Forms.ComboBox
    Friend WithEvents lblGPSposmode As System.Windows.Forms.Label
    Friend WithEvents cmbGPSPosMode As System.Windows.Forms.ComboBox
    Friend WithEvents lblIMOstatus As System.Windows.Forms.Label
    Friend WithEvents cmbIMUStatus As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents chkSimHeave As System.Windows.Forms.CheckBox
    Friend WithEvents chkSimPitch As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents chkSimRoll As System.Windows.Forms.CheckBox
    Friend WithEvents udSimHeaveMeters As System.Windows.Forms.NumericUpDown
    Friend WithEvents udSimHeave As System.Windows.Forms.NumericUpDown
    Friend WithEvents udSimPitchTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents udSimPitch As System.Windows.Forms.NumericUpDown
    Friend WithEvents udSimRollTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents udSimRoll As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblHeadingVar As System.Windows.Forms.Label
    Friend WithEvents udHeaveAccuracy As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPitchVar As System.Windows.Forms.Label
    Friend WithEvents udPitchAccuracy As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRollVar As System.Windows.Forms.Label
    Friend WithEvents udRollAccuracy As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblHeave As System.Windows.Forms.Label
    Friend WithEvents udHeave As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPitch As System.Windows.Forms.Label
    Friend WithEvents udPitch As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRoll As System.Windows.Forms.Label
    Friend WithEvents udRoll As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbAvailableHeadings As System.Windows.Forms.ComboBox
    Friend WithEvents udHeading As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents grpUpdateRate As System.Windows.Forms.GroupBox
    Friend WithEvents lblHeaveUpdate As System.Windows.Forms.Label
End Class
