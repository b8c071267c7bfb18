' Fills this vessel tab's fields from an open GPS document tab when the user asks to link them.
' LinkGpsDevice searches the main form's docked document tabs for one whose caption equals the GPS
' combo text. It copies values read from that tab into three text boxes and two masked boxes, and
' leaves the link box checked only on success.
Imports System.Text
Imports System.Drawing.Drawing2D
Imports System.Net.Sockets
Imports System.Net.Mail
Imports System.Math
Imports System.Convert
Imports System.Runtime.InteropServices

Imports FenteNix.CargoTypes
Imports FenteNix.ShipTypes

Partial Public Class AIS_ClassB_Vessel
    Inherits TD.SandDock.UserTabbedDocument

#Region " Variables "
    'Basic Information
    '-Extra: Button for stopping the new AIS instance
#End Region

#Region " LinkGpsDevice "

    Private Sub LinkGpsDevice()
        Dim bLinked As Boolean
        Dim dockControls As TD.SandDock.DockControl()
        Dim gpsDock As TD.SandDock.DockControl

        bLinked = False
        If GetCheckBoxChecked(GetLinkGpsCheckBox(Me)) Then
            ' The search also needs the combo text's three-character prefix to match a
            ' string-table entry.
            If CompareStrings(GetSubstring(GetComboBoxText(GetGpsComboBox(Me)), 1, 3), StringTable.Strings2.GetString(8330), False) = 0 Then
                dockControls = CType(GetDockControls(GetDockManager(GetMainForm(GetSharedState()))), TD.SandDock.DockControl())
                For Each dock As TD.SandDock.DockControl In dockControls
                    If GetDockSituation(dock) = TD.SandDock.DockSituation.Document Then
                        bLinked = False
                        If CompareStrings(GetDockTabText(dock), GetComboBoxText(GetGpsComboBox(Me)), False) = 0 Then
                            gpsDock = dock
                            ' Each value is read in two steps: a shared member of the dock, then a
                            ' named member of that, converted to text.
                            SetTextBoxText(GetFirstTextBox(Me), ToText(GetMemberValue(GetValue(GetMemberValue(GetValue(gpsDock), StringTable.Strings2.GetString(8340))), StringTable.Strings2.GetString(8362))))
                            ' The second text box mirrors the first.
                            SetTextBoxText(GetSecondTextBox(Me), GetTextBoxText(GetFirstTextBox(Me)))
                            SetTextBoxText(GetThirdTextBox(Me), ToText(GetMemberValue(GetValue(GetMemberValue(GetValue(gpsDock), StringTable.Strings2.GetString(8340))), StringTable.Strings2.GetString(8382))))
                            SetMaskedTextText(GetFirstMaskedBox(Me), ToText(GetMemberValue(GetValue(GetMemberValue(GetValue(gpsDock), StringTable.Strings2.GetString(8340))), StringTable.Strings2.GetString(1674))))
                            SetMaskedTextText(GetSecondMaskedBox(Me), ToText(GetMemberValue(GetValue(GetMemberValue(GetValue(gpsDock), StringTable.Strings2.GetString(8340))), StringTable.Strings2.GetString(1638))))
                            bLinked = True
                            ' The first matching tab wins.
                            Exit For
                        End If
                    End If
                Next
            End If
        End If
        ' Unchecks the box when the prefix or every caption failed to match, so a failed link
        ' never shows as linked.
        SetCheckBoxValue(GetLinkGpsCheckBox(Me), bLinked)
    End Sub

#End Region

End Class
