Imports System.IO

''' <summary>
''' The velocity (log) window BaseVelocity, opened as frmMain opens it (manager, tab
''' name, Open). What a tick sends is read in the trace window, through a UDP settings row.
''' </summary>
Public Class BaseVelocityTests

    Public Sub New()
        DataFolder()
    End Sub

    Private Shared Function Id(n As Integer) As String
        Return StringTable.Strings2.GetString(n)
    End Function

    Private Shared Function Settings() As dsSettings.dtGeneralSettingsRow
        Return CType(Astronomy.AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
    End Function

    Private Shared Sub SavePolicy(always As Boolean, never As Boolean, ask As Boolean)
        Settings().SaveAlways = CStr(always)
        Settings().SaveNever = CStr(never)
        Settings().SaveAsk = CStr(ask)
    End Sub

    Private Shared Function OpenVelocity(name As String) As BaseVelocity
        Dim window As frmMain = MainWindow()
        Dim velocity As New BaseVelocity()
        velocity.Manager = window.SandDockManager1
        velocity.TabText = name
        velocity.Text = name
        velocity.Open()
        Application.DoEvents()
        Return velocity
    End Function

    ''' <summary>
    ''' Sets the course of the main window's control panel. Its ValueChanged handler (frmMain.CourseEvents.vb:13)
    ''' reads the value through a hidden property name and throws after the value is set.
    ''' </summary>
    Private Shared Sub SetCourse(value As Decimal)
        Try
            MainWindow().nudCourse.Value = value
        Catch ex As MissingMemberException
        End Try
    End Sub

    ''' <summary>Chooses the UDP settings row in the window's port list (its entries follow the serial ports).</summary>
    Private Shared Sub ChooseUdpRow(velocity As BaseVelocity, row As Integer)
        velocity.cmbSelectedPort.SelectedIndex = Astronomy.AngleConverter.PendingPorts.Count + row
    End Sub

    Private Shared Sub CloseWithoutSaving(velocity As BaseVelocity)
        SavePolicy(False, True, False)
        velocity.Close()
        velocity.Dispose()
    End Sub

    Private Shared Function VelocityRows(name As String) As List(Of dsInstruments.dtVelocityRow)
        Return CType(Astronomy.AngleConverter.VelocityTable, DataTable).Rows.Cast(Of dsInstruments.dtVelocityRow)().Where(Function(r) r.ID = name).ToList()
    End Function

    Private Shared Function VelocityFolder() As TreeNode
        Return MainWindow().tvInstruments.Nodes.Find(Id(20578), True)(0)
    End Function

    ''' <summary>
    ''' The trace lines written for sends of this tab (in the main window the send path writes to),
    ''' waiting until count of them are there.
    ''' </summary>
    Private Shared Function SentLines(owner As String, count As Integer) As List(Of String)
        Dim lines As New List(Of String)
        Dim until As Date = Date.Now.AddSeconds(30)
        Do
            Pump(100)
            lines = CType(Application.OpenForms(Id(15722)), frmMain).rtbTrace.Text.Split(ChrW(10)).Select(Function(l) l.Trim()).Where(Function(l) l.StartsWith(owner & Id(46992))).ToList()
        Loop Until lines.Count >= count OrElse Date.Now > until
        Return lines
    End Function

    <Fact>
    Public Sub StartSendsTheTickedSentencesOnTheChosenPort()
        Dim row As Integer = AddUdpRow(10119)
        Dim velocity As BaseVelocity = OpenVelocity(Id(44100) & "91")
        Try
            Assert.Equal(Astronomy.AngleConverter.PendingPorts.Count + CType(Astronomy.AngleConverter.UdpSettingsTable, DataTable).Rows.Count, velocity.cmbSelectedPort.Items.Count)
            ChooseUdpRow(velocity, row)
            Assert.Contains("127.0.0.1", velocity.lblPortParameters.Text)
            velocity.chkVLW.Checked = True
            velocity.chkVBW.Checked = True
            velocity.udGroundSpeedLong.Value = 10D
            velocity.tbInterval.Value = 0D

            Click(velocity.btnStart)

            Assert.True(velocity.btnStop.Enabled)
            Assert.False(velocity.btnStart.Enabled)
            Assert.False(velocity.cmbSelectedPort.Enabled)
            Dim lines As List(Of String) = SentLines(velocity.TabText, 2)
            Assert.Equal(2, lines.Count)
            Dim onPort As String = velocity.TabText & Id(46992) & Id(7024) & row & Id(45468)
            Assert.All(lines, Sub(l) Assert.StartsWith(onPort, l))
            Assert.Contains(Id(42358), lines(0))
            Assert.Contains(Id(42412), lines(1))
            Assert.Contains("*", lines(1))

            Click(velocity.btnStop)
            Assert.True(velocity.btnStart.Enabled)
            Assert.True(velocity.cmbSelectedPort.Enabled)
        Finally
            CloseWithoutSaving(velocity)
            RemoveUdpRow(row)
        End Try
    End Sub

    <Fact>
    Public Sub TheLogsGrowBySpeedTimesTimeAndResetApart()
        Dim row As Integer = AddUdpRow(10120)
        Dim velocity As BaseVelocity = OpenVelocity(Id(44100) & "92")
        Try
            ChooseUdpRow(velocity, row)
            velocity.udGroundSpeedLong.Value = 10D
            velocity.tbInterval.Value = 59.99D

            Dim beforeStart As Date = Date.Now
            Click(velocity.btnStart)
            Dim afterStart As Date = Date.Now
            Pump(1500)
            Dim beforeTick As Date = Date.Now
            FireTick(velocity.timerVelocity)
            Dim afterTick As Date = Date.Now
            Click(velocity.btnStop)

            Dim trip As Double = CDbl(velocity.udTrip.Value)
            Assert.InRange(trip, 10 * (beforeTick - afterStart).TotalHours, 10 * (afterTick - beforeStart).TotalHours)
            Assert.Equal(velocity.udTrip.Value, velocity.udTotal.Value)

            Click(velocity.btnResetTrip)
            Assert.Equal(0D, velocity.udTrip.Value)
            Assert.Equal(CDec(trip), velocity.udTotal.Value)
            Click(velocity.Button1)
            Assert.Equal(0D, velocity.udTotal.Value)
        Finally
            CloseWithoutSaving(velocity)
            RemoveUdpRow(row)
        End Try
    End Sub

    <Fact>
    Public Sub MagneticHeadingTakesTheVariationSideAndWraps()
        Dim row As Integer = AddUdpRow(10121)
        Dim velocity As BaseVelocity = OpenVelocity(Id(44100) & "93")
        Dim oldVariation As String = Settings().MagVar
        Dim oldEast As String = Settings().MagVarEast
        Dim oldWest As String = Settings().MagVarWest
        Try
            ChooseUdpRow(velocity, row)
            velocity.chkVHW.Checked = True
            velocity.tbInterval.Value = 0D
            Settings().MagVar = "5"

            Settings().MagVarEast = "True"
            Settings().MagVarWest = "False"
            SetCourse(2D)
            Click(velocity.btnStart)
            SentLines(velocity.TabText, 1)
            Click(velocity.btnStop)
            Settings().MagVarEast = "False"
            Settings().MagVarWest = "True"
            SetCourse(358D)
            Click(velocity.btnStart)
            Dim lines As List(Of String) = SentLines(velocity.TabText, 2)
            Click(velocity.btnStop)

            Assert.Contains(Id(13446) & Replace(Format(357.0R, Id(36400)), Id(7012), Id(7018)) & Id(34410), lines(0))
            Assert.Contains(Id(13446) & Replace(Format(3.0R, Id(36400)), Id(7012), Id(7018)) & Id(34410), lines(1))
        Finally
            Settings().MagVar = oldVariation
            Settings().MagVarEast = oldEast
            Settings().MagVarWest = oldWest
            SetCourse(0D)
            CloseWithoutSaving(velocity)
            RemoveUdpRow(row)
        End Try
    End Sub

    <Fact>
    Public Sub HeadingLinkSendsTheChosenHeadingTabsHeadings()
        Dim row As Integer = AddUdpRow(10125)
        Dim heading As New BaseHeading()
        heading.Manager = MainWindow().SandDockManager1
        heading.TabText = Id(13288) & "1"
        heading.Open()
        heading.udHeading.Value = 123.4D
        heading.udHeadingMagnetic.Value = 120.1D
        Dim velocity As BaseVelocity = OpenVelocity(Id(44100) & "98")
        Try
            ChooseUdpRow(velocity, row)
            velocity.chkVHW.Checked = True
            velocity.chkDynamic.Checked = True
            Assert.Equal(heading.TabText, velocity.cmbAvailableHeading.Text)
            velocity.tbInterval.Value = 0D

            Click(velocity.btnStart)

            Dim sent As String = SentLines(velocity.TabText, 1)(0)
            Assert.Contains(Id(42346) & Replace(Format(123.4R, Id(36400)), Id(7012), Id(7018)) & Id(13446) & Replace(Format(120.1R, Id(36400)), Id(7012), Id(7018)) & Id(34410), sent)
            Assert.True(velocity.chkDynamic.Checked)
            Click(velocity.btnStop)
        Finally
            CloseWithoutSaving(velocity)
            SavePolicy(False, True, False)
            heading.Close()
            heading.Dispose()
            RemoveUdpRow(row)
        End Try
    End Sub

    <Fact>
    Public Sub SaveAlwaysWritesTheRowAndTheNodeAndReopeningRestores()
        Dim name As String = Id(44100) & "94"
        Dim row As Integer = AddUdpRow(10122)
        Dim velocity As BaseVelocity = OpenVelocity(name)
        Dim table As dsInstruments.dtVelocityDataTable = CType(Astronomy.AngleConverter.VelocityTable, dsInstruments.dtVelocityDataTable)
        Try
            velocity.tbDesc.Text = "aft log"
            velocity.udOffset.Value = 1.5D
            velocity.udGroundSpeedLong.Value = 12.3D
            velocity.udTrip.Value = 4.25D
            velocity.optP.Checked = True
            velocity.strP.Text = "VW"
            velocity.chkVBW.Checked = True
            velocity.cmbWaterspeedValid.SelectedIndex = 1
            velocity.tbInterval.Value = 2.5D
            ChooseUdpRow(velocity, row)
            SavePolicy(True, False, False)

            Assert.True(velocity.Close())

            Dim saved As dsInstruments.dtVelocityRow = VelocityRows(name).Single()
            Assert.Equal(1.5D, CDec(saved.udOffset))
            Assert.Contains(name, File.ReadAllText(Path.Combine(DataFolder(), "instruments.xml")))
            Assert.Single(VelocityFolder().Nodes.Find(name, False))

            velocity.Dispose()
            velocity = OpenVelocity(name)

            Assert.Equal("aft log", velocity.tbDesc.Text)
            Assert.Equal(1.5D, velocity.udOffset.Value)
            Assert.Equal(12.3D, velocity.udGroundSpeedLong.Value)
            Assert.Equal(4.25D, velocity.udTrip.Value)
            Assert.True(velocity.optP.Checked)
            Assert.True(velocity.strP.Enabled)
            Assert.Equal("VW", velocity.strP.Text)
            Assert.True(velocity.chkVBW.Checked)
            Assert.Equal(1, velocity.cmbWaterspeedValid.SelectedIndex)
            Assert.Equal(2.5D, velocity.tbInterval.Value)
            Assert.Equal(Astronomy.AngleConverter.PendingPorts.Count + row, velocity.cmbSelectedPort.SelectedIndex)
            Assert.Empty(VelocityFolder().Nodes.Find(name, False))
        Finally
            For Each saved As DataRow In VelocityRows(name)
                table.Rows.Remove(saved)
            Next
            CloseWithoutSaving(velocity)
            For Each node As TreeNode In VelocityFolder().Nodes.Find(name, False)
                node.Remove()
            Next
            RemoveUdpRow(row)
        End Try
    End Sub

    <Fact>
    Public Sub AskAnsweredCancelKeepsTheTabOpenAndRunning()
        Dim row As Integer = AddUdpRow(10123)
        Dim velocity As BaseVelocity = OpenVelocity(Id(44100) & "95")
        Try
            ChooseUdpRow(velocity, row)
            velocity.tbInterval.Value = 1D
            Click(velocity.btnStart)
            SavePolicy(False, False, True)

            Assert.False(velocity.Close())

            Assert.Equal(TD.SandDock.DockSituation.Document, velocity.DockSituation)
            Assert.True(velocity.timerVelocity.Enabled)
            Assert.Empty(VelocityRows(velocity.TabText))
        Finally
            CloseWithoutSaving(velocity)
            RemoveUdpRow(row)
        End Try
    End Sub

    <Fact>
    Public Sub SaveNeverClosesStoppedAndUnsaved()
        Dim row As Integer = AddUdpRow(10124)
        Dim velocity As BaseVelocity = OpenVelocity(Id(44100) & "96")
        Try
            ChooseUdpRow(velocity, row)
            velocity.tbInterval.Value = 1D
            Click(velocity.btnStart)
            SavePolicy(False, True, False)

            Assert.True(velocity.Close())

            Assert.Null(velocity.Parent)
            Assert.False(velocity.timerVelocity.Enabled)
            Assert.Empty(VelocityRows(velocity.TabText))
            Assert.Empty(VelocityFolder().Nodes.Find(velocity.TabText, False))
        Finally
            velocity.Dispose()
            RemoveUdpRow(row)
        End Try
    End Sub

    <Fact>
    Public Sub ContextMenuFloatsDocksAndCloses()
        Dim velocity As BaseVelocity = OpenVelocity(Id(44100) & "97")
        Try
            velocity.tsFloat.PerformClick()
            Assert.Equal(TD.SandDock.DockSituation.Floating, velocity.DockSituation)
            velocity.tsDock.PerformClick()
            Assert.Equal(TD.SandDock.DockSituation.Document, velocity.DockSituation)
            SavePolicy(False, True, False)
            velocity.tsClose.PerformClick()
            Assert.Equal(TD.SandDock.DockSituation.None, velocity.DockSituation)
        Finally
            velocity.Dispose()
        End Try
    End Sub
End Class
