Imports System.Runtime.CompilerServices

Partial Public Class BaseBAM
    Inherits TD.SandDock.UserTabbedDocument

    Public Delegate Sub SettheText(ByVal textobject As System.Windows.Forms.TextBox, ByVal text As String)
    Public Delegate Sub SetStack(ByVal textobject As System.Windows.Forms.Label, ByVal text As Integer)

    ''' <summary>The first general settings row, read when the window loads; it holds the save policy.</summary>
    Private _generalSettings As dsSettings.dtGeneralSettingsRow

    ''' <summary>The port list's selected entry when the window loaded.</summary>
    Private SelectedPort As Object

    ''' <summary>This tab's row in the BAM table (its ID) is keyed by the tab text.</summary>
    Friend ReadOnly Property HowManyBAM As String
        Get
            Return Me.TabText
        End Get
    End Property

    Friend ReadOnly Property Timer1 As System.Windows.Forms.Timer
        Get
            Return timerBAM
        End Get
    End Property

#Region " The layout's names of the declared controls "

    Friend Property ChecksumCheckBox As System.Windows.Forms.CheckBox
        Get
            Return chkChecksum
        End Get
        Set(value As System.Windows.Forms.CheckBox)
            chkChecksum = value
        End Set
    End Property

    Friend Property DescBox As System.Windows.Forms.TextBox
        Get
            Return tbDesc
        End Get
        Set(value As System.Windows.Forms.TextBox)
            tbDesc = value
        End Set
    End Property

    Friend Property PortButton As System.Windows.Forms.Button
        Get
            Return btnStop
        End Get
        Set(value As System.Windows.Forms.Button)
            btnStop = value
        End Set
    End Property

    Friend Property IntervalBox As System.Windows.Forms.NumericUpDown
        Get
            Return tbInterval
        End Get
        Set(value As System.Windows.Forms.NumericUpDown)
            tbInterval = value
        End Set
    End Property

    Friend Property PortLabel As System.Windows.Forms.Label
        Get
            Return Label100
        End Get
        Set(value As System.Windows.Forms.Label)
            Label100 = value
        End Set
    End Property

    Friend Property PortParametersLabel As System.Windows.Forms.Label
        Get
            Return lblPortParameters
        End Get
        Set(value As System.Windows.Forms.Label)
            lblPortParameters = value
        End Set
    End Property

    Friend Property ReceiveNextButton As System.Windows.Forms.Button
        Get
            Return btnReceiveNext
        End Get
        Set(value As System.Windows.Forms.Button)
            btnReceiveNext = value
        End Set
    End Property

    Friend Property SelectedPortCombo As System.Windows.Forms.ComboBox
        Get
            Return cmbSelectedPort
        End Get
        Set(value As System.Windows.Forms.ComboBox)
            cmbSelectedPort = value
        End Set
    End Property

    Friend Property ParsedGroup As System.Windows.Forms.GroupBox
        Get
            Return grpParsed
        End Get
        Set(value As System.Windows.Forms.GroupBox)
            grpParsed = value
        End Set
    End Property

    Friend Property NoAlertEntriesBox As System.Windows.Forms.TextBox
        Get
            Return tbNoAlertEntries
        End Get
        Set(value As System.Windows.Forms.TextBox)
            tbNoAlertEntries = value
        End Set
    End Property

    Friend Property TextBox1 As System.Windows.Forms.TextBox
        Get
            Return tbDescText
        End Get
        Set(value As System.Windows.Forms.TextBox)
            tbDescText = value
        End Set
    End Property

    Friend Property RevCountBox As System.Windows.Forms.TextBox
        Get
            Return tbRevCount
        End Get
        Set(value As System.Windows.Forms.TextBox)
            tbRevCount = value
        End Set
    End Property

    Friend Property AlertIdentBox As System.Windows.Forms.TextBox
        Get
            Return tbAlertIdent
        End Get
        Set(value As System.Windows.Forms.TextBox)
            tbAlertIdent = value
        End Set
    End Property

    Friend Property AlertStateBox As System.Windows.Forms.TextBox
        Get
            Return tbAlertState
        End Get
        Set(value As System.Windows.Forms.TextBox)
            tbAlertState = value
        End Set
    End Property

    Friend Property AlertCatBox As System.Windows.Forms.TextBox
        Get
            Return tbAlertCat
        End Get
        Set(value As System.Windows.Forms.TextBox)
            tbAlertCat = value
        End Set
    End Property

    Friend Property SeqMsgIdentBox As System.Windows.Forms.TextBox
        Get
            Return tbSeqMsgIdent
        End Get
        Set(value As System.Windows.Forms.TextBox)
            tbSeqMsgIdent = value
        End Set
    End Property

    Friend Property TotalAlfBox As System.Windows.Forms.TextBox
        Get
            Return tbTotALF
        End Get
        Set(value As System.Windows.Forms.TextBox)
            tbTotALF = value
        End Set
    End Property

    Friend Property EscCountBox As System.Windows.Forms.TextBox
        Get
            Return tbEscCount
        End Get
        Set(value As System.Windows.Forms.TextBox)
            tbEscCount = value
        End Set
    End Property

    Friend Property AlertInstBox As System.Windows.Forms.TextBox
        Get
            Return tbAlertInst
        End Get
        Set(value As System.Windows.Forms.TextBox)
            tbAlertInst = value
        End Set
    End Property

    Friend Property ManufacturerBox As System.Windows.Forms.TextBox
        Get
            Return tbManufacturer
        End Get
        Set(value As System.Windows.Forms.TextBox)
            tbManufacturer = value
        End Set
    End Property

    Friend Property AlertPriBox As System.Windows.Forms.TextBox
        Get
            Return tbAlertPri
        End Get
        Set(value As System.Windows.Forms.TextBox)
            tbAlertPri = value
        End Set
    End Property

    Friend Property TimeBox As System.Windows.Forms.TextBox
        Get
            Return tbTime
        End Get
        Set(value As System.Windows.Forms.TextBox)
            tbTime = value
        End Set
    End Property

    Friend Property SentNoBox As System.Windows.Forms.TextBox
        Get
            Return tbSentNo
        End Get
        Set(value As System.Windows.Forms.TextBox)
            tbSentNo = value
        End Set
    End Property

    Friend Property IdentBox As System.Windows.Forms.TextBox
        Get
            Return tbIdent
        End Get
        Set(value As System.Windows.Forms.TextBox)
            tbIdent = value
        End Set
    End Property

    Friend Property BamSentencesBox As System.Windows.Forms.TextBox
        Get
            Return tbBAMSentences
        End Get
        Set(value As System.Windows.Forms.TextBox)
            tbBAMSentences = value
        End Set
    End Property

    Friend Property RespondButton As System.Windows.Forms.Button
        Get
            Return btnRespond
        End Get
        Set(value As System.Windows.Forms.Button)
            btnRespond = value
        End Set
    End Property

    Friend Property CommandCombo As System.Windows.Forms.ComboBox
        Get
            Return cmbCommand
        End Get
        Set(value As System.Windows.Forms.ComboBox)
            cmbCommand = value
        End Set
    End Property

    Friend Shadows Property ContextMenu As System.Windows.Forms.ContextMenuStrip
        Get
            Return ContextMenuStrip1
        End Get
        Set(value As System.Windows.Forms.ContextMenuStrip)
            ContextMenuStrip1 = value
        End Set
    End Property

    Friend Property FloatMenuItem As System.Windows.Forms.ToolStripMenuItem
        Get
            Return tsFloat
        End Get
        Set(value As System.Windows.Forms.ToolStripMenuItem)
            tsFloat = value
        End Set
    End Property

    Friend Property DockMenuItem As System.Windows.Forms.ToolStripMenuItem
        Get
            Return tsDock
        End Get
        Set(value As System.Windows.Forms.ToolStripMenuItem)
            tsDock = value
        End Set
    End Property

    Friend Property Separator As System.Windows.Forms.ToolStripSeparator
        Get
            Return ToolStripSeparator1
        End Get
        Set(value As System.Windows.Forms.ToolStripSeparator)
            ToolStripSeparator1 = value
        End Set
    End Property

    Friend Property CloseMenuItem As System.Windows.Forms.ToolStripMenuItem
        Get
            Return tsClose
        End Get
        Set(value As System.Windows.Forms.ToolStripMenuItem)
            tsClose = value
        End Set
    End Property

    Friend Property ToolTip As System.Windows.Forms.ToolTip
        Get
            Return ToolTip1
        End Get
        Set(value As System.Windows.Forms.ToolTip)
            ToolTip1 = value
        End Set
    End Property

    Friend Property SentencesInStackLabel As System.Windows.Forms.Label
        Get
            Return lbSentencesinStack
        End Get
        Set(value As System.Windows.Forms.Label)
            lbSentencesinStack = value
        End Set
    End Property

#End Region

    Friend Sub SetToolTipControl(ByVal value As System.Windows.Forms.ToolTip)
        ToolTip1 = value
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Shared Function GetToolTip(e As Object) As Object
        Return DirectCast(e, BaseBAM).ToolTip1
    End Function

    Private Shared Sub SaveInstruments()
        Astronomy.AngleConverter.SaveSchema()
    End Sub

    Private Shared Function ValidatePort(ByVal portIndex As Integer, ByVal owner As String) As Boolean
        Return CBool(Astronomy.AngleConverter.TryInvokePortMethod(portIndex, owner))
    End Function

    Private Shared Sub setGlobals(ByVal portIndex As Integer, ByVal owner As String)
        Astronomy.AngleConverter.ExportRecord(portIndex, owner)
    End Sub

    Private Shared Sub GenerateSentences(ByVal owner As String, ByVal description As String, ByVal portIndex As Integer, ByVal sentence As String, ByVal checksum As Boolean)
        Astronomy.AngleConverter.ApplyPortSettings(owner, description, portIndex, sentence, checksum)
    End Sub

    ''' <summary>
    ''' Drops the sentence shown so far (the head of the queue), so that the next one comes to the
    ''' head.
    ''' </summary>
    Private Sub PrepareReceive()
        If CType(Astronomy.AngleConverter.PendingQueue, Queue).Count > 0 Then
            CType(Astronomy.AngleConverter.PendingQueue, Queue).Dequeue()
        End If
    End Sub

    ''' <summary>Shows how many sentences are queued.</summary>
    Private Sub RefreshStack()
        cSetStack(lbSentencesinStack, CType(Astronomy.AngleConverter.PendingQueue, Queue).Count)
    End Sub

    ''' <summary>
    ''' Runs on the receive thread: the received text goes to the queue (the module keeps the alert
    ''' lines), and the head of the queue and the count are shown through the delegates.
    ''' </summary>
    Private Sub ProcessSentence(ByVal receivedData As String)
        Astronomy.AngleConverter.ParseReceivedLines(receivedData)
        If CType(Astronomy.AngleConverter.PendingQueue, Queue).Count > 0 Then
            cSetText(tbBAMSentences, CStr(CType(Astronomy.AngleConverter.PendingQueue, Queue).Peek()))
        End If
        RefreshStack()
    End Sub

End Class
