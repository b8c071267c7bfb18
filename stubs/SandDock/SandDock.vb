' Stand-in for TD.SandDock, a commercial docking library that no package registry serves.
' It holds only the types and members the program uses, with a small working behaviour on plain
' Windows Forms: the manager keeps documents as pages of a TabControl placed in its owner form,
' a DockableWindow is a panel docked at a side inside its DockContainer, OpenFloating shows the
' control in a small form of its own, and Close raises Closing and honours Cancel.
Imports System.ComponentModel

Namespace TD.SandDock

    Public Enum DockSituation
        None
        Docked
        Document
        Floating
    End Enum

    Public Enum WindowOpenMethod
        OnScreen
        OnScreenSelect
        OnScreenActivate
    End Enum

    Public Class DockingRules
        Public Property AllowDockTop As Boolean = True
        Public Property AllowDockBottom As Boolean = True
        Public Property AllowDockLeft As Boolean = True
        Public Property AllowDockRight As Boolean = True
        Public Property AllowFloat As Boolean = True
        Public Property AllowTab As Boolean = True
    End Class

    Public Class DockControlEventArgs
        Inherits EventArgs
        Public ReadOnly Property DockControl As DockControl
        Public Sub New(control As DockControl)
            DockControl = control
        End Sub
    End Class

    Public Class DockControlClosingEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property DockControl As DockControl
        Public Sub New(control As DockControl, cancel As Boolean)
            MyBase.New(cancel)
            DockControl = control
        End Sub
    End Class

    Public Delegate Sub DockControlClosingEventHandler(sender As Object, e As DockControlClosingEventArgs)

    Public Class ShowControlContextMenuEventArgs
        Inherits DockControlEventArgs
        Public ReadOnly Property Position As Point
        Public Sub New(control As DockControl, position As Point)
            MyBase.New(control)
            Me.Position = position
        End Sub
    End Class

    ''' <summary>A window the manager shows as a document tab, a docked panel or a floating form.</summary>
    Public Class DockControl
        Inherits UserControl

        Private _tabText As String = ""
        Private _collapsed As Boolean
        Private _floatingForm As Form

        Public Event Closing As DockControlClosingEventHandler

        Public Property Manager As SandDockManager
        Public Property DockingRules As DockingRules = New DockingRules()
        Public Property ToolTipText As String = ""
        Public Property FloatingSize As Size = New Size(400, 300)
        Public ReadOnly Property UniqueKey As String = Guid.NewGuid().ToString()
        Public Property DockSituation As DockSituation = DockSituation.None

        Public Property TabText As String
            Get
                Return _tabText
            End Get
            Set(value As String)
                _tabText = value
                If TypeOf Parent Is TabPage Then Parent.Text = value
                If _floatingForm IsNot Nothing Then _floatingForm.Text = value
            End Set
        End Property

        ''' <summary>A docked window is collapsed to its title; a document or floating window ignores it.</summary>
        Public Property Collapsed As Boolean
            Get
                Return _collapsed
            End Get
            Set(value As Boolean)
                _collapsed = value
                If DockSituation = DockSituation.Docked AndAlso Parent IsNot Nothing Then Parent.Visible = Not value
            End Set
        End Property

        Public Sub Open()
            Open(WindowOpenMethod.OnScreenActivate)
        End Sub

        Public Overridable Sub Open(method As WindowOpenMethod)
            If DockSituation = DockSituation.None OrElse DockSituation = DockSituation.Floating Then
                OpenDocked()
            Else
                Visible = True
                If Parent IsNot Nothing Then Parent.Visible = True
            End If
            If method = WindowOpenMethod.OnScreenActivate Then Activate()
        End Sub

        ''' <summary>Shows the control as a tab page of the manager's documents.</summary>
        Public Sub OpenDocument(method As WindowOpenMethod)
            If Manager Is Nothing Then Return
            Dim page = Manager.DocumentPageOf(Me)
            DetachFloating()
            Dock = DockStyle.Fill
            Visible = True
            page.Controls.Add(Me)
            DockSituation = DockSituation.Document
            If method <> WindowOpenMethod.OnScreen Then Activate()
        End Sub

        ''' <summary>Shows the control docked in the container it was placed in, or as a document when it has none.</summary>
        Public Overridable Sub OpenDocked()
            OpenDocument(WindowOpenMethod.OnScreenActivate)
        End Sub

        Public Sub OpenFloating()
            If Manager Is Nothing Then Return
            If _floatingForm Is Nothing Then
                Dim oldParent = Parent
                _floatingForm = New Form With {.Text = TabText, .Size = FloatingSize, .FormBorderStyle = FormBorderStyle.SizableToolWindow, .ShowInTaskbar = False}
                AddHandler _floatingForm.FormClosing, AddressOf FloatingFormClosing
                Dock = DockStyle.Fill
                _floatingForm.Controls.Add(Me)
                Manager.RemovePage(oldParent)
                If Manager.OwnerForm IsNot Nothing Then _floatingForm.Owner = Manager.OwnerForm.FindForm()
            End If
            DockSituation = DockSituation.Floating
            Visible = True
            _floatingForm.Show()
        End Sub

        Private Sub FloatingFormClosing(sender As Object, e As FormClosingEventArgs)
            If e.CloseReason = CloseReason.UserClosing Then
                e.Cancel = True
                Close()
            End If
        End Sub

        Private Sub DetachFloating()
            If _floatingForm Is Nothing Then Return
            Dim form = _floatingForm
            _floatingForm = Nothing
            form.Controls.Remove(Me)
            RemoveHandler form.FormClosing, AddressOf FloatingFormClosing
            form.Dispose()
        End Sub

        Public Sub Activate()
            If Manager Is Nothing Then Return
            Manager.Activate(Me)
        End Sub

        ''' <summary>Raises Closing on the control and the manager; unless cancelled the control leaves the screen.</summary>
        Public Function Close() As Boolean
            Dim e As New DockControlClosingEventArgs(Me, False)
            RaiseEvent Closing(Me, e)
            If Manager IsNot Nothing AndAlso Not e.Cancel Then Manager.RaiseClosing(e)
            If e.Cancel Then Return False
            Dim oldParent = Parent
            DetachFloating()
            If DockSituation = DockSituation.Docked Then
                Visible = False
                If oldParent IsNot Nothing AndAlso Not TypeOf oldParent Is DockContainer Then oldParent.Visible = False
            Else
                If oldParent IsNot Nothing Then oldParent.Controls.Remove(Me)
                If Manager IsNot Nothing Then Manager.RemovePage(oldParent)
                DockSituation = DockSituation.None
            End If
            Return True
        End Function
    End Class

    Public Class TabbedDocument
        Inherits DockControl
    End Class

    Public Class UserTabbedDocument
        Inherits TabbedDocument
    End Class

    ''' <summary>A tool window: a panel docked at a side inside its DockContainer.</summary>
    Public Class DockableWindow
        Inherits DockControl

        Public Overrides Sub OpenDocked()
            If TypeOf Parent Is DockContainer Then
                DockSituation = DockSituation.Docked
                Visible = True
                Parent.Visible = True
            Else
                OpenDocument(WindowOpenMethod.OnScreenActivate)
            End If
        End Sub

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            If TypeOf Parent Is DockContainer Then DockSituation = DockSituation.Docked
        End Sub
    End Class

    ''' <summary>A panel at a side of the form that holds dockable windows.</summary>
    Public Class DockContainer
        Inherits Panel
        Public Property Manager As SandDockManager
    End Class

    ''' <summary>Keeps the open dock controls, the documents as pages of a TabControl in its owner form.</summary>
    Public Class SandDockManager
        Inherits Component

        Private _owner As Control
        Private _documents As TabControl

        Public Event DockControlActivated As EventHandler(Of DockControlEventArgs)
        Public Event DockControlClosing As DockControlClosingEventHandler
        Public Event ShowControlContextMenu As EventHandler(Of ShowControlContextMenuEventArgs)

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property OwnerForm As Control
            Get
                Return _owner
            End Get
            Set(value As Control)
                _owner = value
            End Set
        End Property

        ''' <summary>The tab control of the documents, made and placed in the owner form on first use.</summary>
        Public ReadOnly Property DocumentContainer As TabControl
            Get
                If _documents Is Nothing Then
                    _documents = New TabControl With {.Dock = DockStyle.Fill}
                    AddHandler _documents.SelectedIndexChanged, AddressOf DocumentSelected
                    AddHandler _documents.MouseUp, AddressOf DocumentMouseUp
                    If _owner IsNot Nothing Then
                        _owner.Controls.Add(_documents)
                        _documents.BringToFront()
                    End If
                End If
                Return _documents
            End Get
        End Property

        Friend Function DocumentPageOf(control As DockControl) As TabPage
            If TypeOf control.Parent Is TabPage AndAlso control.Parent.Parent Is _documents Then Return DirectCast(control.Parent, TabPage)
            Dim page As New TabPage(control.TabText)
            DocumentContainer.TabPages.Add(page)
            Return page
        End Function

        Friend Sub RemovePage(parent As Control)
            Dim page = TryCast(parent, TabPage)
            If page IsNot Nothing AndAlso _documents IsNot Nothing AndAlso _documents.TabPages.Contains(page) Then
                _documents.TabPages.Remove(page)
                page.Dispose()
            End If
        End Sub

        Friend Sub Activate(control As DockControl)
            Dim page = TryCast(control.Parent, TabPage)
            If page IsNot Nothing AndAlso _documents IsNot Nothing AndAlso _documents.TabPages.Contains(page) Then
                If _documents.SelectedTab Is page Then
                    RaiseEvent DockControlActivated(Me, New DockControlEventArgs(control))
                Else
                    _documents.SelectedTab = page
                End If
            Else
                RaiseEvent DockControlActivated(Me, New DockControlEventArgs(control))
            End If
            control.Focus()
        End Sub

        Friend Sub RaiseClosing(e As DockControlClosingEventArgs)
            RaiseEvent DockControlClosing(Me, e)
        End Sub

        Private Sub DocumentSelected(sender As Object, e As EventArgs)
            Dim active = ActiveTabbedDocument
            If active IsNot Nothing Then RaiseEvent DockControlActivated(Me, New DockControlEventArgs(active))
        End Sub

        Private Sub DocumentMouseUp(sender As Object, e As MouseEventArgs)
            If e.Button <> MouseButtons.Right Then Return
            For i = 0 To _documents.TabCount - 1
                If _documents.GetTabRect(i).Contains(e.Location) Then
                    _documents.SelectedIndex = i
                    Dim control = ControlOf(_documents.TabPages(i))
                    If control IsNot Nothing Then RaiseEvent ShowControlContextMenu(Me, New ShowControlContextMenuEventArgs(control, e.Location))
                    Return
                End If
            Next
        End Sub

        Private Shared Function ControlOf(page As TabPage) As DockControl
            For Each c As Control In page.Controls
                If TypeOf c Is DockControl Then Return DirectCast(c, DockControl)
            Next
            Return Nothing
        End Function

        ''' <summary>The document on the selected tab, or Nothing when no document is open.</summary>
        Public ReadOnly Property ActiveTabbedDocument As DockControl
            Get
                If _documents Is Nothing OrElse _documents.SelectedTab Is Nothing Then Return Nothing
                Return ControlOf(_documents.SelectedTab)
            End Get
        End Property

        Public Function GetDockControls() As DockControl()
            Dim found As New List(Of DockControl)
            If _owner IsNot Nothing Then Collect(_owner, found)
            Return found.ToArray()
        End Function

        Public Function GetDockControls(situation As DockSituation) As DockControl()
            Return GetDockControls().Where(Function(c) c.DockSituation = situation).ToArray()
        End Function

        Private Sub Collect(parent As Control, found As List(Of DockControl))
            For Each c As Control In parent.Controls
                Dim dock = TryCast(c, DockControl)
                If dock IsNot Nothing Then
                    If dock.Manager Is Me AndAlso dock.DockSituation <> DockSituation.None AndAlso Not (dock.DockSituation = DockSituation.Docked AndAlso Not dock.Visible) Then found.Add(dock)
                Else
                    Collect(c, found)
                End If
            Next
            For Each owned In If(TryCast(parent, Form)?.OwnedForms, New Form() {})
                Collect(owned, found)
            Next
        End Sub
    End Class

End Namespace
