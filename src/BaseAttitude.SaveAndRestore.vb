' Keeps one page's instrument settings in the shared attitude table held by
' Astronomy.AngleConverter, matching rows to the page by its Text. LoadAttitudeRows copies the
' page's controls into that row, creating the row first if needed. PopulateAttitudeFields copies
' the row back into the controls. After a match, PopulateAttitudeFields also removes tree nodes in
' frmMain that belong to the page, using VisitTreeNodes. Booleans and numbers are stored as
' strings through CStr, so both directions must use the same field-to-control pairing.
Partial Public Class BaseAttitude
Inherits TD.SandDock.UserTabbedDocument

#Region " Methods "

    ''' <summary>
    ''' Saves this page's controls into the shared attitude table. The row is keyed by the page's
    ''' Text, and one is created if none matches.
    ''' </summary>
    Private Sub LoadAttitudeRows()
        ' The first pass only checks whether a row exists; the loop that follows does the writing.
        Dim bIsExisting As Boolean = False
        Dim rAttitude As dsInstruments.dtAttitudeRow
        For Each rAttitude In Astronomy.AngleConverter.AttitudeTable.Rows
            If rAttitude.Id = Me.Text Then
                bIsExisting = True
                Exit For
            End If
        Next
        If bIsExisting = False Then
            rAttitude = Astronomy.AngleConverter.AttitudeTable.NewRow
            rAttitude.Id = Me.Text
            ' The row must be added to the table before the second loop, because that loop
            ' enumerates only rows already in Rows.
            Astronomy.AngleConverter.AttitudeTable.Rows.Add(rAttitude)
        End If
        ' A row with Id = Me.Text exists at this point, so this loop always finds one to fill.
        Try
            For Each rAttitude In Astronomy.AngleConverter.AttitudeTable.Rows
                If rAttitude.Id = Me.Text Then
                    rAttitude.Id = Me.Text
                    rAttitude.Tag = Me.tbTag.Text
                    rAttitude.SelectedPort = Me.cbPort.SelectedIndex
                    ' CStr turns a Boolean into "True" or "False" and a Decimal into its text
                    ' form; PopulateAttitudeFields reverses this with CBool and CDec.
                    rAttitude.Interval = CStr(Me.tbInterval.Value)
                    rAttitude.CheckSum = Me.chkChecksum.Checked
                    rAttitude.OptNative = CStr(Me.optNative.Checked)
                    rAttitude.OptP = CStr(Me.optP.Checked)
                    rAttitude.StrP = Me.tbStrP.Text
                    rAttitude.ChkSimRoll = CStr(Me.chkSimRoll.Checked)
                    rAttitude.ChkSimPitch = CStr(Me.chkSimPitch.Checked)
                    rAttitude.ChkSimHeave = CStr(Me.chkSimHeave.Checked)
                    rAttitude.ImuStatus = Me.cbImuStatus.Text
                    rAttitude.Manufacturer = Me.cbManufacturer.Text
                    rAttitude.Status = Me.cbStatus.Text
                    rAttitude.GpsPosMode = Me.cbGpsPosMode.Text
                    rAttitude.UdHeading = CStr(Me.udHeading.Value)
                    rAttitude.UdHeadingRate = CStr(Me.udHeadingRate.Value)
                    rAttitude.UdHeave = CStr(Me.udHeave.Value)
                    rAttitude.UdPitch = CStr(Me.udPitch.Value)
                    rAttitude.UdPitchAccuracy = CStr(Me.udPitchAccuracy.Value)
                    rAttitude.UdRoll = CStr(Me.udRoll.Value)
                    rAttitude.UdRollAccuracy = CStr(Me.udRollAccuracy.Value)
                    rAttitude.UdSimHeave = CStr(Me.udSimHeave.Value)
                    rAttitude.UdSimHeaveMeters = CStr(Me.udSimHeaveMeters.Value)
                    rAttitude.UdSimPitch = CStr(Me.udSimPitch.Value)
                    rAttitude.UdSimPitchTime = CStr(Me.udSimPitchTime.Value)
                    rAttitude.UdSimRoll = CStr(Me.udSimRoll.Value)
                    rAttitude.UdSimRollTime = CStr(Me.udSimRollTime.Value)
                    ' Only the first row with this Id is written, even if the table holds
                    ' duplicates.
                    Exit For
                End If
            Next
        Catch ex As Exception
            MsgBox("An error has been encountered when saving datas: " & ex.Message, MsgBoxStyle.OkOnly, "FenteNix")

            ' On failure InitializeApplicationHelper is skipped, so the method returns without
            ' running it.
            Exit Sub
        End Try
        InitializeApplicationHelper()
    End Sub

    Private Sub PopulateAttitudeFields()
        Try
            ' The loop does not stop at a match, so every row with this Id is applied in table
            ' order, and the last one wins.
            For Each e As dsInstruments.dtAttitudeRow In Astronomy.AngleConverter.AttitudeTable.Rows
                If e.Id = Me.Text Then
                    Try
                        Me.tbTag.Text = e.Tag
                        Me.chkChecksum.Checked = e.CheckSum
                        ' The guard skips stored indexes past the end of the list, such as 5 when
                        ' only 3 ports are listed; -1, stored when nothing was selected, passes
                        ' and clears the selection.
                        If e.SelectedPort < Me.cbPort.Items.Count Then
                            Me.cbPort.SelectedIndex = e.SelectedPort
                        End If
                        ' A stored string that CDec or CBool cannot parse, or a value outside an
                        ' up-down's Minimum..Maximum, throws here. The remaining fields are then
                        ' skipped, but the tree cleanup below still runs.
                        Me.tbInterval.Value = CDec(e.Interval)
                        Me.optNative.Checked = CBool(e.OptNative)
                        Me.optP.Checked = CBool(e.OptP)
                        Me.tbStrP.Text = e.StrP
                        Me.chkSimRoll.Checked = CBool(e.ChkSimRoll)
                        Me.chkSimPitch.Checked = CBool(e.ChkSimPitch)
                        Me.chkSimHeave.Checked = CBool(e.ChkSimHeave)
                        Me.cbImuStatus.Text = e.ImuStatus
                        Me.cbManufacturer.Text = e.Manufacturer
                        Me.cbStatus.Text = e.Status
                        Me.cbGpsPosMode.Text = e.GpsPosMode
                        Me.udHeading.Value = CDec(e.UdHeading)
                        Me.udHeadingRate.Value = CDec(e.UdHeadingRate)
                        Me.udHeave.Value = CDec(e.UdHeave)
                        Me.udPitch.Value = CDec(e.UdPitch)
                        Me.udPitchAccuracy.Value = CDec(e.UdPitchAccuracy)
                        Me.udRoll.Value = CDec(e.UdRoll)
                        Me.udRollAccuracy.Value = CDec(e.UdRollAccuracy)
                        Me.udSimHeave.Value = CDec(e.UdSimHeave)
                        Me.udSimHeaveMeters.Value = CDec(e.UdSimHeaveMeters)
                        Me.udSimPitch.Value = CDec(e.UdSimPitch)
                        Me.udSimPitchTime.Value = CDec(e.UdSimPitchTime)
                        Me.udSimRoll.Value = CDec(e.UdSimRoll)
                        Me.udSimRollTime.Value = CDec(e.UdSimRollTime)
                    Catch ex As Exception
                        MsgBox("An error has been encountered when loading datas.", MsgBoxStyle.Exclamation, "FenteNix")
                    End Try
                    ' Only the children of each root node are tested; VisitTreeNodes never checks
                    ' the root nodes themselves.
                    For Each n As TreeNode In My.Forms.frmMain.tvInstruments.Nodes
                        VisitTreeNodes(n)
                    Next
                End If
            Next
        Catch ex As Exception
            ProcessPendingEvents()
            ShowErrorMessage("Load nodes: " & ex.Message)
        End Try
    End Sub

    Private Sub VisitTreeNodes(ByVal e As TreeNode)
        ' The loop walks backwards so that removing a node does not shift the indexes of siblings
        ' not yet visited.
        For i As Integer = e.Nodes.Count - 1 To 0 Step -1
            Dim n As TreeNode = e.Nodes(i)
            ' The node's first space-separated word must equal the page Text exactly: with Text
            ' "Attitude1", "Attitude1 COM3" is removed but "Attitude10 COM4" is kept.
            If n.Text.Split(" "c)(0) = Me.Text Then
                n.Remove()
            End If
            ' The recursion still walks a node's subtree after that node has been removed.
            Call VisitTreeNodes(n)
        Next
    End Sub

#End Region

End Class
