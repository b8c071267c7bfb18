Partial Public Class BaseBAM
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Close as the general settings say: save always, never, or ask (Cancel keeps the tab open
    ''' and listening). A save writes this tab's row, saves the instruments and puts the node back
    ''' in the tree.
    ''' </summary>
    Private Sub BaseBAM_Closing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles Me.Closing
        Dim result As DialogResult = DialogResult.No

        If CBool(_generalSettings.SaveAsk) Then
            result = MessageBox.Show(StringTable.Strings2.GetString(6666) & Me.TabText & StringTable.Strings2.GetString(6694), StringTable.Strings2.GetString(6700), MessageBoxButtons.YesNoCancel)
            If result = DialogResult.Cancel Then
                e.Cancel = True
                Exit Sub
            End If
        ElseIf CBool(_generalSettings.SaveAlways) Then
            result = DialogResult.Yes
        End If

        StopListening()
        If result = DialogResult.Yes Then
            SyncInstruments()
            AddBamTreeNode()
        End If
    End Sub

    ''' <summary>
    ''' Stops the count timer and the receive thread, releases the port and frees the UDP port
    ''' this tab listened on.
    ''' </summary>
    Private Sub StopListening()
        Me.Timer1.Stop()
        Astronomy.AngleConverter.IsScanning = True
        setGlobals(_currentPort, Me.TabText)
        Try
            If ThreadReceive IsNot Nothing Then ThreadReceive.Abort()
        Catch ex As Exception
        End Try
        If receivingUdpClient IsNot Nothing Then
            receivingUdpClient.Close()
            receivingUdpClient = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Puts this tab's node in the BAM folder of the instruments tree, as the main window makes it
    ''' from the saved row; the folder is there only while the general settings include BAM.
    ''' </summary>
    Private Sub AddBamTreeNode()
        Dim folders As TreeNode()
        Dim newNode As TreeNode

        folders = My.Forms.MainForm.InstrumentTree.Nodes.Find(StringTable.Strings2.GetString(15662), True)
        If folders.Length = 0 OrElse folders(0).Nodes.ContainsKey(Me.HowManyBAM) Then Exit Sub
        newNode = New TreeNode()
        newNode.Name = Me.HowManyBAM
        newNode.Text = Me.HowManyBAM & StringTable.Strings2.GetString(6756) & Me.DescBox.Text & StringTable.Strings2.GetString(6764)
        newNode.ImageKey = StringTable.Strings2.GetString(15662)
        newNode.Tag = Me.HowManyBAM
        folders(0).Nodes.Add(newNode)
        My.Forms.MainForm.InstrumentTree.Sort()
    End Sub

End Class
