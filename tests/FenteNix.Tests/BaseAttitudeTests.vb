Imports System.IO

''' <summary>
''' The attitude window, opened as frmMain's btnAttitude opens it, saves and restores its
''' row, simulates roll, pitch and heave, and closes by the save policy.
''' </summary>
Public Class BaseAttitudeTests

    Public Sub New()
        DataFolder()
    End Sub

    Private Shared ReadOnly Property Rows As dsInstruments.dtAttitudeDataTable
        Get
            Return CType(Astronomy.AngleConverter.AttitudeTable, dsInstruments.dtAttitudeDataTable)
        End Get
    End Property

    Private Shared Function Folder() As TreeNode
        Return MainWindow().tvInstruments.Nodes.Find(StringTable.Strings2.GetString(12898), True)(0)
    End Function

    Private Shared Function OpenTab(name As String) As BaseAttitude
        Dim tab As New BaseAttitude()
        tab.Manager = MainWindow().SandDockManager1
        tab.TabText = name
        tab.Text = tab.TabText
        tab.Open()
        Application.DoEvents()
        Return tab
    End Function

    Private Shared Sub SetPolicy(always As Boolean, never As Boolean, ask As Boolean)
        MainWindow()
        Dim settings As dsSettings.dtGeneralSettingsRow = CType(Astronomy.AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
        settings.SaveAlways = CStr(always)
        settings.SaveNever = CStr(never)
        settings.SaveAsk = CStr(ask)
    End Sub

    ''' <summary>
    ''' Chooses a port in the tab's combo. Under the string-table stand-in the port-choice handler
    ''' fails on the hidden port texts (README, known limits); the choice stays, as it does for a
    ''' user who continues past the error.
    ''' </summary>
    Private Shared Sub ChoosePort(tab As BaseAttitude, index As Integer)
        Try
            tab.cmbSelectedPort.SelectedIndex = index
        Catch ex As InvalidCastException
        End Try
    End Sub

    Private Shared Sub Forget(ParamArray names() As String)
        SetPolicy(False, True, False)
        For Each name As String In names
            For Each row As dsInstruments.dtAttitudeRow In Rows.Select()
                If row.ID = name Then Rows.Rows.Remove(row)
            Next
            For Each node As TreeNode In Folder().Nodes.Find(name, False)
                node.Remove()
            Next
        Next
        Astronomy.AngleConverter.SaveSchema()
    End Sub

    <Fact>
    Public Sub SavedOnCloseAndRestoredOnReopen()
        Dim name As String = StringTable.Strings2.GetString(57636) & "1"
        SetPolicy(True, False, False)
        Dim tab As BaseAttitude = OpenTab(name)
        Try
            tab.tbTag.Text = "mast"
            tab.tbInterval.Value = 0.5D
            tab.cmbManufacturer.SelectedIndex = 2
            tab.chkChecksum.Checked = False
            tab.udRoll.Value = 3.25D
            tab.udPitch.Value = -1.5D
            tab.udHeave.Value = 0.75D
            tab.chkSimRoll.Checked = True
            tab.udSimRoll.Value = 12D
            tab.udSimRollTime.Value = 8D

            Assert.True(tab.Close())

            Dim row As dsInstruments.dtAttitudeRow = Rows.Select().Cast(Of dsInstruments.dtAttitudeRow)().Single(Function(r) r.ID = name)
            Assert.Equal("mast", row.Tag)
            Assert.Contains(name, File.ReadAllText(Path.Combine(Astronomy.AngleConverter.AppDataDirectory.FullName, "instruments.xml")))
            Assert.Single(Folder().Nodes.Find(name, False))

            Dim reopened As BaseAttitude = OpenTab(name)
            Assert.Equal("mast", reopened.tbTag.Text)
            Assert.Equal(0.5D, reopened.tbInterval.Value)
            Assert.Equal(tab.cmbManufacturer.Items(2), reopened.cmbManufacturer.Text)
            Assert.False(reopened.chkChecksum.Checked)
            Assert.Equal(3.25D, reopened.udRoll.Value)
            Assert.Equal(-1.5D, reopened.udPitch.Value)
            Assert.Equal(0.75D, reopened.udHeave.Value)
            Assert.True(reopened.chkSimRoll.Checked)
            Assert.Equal(12D, reopened.udSimRoll.Value)
            Assert.Equal(8D, reopened.udSimRollTime.Value)
            Assert.Empty(Folder().Nodes.Find(name, False))
            SetPolicy(False, True, False)
            reopened.Close()
        Finally
            Forget(name)
        End Try
    End Sub

    <Fact>
    Public Sub TwoTabsSavedKeepTwoRows()
        Dim first As String = StringTable.Strings2.GetString(57636) & "1"
        Dim second As String = StringTable.Strings2.GetString(57636) & "2"
        SetPolicy(True, False, False)
        Try
            Dim a As BaseAttitude = OpenTab(first)
            Dim b As BaseAttitude = OpenTab(second)
            a.tbTag.Text = "bow"
            b.tbTag.Text = "stern"
            a.Close()
            b.Close()

            Dim tags = Rows.Select().Cast(Of dsInstruments.dtAttitudeRow)().ToDictionary(Function(r) r.ID, Function(r) r.Tag)
            Assert.Equal("bow", tags(first))
            Assert.Equal("stern", tags(second))
            Assert.Single(Folder().Nodes.Find(first, False))
            Assert.Single(Folder().Nodes.Find(second, False))
        Finally
            Forget(first, second)
        End Try
    End Sub

    <Fact>
    Public Sub StartedSimulationMovesRollPitchAndHeaveWithinTheirAmplitude()
        Dim udpRow As Integer = AddUdpRow(40113)
        Dim tab As BaseAttitude = OpenTab(StringTable.Strings2.GetString(57636) & "3")
        Try
            ChoosePort(tab, Astronomy.AngleConverter.PendingPorts.Count + udpRow)
            tab.chkSimRoll.Checked = True
            tab.udSimRoll.Value = 2D
            tab.udSimRollTime.Value = 0.5D
            tab.chkSimPitch.Checked = True
            tab.udSimPitch.Value = 1D
            tab.udSimPitchTime.Value = 0.5D
            tab.chkSimHeave.Checked = True
            tab.udSimHeave.Value = 1.5D
            tab.udSimHeaveMeters.Value = 0.5D

            tab.btnStart.PerformClick()
            Assert.True(tab.grpUpdateRate.Visible)
            Dim rolls As New HashSet(Of Decimal), pitches As New HashSet(Of Decimal), heaves As New HashSet(Of Decimal)
            Dim until As Date = Date.Now.AddSeconds(30)
            Do Until (rolls.Count > 5 AndAlso rolls.Min() < 0D AndAlso rolls.Max() > 0D AndAlso pitches.Count > 5 AndAlso heaves.Count > 5) OrElse Date.Now > until
                Pump(20)
                rolls.Add(tab.udRoll.Value)
                pitches.Add(tab.udPitch.Value)
                heaves.Add(tab.udHeave.Value)
            Loop
            tab.btnStop.PerformClick()

            Assert.True(rolls.Count > 5 AndAlso rolls.Min() >= -2D AndAlso rolls.Max() <= 2D AndAlso rolls.Min() < 0D AndAlso rolls.Max() > 0D)
            Assert.True(pitches.Count > 5 AndAlso pitches.Min() >= -1D AndAlso pitches.Max() <= 1D)
            Assert.True(heaves.Count > 5 AndAlso heaves.Min() >= -1.5D AndAlso heaves.Max() <= 1.5D)
            Assert.False(tab.timerUpdateRoll.Enabled)
            Assert.True(tab.btnStart.Enabled)
        Finally
            SetPolicy(False, True, False)
            tab.Close()
            RemoveUdpRow(udpRow)
        End Try
    End Sub

    <Fact>
    Public Sub CancelledCloseKeepsTheTabRunning()
        Dim udpRow As Integer = AddUdpRow(40114)
        Dim tab As BaseAttitude = OpenTab(StringTable.Strings2.GetString(57636) & "4")
        Try
            ChoosePort(tab, Astronomy.AngleConverter.PendingPorts.Count + udpRow)
            tab.chkSimRoll.Checked = True
            tab.udSimRoll.Value = 5D
            tab.btnStart.PerformClick()
            SetPolicy(False, False, True)

            Assert.False(tab.Close())

            Assert.NotNull(tab.Parent)
            Assert.True(tab.timerAttitude.Enabled)
            Assert.True(tab.timerUpdateRoll.Enabled)
            Assert.DoesNotContain(Rows.Select().Cast(Of dsInstruments.dtAttitudeRow)(), Function(r) r.ID = tab.Text)
        Finally
            tab.btnStop.PerformClick()
            SetPolicy(False, True, False)
            tab.Close()
            RemoveUdpRow(udpRow)
        End Try
    End Sub

    <Fact>
    Public Sub StartWithoutAPortStartsNothing()
        Dim tab As BaseAttitude = OpenTab(StringTable.Strings2.GetString(57636) & "5")
        Try
            tab.chkSimRoll.Checked = True
            tab.btnStart.PerformClick()

            Assert.True(tab.btnStart.Enabled)
            Assert.False(tab.btnStop.Enabled)
            Assert.False(tab.timerAttitude.Enabled)
            Assert.False(tab.timerUpdateRoll.Enabled)
        Finally
            SetPolicy(False, True, False)
            tab.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ContextMenuFloatsAndClosesTheTab()
        Dim tab As BaseAttitude = OpenTab(StringTable.Strings2.GetString(57636) & "6")
        SetPolicy(False, True, False)
        Try
            tab.tsFloat.PerformClick()
            Assert.Equal(TD.SandDock.DockSituation.Floating, tab.DockSituation)

            tab.tsClose.PerformClick()
            Assert.Equal(TD.SandDock.DockSituation.None, tab.DockSituation)
            Assert.Null(tab.Parent)
        Finally
            If tab.Parent IsNot Nothing Then tab.Close()
        End Try
    End Sub
End Class
