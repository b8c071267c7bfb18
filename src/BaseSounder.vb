' Sets up a sounder tab and updates the instrument tree when the tab closes. On load it reads the
' general settings row, adds pending serial port names to the port combo box and fills the tree
' nodes. On closing, the SaveAlways and SaveAsk flags decide whether the tab's data goes to
' ForwardToHelper and whether LoadSounders runs afterwards. Unless the user cancels, the tab is
' then added under an instruments tree node when the sounder table has a row of its type.
Imports System.IO.Ports
Imports BitStreamCom
Imports System.Threading

Partial Public Class BaseSounder
    Inherits TD.SandDock.UserTabbedDocument

    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsFloat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsDock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents udMaxRange As System.Windows.Forms.NumericUpDown
    Friend WithEvents strP As System.Windows.Forms.TextBox
    Friend WithEvents optP As System.Windows.Forms.RadioButton
    Friend WithEvents timerSounder As System.Windows.Forms.Timer

#Region "variables"
    ''' <summary>
    ''' Display mode handed to ForwardToHelper on every close path except Cancel.
    ''' </summary>
    Private _displayMode As Integer
    ''' <summary>
    ''' Set to True on every close path except Cancel, before the timer is stopped.
    ''' </summary>
    Private _isClosing As Boolean
#End Region

#Region "Document Closing"

    ''' <summary>
    ''' The settings give three paths. SaveAlways alone forwards the data and then reloads. SaveAsk
    ''' prompts the user. With neither set, the data is forwarded without a reload. Every path
    ''' except Cancel then reaches the tree loop below.
    ''' </summary>
    Private Sub BaseSounder_Closing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles MyBase.Closing
        Dim nodes As TreeNode()
        Dim newNode As TreeNode

        ' When both SaveAlways and SaveAsk are set, only the prompt runs.
        If CBool(_generalSettings.SaveAlways) AndAlso Not CBool(_generalSettings.SaveAsk) Then
            _isClosing = True
            timerSounder.Stop()
            ForwardToHelper(_displayMode, Me.TabText)
            LoadSounders()
        End If

        If CBool(_generalSettings.SaveAsk) Then
            Dim answer = MessageBox.Show(mLangRM.GetString("wantsaveprofiles") & vbCrLf & Me.TabText & mLangRM.GetString("sounder"), mLangRM.GetString("saveunsaved"), MessageBoxButtons.YesNoCancel)
            ' Cancel keeps the tab open and returns before the tree loop, so no node is added.
            If answer = Windows.Forms.DialogResult.Cancel Then
                e.Cancel = True
                Exit Sub
            ElseIf answer = Windows.Forms.DialogResult.Yes Then
                _isClosing = True
                timerSounder.Stop()
                ForwardToHelper(_displayMode, Me.TabText)
                LoadSounders()
            ElseIf answer = Windows.Forms.DialogResult.No Then
                _isClosing = True
                timerSounder.Stop()
                ForwardToHelper(_displayMode, Me.TabText)
            End If
        End If

        If Not CBool(_generalSettings.SaveAlways) AndAlso Not CBool(_generalSettings.SaveAsk) Then
            _isClosing = True
            timerSounder.Stop()
            ForwardToHelper(_displayMode, Me.TabText)
        End If

        'add this sounder to the instruments tree
        For Each sounderRow As dsInstruments.dtSounderRow In Global.Astronomy.AngleConverter.SounderTable.Rows
            If sounderRow.sntype = Me.TabText Then
                nodes = My.Forms.MainForm.tvInstruments.Nodes.Find(StringTable.Strings2.GetString(40220), True)
                ' The first found node becomes the main form's selected node and is used as the
                ' parent, so closing also changes the tree selection.
                My.Forms.MainForm.tvInstruments.SelectedNode = nodes(0)
                newNode = New TreeNode()
                newNode.Name = Me.TabText
                newNode.Text = Me.TabText & StringTable.Strings2.GetString(6756) & tbDesc.Text & StringTable.Strings2.GetString(6764)
                My.Forms.MainForm.tvInstruments.SelectedNode.Nodes.Add(newNode)
                ' The tree is sorted again after each add, so the new node takes its sorted place.
                My.Forms.MainForm.tvInstruments.Sort()
                Exit Sub
            End If
        Next
    End Sub

#End Region

#Region "Serial Port"

    Private Sub RefreshPorts(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Only the first settings row is used. If the table is empty, _generalSettings keeps its
        ' earlier value, which the closing handler reads.
        If Global.Astronomy.AngleConverter.GeneralSettingsTable.Rows.Count > 0 Then
            _generalSettings = DirectCast(Global.Astronomy.AngleConverter.GeneralSettingsTable.Rows(0), dsSettings.dtGeneralSettingsRow)
        End If

        ' Names are appended without clearing cmbSelectedPort, so each call adds them again.
        For Each port As SerialPort In Global.Astronomy.AngleConverter.PendingPorts
            cmbSelectedPort.Items.Add(port.PortName)
        Next
        ' The combo field is replaced by the object ConvertValue returns, and later code in the
        ' class uses that object.
        Me.cmbSelectedPort = Global.Astronomy.AngleConverter.ConvertValue(Me.cmbSelectedPort)

        PopulateTreeNodes()
    End Sub

#End Region

End Class
