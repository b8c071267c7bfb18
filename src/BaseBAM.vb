' Declares the designer-side half of a tabbed document: its labels and text boxes, a Windows Forms
' timer, and fields for receiving UDP data (a client, a remote endpoint, a thread, a port and some
' activity state). The constructor builds the controls through InitializeComponent, and Dispose
' releases the designer's component container before handing off to the base class.
Imports System.Net
Imports System.Net.Sockets

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BaseBAM
    Inherits TD.SandDock.UserTabbedDocument

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers elsewhere in the class bind to these controls with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbDescText As System.Windows.Forms.TextBox
    Friend WithEvents tbRevCount As System.Windows.Forms.TextBox
    Friend WithEvents tbAlertIdent As System.Windows.Forms.TextBox
    Friend WithEvents tbAlertState As System.Windows.Forms.TextBox
    Friend WithEvents tbAlertCat As System.Windows.Forms.TextBox
    Friend WithEvents tbSeqMsgIdent As System.Windows.Forms.TextBox
    Friend WithEvents tbTotALF As System.Windows.Forms.TextBox
    Friend WithEvents tbEscCount As System.Windows.Forms.TextBox
    Friend WithEvents tbAlertInst As System.Windows.Forms.TextBox
    Friend WithEvents tbManufacturer As System.Windows.Forms.TextBox
    Friend WithEvents tbAlertPri As System.Windows.Forms.TextBox
    Friend WithEvents tbTime As System.Windows.Forms.TextBox
    Friend WithEvents tbSentNo As System.Windows.Forms.TextBox
    Friend WithEvents tbIdent As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents tbNoAlertEntries As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lbSentencesinStack As System.Windows.Forms.Label
    ''' <summary>
    ''' The timer is created at declaration, so it already exists before InitializeComponent runs. A
    ''' Windows Forms Timer raises Tick on the UI thread.
    ''' </summary>
    Friend WithEvents timerBAM As System.Windows.Forms.Timer = New System.Windows.Forms.Timer()

    Private _currentPort As Integer
    Private _isListening As Boolean
    Private _lastActivity As DateTime
    Public Timer_Interval As Long
    Private _connectionState As Integer
    Private _receivedText As String = ""
    Public receivingUdpClient As UdpClient
    ''' <summary>
    ''' IPAddress.Any with port 0 matches no particular sender. This is the usual value passed ByRef
    ''' to UdpClient.Receive, which overwrites it with the sender's address and port.
    ''' </summary>
    Public RemoteIpEndPoint As IPEndPoint = New System.Net.IPEndPoint(IPAddress.Any, 0)
    Public ThreadReceive As Threading.Thread


    ''' <summary>
    ''' MyBase.New runs first so the base tabbed document is set up before InitializeComponent adds
    ''' controls to it.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub 'New

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call, not on finalization, and
        ' only if one was created. The base Dispose runs in every case.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
