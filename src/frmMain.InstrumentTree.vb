' Builds the settings tree view from the instrument DataSet, with one root node, one folder node
' per instrument table and one child node per table row. Each table name is mapped to an item
' type, and that type decides the folder label, how each row's node text is put together, and
' which image key the node gets. The shared IncludeBam setting controls one item type: when it is
' false, that type's folder and rows are left out. Any exception, including one thrown while
' reading the settings row, stops the build and is shown in a message box, and nodes added before
' the failure stay in the tree.
Partial Public Class frmMain
    Inherits Form

    Private Sub PopulateSettingsTree()
        Try

            ' Reads the first general-settings row, so that table must hold at least one row; if
            ' it is empty, the indexer throws and the general Catch reports it.
            Dim objGeneralSettingsRow As dsSettings.dtGeneralSettingsRow = CType(Astronomy.AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
            ' A missing IncludeBam value is written back as the text of False, so the later CBool
            ' calls see a valid boolean string instead of Nothing.
            If objGeneralSettingsRow.IncludeBam Is Nothing Then objGeneralSettingsRow.IncludeBam = CStr(False)

            '-------------------------------
            '-- Load treeview
            '-------------------------------

            Dim rootNode As New TreeNode
            rootNode.Name = StringTable.Strings2.GetString(57840)
            rootNode.Text = StringTable.Strings2.GetString(57860)
            ' The code below always reaches the root as Nodes(0), so the tree is expected to be
            ' empty before this call; otherwise folders would be added under whatever node was
            ' already first.
            Me.tvFiniteStates.Nodes.Add(rootNode)

            ' n holds the index of the last folder added under the root, and starting at -1 makes
            ' the first folder index 0.
            Dim n As Integer = -1
            Dim objItem As String
            Dim ItemType As String = ""
            ' Each table becomes at most one folder, and its name picks ItemType; a name that
            ' matches no case falls back to a default type.
            For Each tbItem As DataTable In Astronomy.AngleConverter.Instruments.Tables
                objItem = tbItem.TableName

                Select Case objItem
                    Case StringTable.Strings2.GetString(45070)
                        ItemType = StringTable.Strings2.GetString(8330)

                    Case StringTable.Strings2.GetString(45084)
                        ItemType = StringTable.Strings2.GetString(43548)

                    Case StringTable.Strings2.GetString(45146)
                        ItemType = StringTable.Strings2.GetString(40220)

                    Case StringTable.Strings2.GetString(45106)
                        ItemType = StringTable.Strings2.GetString(13288)

                    Case StringTable.Strings2.GetString(45128)
                        ItemType = StringTable.Strings2.GetString(36856)

                    Case StringTable.Strings2.GetString(45168)
                        ItemType = StringTable.Strings2.GetString(20578)

                    Case StringTable.Strings2.GetString(45278)
                        ItemType = StringTable.Strings2.GetString(6740)

                    Case StringTable.Strings2.GetString(45192)
                        ItemType = StringTable.Strings2.GetString(20886)

                    Case StringTable.Strings2.GetString(45212)
                        ItemType = StringTable.Strings2.GetString(53682)

                    Case StringTable.Strings2.GetString(45240)
                        ItemType = StringTable.Strings2.GetString(12898)

                    Case StringTable.Strings2.GetString(45264)
                        ItemType = StringTable.Strings2.GetString(15662)

                    Case Else
                        ItemType = StringTable.Strings2.GetString(57898)

                End Select

                ' Adds the folder unless IncludeBam is false and the type is the gated one. For
                ' example, with tables A, B (gated, flag off) and C, A gets folder 0, B adds
                ' nothing and n stays 0, and C gets folder 1.
                If Not (Not CBool(objGeneralSettingsRow.IncludeBam) And ItemType = StringTable.Strings2.GetString(15662)) Then
                    Dim folderNode As New TreeNode
                    folderNode.Name = ItemType
                    folderNode.Text = ItemType
                    folderNode.Tag = ItemType
                    Me.tvFiniteStates.Nodes(0).Nodes.Add(folderNode)
                    n += 1
                    Me.tvFiniteStates.Nodes(0).Expand()
                End If

                ' Rows go into folder n, so the folder for the current table must be added before
                ' this loop runs.
                For Each Row As DataRow In tbItem.Rows
                    Dim __Node As New TreeNode
                    ' The node Name and, further down, its Tag both come from the same key column
                    ' of the row.
                    __Node.Name = CStr(Row(StringTable.Strings2.GetString(57930)))

                    Select Case ItemType
                        Case StringTable.Strings2.GetString(8330)
                            ' Node text is the key column, a separator string, a second
                            ' descriptive column and a closing string; which second column is used
                            ' depends on the type.
                            __Node.Text = Row(StringTable.Strings2.GetString(57930)) & StringTable.Strings2.GetString(6756) & Row(StringTable.Strings2.GetString(57938)) & StringTable.Strings2.GetString(6764)
                            __Node.ImageKey = StringTable.Strings2.GetString(8330)

                        Case StringTable.Strings2.GetString(43548)
                            __Node.Text = Row(StringTable.Strings2.GetString(57930)) & StringTable.Strings2.GetString(6756) & Row(StringTable.Strings2.GetString(6442)) & StringTable.Strings2.GetString(6764)
                            __Node.ImageKey = StringTable.Strings2.GetString(43548)

                        Case StringTable.Strings2.GetString(40220)
                            __Node.Text = Row(StringTable.Strings2.GetString(57930)) & StringTable.Strings2.GetString(6756) & Row(StringTable.Strings2.GetString(6442)) & StringTable.Strings2.GetString(6764)
                            __Node.ImageKey = StringTable.Strings2.GetString(40220)

                        Case StringTable.Strings2.GetString(13288)
                            __Node.Text = Row(StringTable.Strings2.GetString(57930)) & StringTable.Strings2.GetString(6756) & Row(StringTable.Strings2.GetString(6442)) & StringTable.Strings2.GetString(6764)
                            __Node.ImageKey = StringTable.Strings2.GetString(13288)

                        Case StringTable.Strings2.GetString(36856)
                            __Node.Text = Row(StringTable.Strings2.GetString(57930)) & StringTable.Strings2.GetString(6756) & Row(StringTable.Strings2.GetString(5766)) & StringTable.Strings2.GetString(6764)
                            __Node.ImageKey = StringTable.Strings2.GetString(36856)

                        Case StringTable.Strings2.GetString(20578)
                            __Node.Text = Row(StringTable.Strings2.GetString(57930)) & StringTable.Strings2.GetString(6756) & Row(StringTable.Strings2.GetString(6442)) & StringTable.Strings2.GetString(6764)
                            __Node.ImageKey = StringTable.Strings2.GetString(20578)

                        Case StringTable.Strings2.GetString(6740)
                            ' When the preferred descriptive column holds an empty string, the
                            ' text falls back to a different column.
                            If Row(StringTable.Strings2.GetString(6442)) <> "" Then
                                __Node.Text = Row(StringTable.Strings2.GetString(57930)) & StringTable.Strings2.GetString(6756) & Row(StringTable.Strings2.GetString(6442)) & StringTable.Strings2.GetString(6764)
                            Else
                                __Node.Text = Row(StringTable.Strings2.GetString(57930)) & StringTable.Strings2.GetString(6756) & Row(StringTable.Strings2.GetString(57964)) & StringTable.Strings2.GetString(6764)
                            End If

                            ' The image for this type depends on a per-row kind column rather than
                            ' the type itself; a kind that matches no case leaves ImageKey unset.
                            Dim objKind As Object = Row(StringTable.Strings2.GetString(52324))
                            Select Case objKind
                                Case StringTable.Strings2.GetString(124)
                                    __Node.ImageKey = StringTable.Strings2.GetString(6770)

                                Case StringTable.Strings2.GetString(7402)
                                    __Node.ImageKey = StringTable.Strings2.GetString(9762)

                                Case StringTable.Strings2.GetString(21194)
                                    __Node.ImageKey = StringTable.Strings2.GetString(47846)

                                Case StringTable.Strings2.GetString(11082)
                                    __Node.ImageKey = StringTable.Strings2.GetString(48258)

                                Case StringTable.Strings2.GetString(26252)
                                    __Node.ImageKey = StringTable.Strings2.GetString(50390)

                            End Select

                        Case StringTable.Strings2.GetString(20886)
                            __Node.Text = Row(StringTable.Strings2.GetString(57930)) & StringTable.Strings2.GetString(6756) & Row(StringTable.Strings2.GetString(6442)) & StringTable.Strings2.GetString(6764)
                            __Node.ImageKey = StringTable.Strings2.GetString(20886)

                        Case StringTable.Strings2.GetString(53682)
                            __Node.Text = Row(StringTable.Strings2.GetString(57930)) & StringTable.Strings2.GetString(6756) & Row(StringTable.Strings2.GetString(6442)) & StringTable.Strings2.GetString(6764)
                            __Node.ImageKey = StringTable.Strings2.GetString(53682)

                        Case StringTable.Strings2.GetString(12898)
                            __Node.Text = Row(StringTable.Strings2.GetString(57930)) & StringTable.Strings2.GetString(6756) & Row(StringTable.Strings2.GetString(6442)) & StringTable.Strings2.GetString(6764)
                            __Node.ImageKey = StringTable.Strings2.GetString(12898)

                        Case StringTable.Strings2.GetString(15662)
                            ' Text and image are only set when the flag is on, and when it is off
                            ' the node is thrown away at the skip below.
                            If CBool(objGeneralSettingsRow.IncludeBam) Then
                                __Node.Text = Row(StringTable.Strings2.GetString(57930)) & StringTable.Strings2.GetString(6756) & Row(StringTable.Strings2.GetString(6442)) & StringTable.Strings2.GetString(6764)
                                __Node.ImageKey = StringTable.Strings2.GetString(15662)
                            End If

                    End Select

                    ' Skips gated rows when the flag is off. Without this, they would go into
                    ' folder n, which would be the previous table's folder, or would fail when n
                    ' is still -1.
                    If Not CBool(objGeneralSettingsRow.IncludeBam) And ItemType = StringTable.Strings2.GetString(15662) Then Continue For

                    __Node.Tag = Row(StringTable.Strings2.GetString(57930))
                    ' Rows whose type hits the Case Else branch are still added, but none of the
                    ' cases above set their text or image.
                    Me.tvFiniteStates.Nodes(0).Nodes(n).Nodes.Add(__Node)
                Next
            Next

            ' Collapsing everything and then expanding only the root leaves the folders visible
            ' with their rows hidden.
            Me.tvFiniteStates.CollapseAll()
            Me.tvFiniteStates.Nodes(0).Expand()
            Me.tvFiniteStates.Refresh()

        Catch Ex As System.Xml.XmlException
            ' XML parse errors are reported the same way as every other exception, by showing only
            ' the message.
            MsgBox(Ex.Message)

        Catch Ex As Exception
            MsgBox(Ex.Message)

        End Try


    End Sub
End Class
