Partial Public Class BaseCustom
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>The general settings row (save policy), read when the tab loads.</summary>
    Private _generalSettings As dsSettings.dtGeneralSettingsRow

    Public Sub New()
        InitializeComponent()
    End Sub

    'Overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Closing the tab: as the general settings say, the row and the sentence file are saved always,
    ''' never, or on Yes of the prompt (Cancel keeps the tab open). A tab with a saved row gets its
    ''' node back under the custom folder of the instruments tree.
    ''' </summary>
    Private Sub BaseCustom_Closing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles MyBase.Closing
        Dim answer As DialogResult
        Dim folders As TreeNode()
        Dim newNode As TreeNode

        If CBool(_generalSettings.SaveAlways) Then
            SaveCustomInstruments()
        End If

        If CBool(_generalSettings.SaveAsk) Then
            answer = MessageBox.Show(StringTable.Strings2.GetString(6666) & Me.TabText & StringTable.Strings2.GetString(6694), StringTable.Strings2.GetString(6700), MessageBoxButtons.YesNoCancel)
            If answer = DialogResult.Cancel Then
                e.Cancel = True
                Exit Sub
            ElseIf answer = DialogResult.Yes Then
                SaveCustomInstruments()
            End If
        End If

        For Each row As dsInstruments.dtCustomRow In CType(Astronomy.AngleConverter.CustomTable, DataTable).Rows
            If row.ID = Me.TabText Then
                folders = My.Forms.frmMain.tvInstruments.Nodes.Find(StringTable.Strings2.GetString(20886), True)
                newNode = New TreeNode()
                newNode.Name = Me.TabText
                newNode.Tag = Me.TabText
                newNode.Text = Me.TabText & StringTable.Strings2.GetString(6756) & tbDesc.Text & StringTable.Strings2.GetString(6764)
                newNode.ImageKey = StringTable.Strings2.GetString(20886)
                folders(0).Nodes.Add(newNode)
                My.Forms.frmMain.tvInstruments.Sort()
                Exit Sub
            End If
        Next
    End Sub

#Region "Context menu"

    Private Sub tsFloat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsFloat.Click
        Me.OpenFloating()
    End Sub

    Private Sub tsDock_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsDock.Click
        Me.OpenDocument(TD.SandDock.WindowOpenMethod.OnScreenActivate)
    End Sub

    Private Sub tsClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsClose.Click
        Me.Close()
    End Sub

#End Region

End Class
