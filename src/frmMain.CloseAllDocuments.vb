Imports System.Data.SqlClient
Imports SandDock = TD.SandDock
Imports System.Runtime.InteropServices
Imports System.Runtime.CompilerServices
Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports System.Security.Cryptography

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub CloseAllDocuments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopAll.Click, CloseAllToolStripMenuItem.Click
        Try
            ' The array is a snapshot, so closing documents inside the loop does not change what
            ' is being iterated.
            Dim Docs() As SandDock.DockControl = Me.DockSite1.GetDockControls()
            For Each doc As SandDock.DockControl In Docs
                Try
                    If (doc.DockSituation = SandDock.DockSituation.Document) Then
                        ' The key is characters two to four of the tab title, so "Xabc1" gives "abc".
                        Dim extension As String = Mid(doc.Text, 2, 3)
                        Select Case extension
                            Case StringTable.Strings2.GetString(6740), _
                                 StringTable.Strings2.GetString(8330), _
                                 StringTable.Strings2.GetString(12956), _
                                 StringTable.Strings2.GetString(15662), _
                                 StringTable.Strings2.GetString(44060), _
                                 StringTable.Strings2.GetString(44070), _
                                 StringTable.Strings2.GetString(44080), _
                                 StringTable.Strings2.GetString(44090), _
                                 StringTable.Strings2.GetString(44100), _
                                 StringTable.Strings2.GetString(44110), _
                                 StringTable.Strings2.GetString(57636)
                                Astronomy.AngleConverter.ErrorState = True
                                ' These kinds are closed by calling a method by name through late
                                ' binding, so the document's own routine runs instead of Close.
                                CallByName(doc, StringTable.Strings2.GetString(57678), CallType.Method, Nothing, Nothing)
                            Case Else
                                Astronomy.AngleConverter.ErrorState = True
                                Astronomy.AngleConverter.ReadingActive = True
                                doc.Close()
                        End Select
                    End If
                Catch exDoc As Exception
                    MessageBox.Show(exDoc.Message)
                End Try
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FreezeMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFreeze.Click
        ' The menu text itself holds the freeze state, and both menu entries are kept in step with
        ' it.
        If (Me.mnuFreeze.Text = StringTable.Strings2.GetString(56582)) Then
            Me.ctxFreeze.Checked = True
            Me.mnuFreeze.Text = StringTable.Strings2.GetString(56562)
            Me.ctxFreeze.Text = StringTable.Strings2.GetString(56562)
        Else
            Me.mnuFreeze.Text = StringTable.Strings2.GetString(56582)
            Me.ctxFreeze.Checked = False
            Me.ctxFreeze.Text = StringTable.Strings2.GetString(56582)
        End If
    End Sub

    Private Sub SaveLayoutMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveLayoutToolStripMenuItem.Click
        If (MessageBox.Show(StringTable.Strings2.GetString(57708), StringTable.Strings2.GetString(57798), MessageBoxButtons.OKCancel) = DialogResult.OK) Then
            SaveDockLayoutOnClose(Nothing, Nothing)
        End If
    End Sub

    Private Sub CheckForUpdatesMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        CheckForNewVersion(True)
    End Sub

    ''' <summary>
    ''' Returns the extension plus the lowest number from 1 to 9999 not already taken. With "Xabc1"
    ''' and "Xabc2" open, "Xabc" gives "Xabc3". If all are taken, the result ends in 9999.
    ''' </summary>
    Private Function GetNextAnonymousDocTitle(ByVal extension As String) As String
        Dim i As Integer
        Dim testname As String
        Dim docs() As SandDock.DockControl
        testname = (extension.Substring(1, 3))
        docs = Me.DockSite1.GetDockControls(SandDock.DockSituation.Document)
        For Each doc As SandDock.TabbedDocument In docs
            If (Mid(doc.Text, 2, 3) = testname) Then
                ' Nothing is removed from this list here, so titles added by earlier calls also
                ' count as taken.
                Astronomy.AngleConverter.EventLog.Add(doc.Text)
            End If
        Next

        For i = 1 To 9999
            testname = extension & i.ToString()
            If (Not Astronomy.AngleConverter.EventLog.Contains(testname)) Then
                Exit For
            End If
        Next
        Return (testname)
    End Function

 End Class
