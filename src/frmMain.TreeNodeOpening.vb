' Opens a docked window for whichever node of the instrument tree the user acts on. A double-click
' runs ProcessSelectedTarget, and a right-click first moves the selection to the node under the
' cursor. ProcessSelectedTarget looks at the first three characters of the selected node's text
' and picks a window class from them. It gives the window the form's SandDockManager1 and a title
' taken from the node, then opens it. Top-level child nodes also log their title to the shared
' Astronomy.AngleConverter.EventLog and are expanded, while other nodes are collapsed.
Imports FenteNix.General
Imports FenteNix.UISettings
Imports NaviCOM
Imports BitStream

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ignores the mouse position in e and acts on the tree's current SelectedNode.
    ''' </summary>
    Private Sub HandleProcessClick(ByVal sender As System.Object, _
                           ByVal e As System.Windows.Forms.MouseEventArgs) Handles tvInstruments.MouseDoubleClick

        ProcessSelectedTarget()

    End Sub

    ''' <summary>
    ''' A right-click does not change a TreeView's selection by itself, so the selection is set here
    ''' and later handlers act on the node under the cursor.
    ''' </summary>
    Private Sub ShowContextMenuOnRightClick(ByVal sender As System.Object, _
                        ByVal e As System.Windows.Forms.MouseEventArgs) Handles tvInstruments.MouseDown

        If e.Button = MouseButtons.Right Then
            ' GetNodeAt returns Nothing over empty space, which clears the selection;
            ' ProcessSelectedTarget then fails on SelectedNode.Text, and its outer Catch absorbs
            ' that.
            Me.tvInstruments.SelectedNode = Me.tvInstruments.GetNodeAt(e.X, e.Y)
        End If

    End Sub

    ''' <summary>
    ''' Every failure in here, including having no selected node, ends silently in the outer Catch,
    ''' so nothing opens and no message is shown, except in the target branch, which has its own
    ''' Catch.
    ''' </summary>
    Private Sub ProcessSelectedTarget()

        Try

            ' Mid with start 1 and length 3 takes the first three characters, for example "WHR 2"
            ' gives "WHR"; text shorter than three characters comes back whole.
            Dim selection As String = Mid(Me.tvInstruments.SelectedNode.Text, 1, 3)

            ' There is no Case Else, so a prefix that matches none of the cases opens nothing.
            Select Case selection

                Case StringTable.Strings2.GetString(8330)

                    ' Split on the separator and take element 0, the text before the first
                    ' separator; if the separator is absent, this is the whole node text.
                    Dim line As String = Split(Me.tvInstruments.SelectedNode.Text, StringTable.Strings2.GetString(6750))(0)

                    Dim newGPS As New BaseGPS()
                    newGPS.Manager = Me.SandDockManager1

                    ' Level 1 means a direct child of a root node. Only then is the title replaced
                    ' by BuildSentence's result, added to the shared event log and the node
                    ' expanded; a node at any other level keeps the text before the separator and
                    ' is collapsed.
                    If Me.tvInstruments.SelectedNode.Level = 1 Then
                        line = BuildSentence(Me.tvInstruments.SelectedNode.Text)
                        Astronomy.AngleConverter.EventLog.Add(line)
                        Me.tvInstruments.SelectedNode.Expand()
                    Else
                        Me.tvInstruments.SelectedNode.Collapse()
                    End If

                    ' Text copies TabText so that both captions of the window show the same title.
                    newGPS.TabText = line
                    newGPS.Text = newGPS.TabText
                    newGPS.Open()

                    Exit Select

                ' Same steps as the branch above; only the window class created here differs, and
                ' the same holds for each case through the heading branch.
                Case "WHR"

                    Dim line As String = Split(Me.tvInstruments.SelectedNode.Text, StringTable.Strings2.GetString(6750))(0)

                    Dim newWHR As New BaseWeather()
                    newWHR.Manager = Me.SandDockManager1

                    If Me.tvInstruments.SelectedNode.Level = 1 Then
                        line = BuildSentence(Me.tvInstruments.SelectedNode.Text)
                        Astronomy.AngleConverter.EventLog.Add(line)
                        Me.tvInstruments.SelectedNode.Expand()
                    Else
                        Me.tvInstruments.SelectedNode.Collapse()
                    End If

                    newWHR.TabText = line
                    newWHR.Text = newWHR.TabText
                    newWHR.Open()

                    Exit Select

                Case "VDR"

                    Dim line As String = Split(Me.tvInstruments.SelectedNode.Text, StringTable.Strings2.GetString(6750))(0)

                    Dim newVDR As New BaseSounder()
                    newVDR.Manager = Me.SandDockManager1

                    If Me.tvInstruments.SelectedNode.Level = 1 Then
                        line = BuildSentence(Me.tvInstruments.SelectedNode.Text)
                        Astronomy.AngleConverter.EventLog.Add(line)
                        Me.tvInstruments.SelectedNode.Expand()
                    Else
                        Me.tvInstruments.SelectedNode.Collapse()
                    End If

                    newVDR.TabText = line
                    newVDR.Text = newVDR.TabText
                    newVDR.Open()

                    Exit Select

                Case "VHW"

                    Dim line As String = Split(Me.tvInstruments.SelectedNode.Text, StringTable.Strings2.GetString(6750))(0)

                    Dim newVHW As New BaseVelocity()
                    newVHW.Manager = Me.SandDockManager1

                    If Me.tvInstruments.SelectedNode.Level = 1 Then
                        line = BuildSentence(Me.tvInstruments.SelectedNode.Text)
                        Astronomy.AngleConverter.EventLog.Add(line)
                        Me.tvInstruments.SelectedNode.Expand()
                    Else
                        Me.tvInstruments.SelectedNode.Collapse()
                    End If

                    newVHW.TabText = line
                    newVHW.Text = newVHW.TabText
                    newVHW.Open()

                    Exit Select

                Case "DBK"

                    Dim line As String = Split(Me.tvInstruments.SelectedNode.Text, StringTable.Strings2.GetString(6750))(0)

                    Dim newDBK As New BaseTransducer()
                    newDBK.Manager = Me.SandDockManager1

                    If Me.tvInstruments.SelectedNode.Level = 1 Then
                        line = BuildSentence(Me.tvInstruments.SelectedNode.Text)
                        Astronomy.AngleConverter.EventLog.Add(line)
                        Me.tvInstruments.SelectedNode.Expand()
                    Else
                        Me.tvInstruments.SelectedNode.Collapse()
                    End If

                    newDBK.TabText = line
                    newDBK.Text = newDBK.TabText
                    newDBK.Open()

                    Exit Select

                Case StringTable.Strings2.GetString(57636)

                    Dim line As String = Split(Me.tvInstruments.SelectedNode.Text, StringTable.Strings2.GetString(6750))(0)

                    Dim newAttitude As New BaseAttitude()
                    newAttitude.Manager = Me.SandDockManager1

                    If Me.tvInstruments.SelectedNode.Level = 1 Then
                        line = BuildSentence(Me.tvInstruments.SelectedNode.Text)
                        Astronomy.AngleConverter.EventLog.Add(line)
                        Me.tvInstruments.SelectedNode.Expand()
                    Else
                        Me.tvInstruments.SelectedNode.Collapse()
                    End If

                    newAttitude.TabText = line
                    newAttitude.Text = newAttitude.TabText
                    newAttitude.Open()

                    Exit Select

                Case StringTable.Strings2.GetString(44070)

                    Dim line As String = Split(Me.tvInstruments.SelectedNode.Text, StringTable.Strings2.GetString(6750))(0)

                    Dim newRadar As New BaseRadar()
                    newRadar.Manager = Me.SandDockManager1

                    If Me.tvInstruments.SelectedNode.Level = 1 Then
                        line = BuildSentence(Me.tvInstruments.SelectedNode.Text)
                        Astronomy.AngleConverter.EventLog.Add(line)
                        Me.tvInstruments.SelectedNode.Expand()
                    Else
                        Me.tvInstruments.SelectedNode.Collapse()
                    End If

                    newRadar.TabText = line
                    newRadar.Text = newRadar.TabText
                    newRadar.Open()

                    Exit Select

                Case StringTable.Strings2.GetString(44060)

                    Dim line As String = Split(Me.tvInstruments.SelectedNode.Text, StringTable.Strings2.GetString(6750))(0)

                    Dim newCustom As New BaseCustom()
                    newCustom.Manager = Me.SandDockManager1

                    If Me.tvInstruments.SelectedNode.Level = 1 Then
                        line = BuildSentence(Me.tvInstruments.SelectedNode.Text)
                        Astronomy.AngleConverter.EventLog.Add(line)
                        Me.tvInstruments.SelectedNode.Expand()
                    Else
                        Me.tvInstruments.SelectedNode.Collapse()
                    End If

                    newCustom.TabText = line
                    newCustom.Text = newCustom.TabText
                    newCustom.Open()

                    Exit Select

                Case StringTable.Strings2.GetString(15662)

                    Dim line As String = Split(Me.tvInstruments.SelectedNode.Text, StringTable.Strings2.GetString(6750))(0)

                    Dim newBAM As New BaseBAM()
                    newBAM.Manager = Me.SandDockManager1

                    If Me.tvInstruments.SelectedNode.Level = 1 Then
                        line = BuildSentence(Me.tvInstruments.SelectedNode.Text)
                        Astronomy.AngleConverter.EventLog.Add(line)
                        Me.tvInstruments.SelectedNode.Expand()
                    Else
                        Me.tvInstruments.SelectedNode.Collapse()
                    End If

                    newBAM.TabText = line
                    newBAM.Text = newBAM.TabText
                    newBAM.Open()

                    Exit Select

                Case StringTable.Strings2.GetString(12956)

                    Dim line As String = Split(Me.tvInstruments.SelectedNode.Text, StringTable.Strings2.GetString(6750))(0)

                    Dim newHeading As New BaseHeading()
                    newHeading.Manager = Me.SandDockManager1

                    If Me.tvInstruments.SelectedNode.Level = 1 Then
                        line = BuildSentence(Me.tvInstruments.SelectedNode.Text)
                        Astronomy.AngleConverter.EventLog.Add(line)
                        Me.tvInstruments.SelectedNode.Expand()
                    Else
                        Me.tvInstruments.SelectedNode.Collapse()
                    End If

                    newHeading.TabText = line
                    newHeading.Text = newHeading.TabText
                    newHeading.Open()

                    Exit Select

                ' The target branch works differently from the instrument branches: it does not
                ' use the level test and writes no log entry, and instead chooses the window class
                ' from a row in the target table.
                Case StringTable.Strings2.GetString(6740)

                    Dim parts As String() = Split(Me.tvInstruments.SelectedNode.Text, StringTable.Strings2.GetString(6750))
                    Dim targetId As String
                    ' target starts as a plain Object. If no row matches or the row's type matches
                    ' none of the cases, the late-bound Manager assignment below fails and the
                    ' inner Catch shows a message.
                    Dim target As Object = New Object()
                    Dim first As String = parts(0)

                    ' When the text before the separator is the prefix string itself, the node is
                    ' a bare category entry and not a specific target, so OpenInstrumentAndRun is
                    ' called with Nothing arguments and the method ends.
                    If first = StringTable.Strings2.GetString(6740) Then
                        OpenInstrumentAndRun(Nothing, Nothing)
                        Return
                    End If

                    targetId = first

                    ' Every row is scanned with no early exit, so if several rows share this
                    ' TargetID, the last one whose type is recognised decides the class.
                    For Each row As dsInstruments.dtTargetRow In Astronomy.AngleConverter.TargetTable.Rows
                        If row.TargetID = targetId Then
                            Dim targetType As String = row.TargetType

                            ' A row whose type matches none of these cases leaves target as it
                            ' was, either the plain Object or a class chosen from an earlier
                            ' matching row.
                            Select Case targetType
                                Case StringTable.Strings2.GetString(124)
                                    target = New AIS_ClassA_Vessel()
                                Case StringTable.Strings2.GetString(7402)
                                    target = New AIS_ClassB_Vessel()
                                Case StringTable.Strings2.GetString(21194)
                                    target = New AIS_Base_Station()
                                Case StringTable.Strings2.GetString(11082)
                                    target = New AIS_SAR_Aircraft()
                                Case StringTable.Strings2.GetString(26252)
                                    target = New AIS_Aid_To_Navigation()
                            End Select
                        End If
                    Next

                    ' These calls are resolved at run time on whatever object target holds, and
                    ' that works only when one of the target classes was created above.
                    Try
                        target.Manager = Me.SandDockManager1
                        target.TabText = targetId
                        target.Text = target.TabText
                        target.Open()
                    Catch ex As Exception
                        ' Any failure while setting up or opening the target window ends here with
                        ' a message box, and nothing is rethrown to the outer handler.
                        MsgBox(StringTable.Strings2.GetString(56466))
                    End Try

            End Select

        Catch ex As Exception

        End Try

    End Sub


End Class
