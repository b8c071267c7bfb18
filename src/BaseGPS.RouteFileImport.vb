' Imports a route file and derives a course and distance from it, plus a handler that sets the
' position update timer's interval. ImportGpsFile prompts for a file only in the two file modes,
' reads every line into _gpsLines and requires the first two lines to start with the same
' string-table marker. The first record fills the two degree input boxes. The second record
' becomes the destination position, and course and distance from the boxes' position to it are
' shown. A cancelled dialog, fewer than two lines, a missing marker or any exception switches the
' off radio button on.
#Region "Imports"

Imports System.IO

#End Region

Partial Public Class BaseGPS
    Inherits TD.SandDock.UserTabbedDocument

#Region "Public Fields"

#End Region

#Region "Private Fields"

    ''' <summary>
    ''' All lines of the last imported file; cleared before each read.
    ''' </summary>
    Dim _gpsLines As ArrayList
    Dim _lineIndex As Integer
    ''' <summary>
    ''' Holds the first record, then is overwritten by the second, so afterwards it carries the
    ''' second line's fields.
    ''' </summary>
    Dim _currentRoute As ParsedRecord

#End Region

#Region "Private Methods Declarations"

    Private Sub ImportGpsFile()
        If GetFileRadioButton(Me).Checked Or GetFileRadioButton2(Me).Checked Then
            ' Clearing the name keeps the dialog from preselecting the previous file.
            GetOpenFileDialog(Me).FileName = String.Empty
            If GetOpenFileDialog(Me).ShowDialog() <> DialogResult.OK Then
                ' Choosing off here makes the check below fail, so nothing is read after a cancel.
                GetOffRadioButton(Me).Checked = True
            Else
                GetHiddenFilePathLabel(Me).Text = GetOpenFileDialog(Me).FileName
            End If
        End If

        ' In a non-file mode that is neither off nor manual, an earlier path in the hidden label
        ' is re-read without prompting.
        If Not GetOffRadioButton(Me).Checked And Not GetManualRadioButton(Me).Checked And GetHiddenFilePathLabel(Me).Text <> "" Then
            Try
                Using MyFile As New StreamReader(CStr(GetHiddenFilePathLabel(Me).Text))
                    Dim FirstLine As String
                    Dim NextLine As String
                    Dim Temp As String

                    Dim DP1 As CourseAndDistance.DecPos
                    Dim DP2 As CourseAndDistance.DecPos
                    Dim CD As CourseAndDistance

                    _gpsLines.Clear()

                    ' Read the whole file into the line list.
                    While MyFile.Peek() > -1
                        _gpsLines.Add(MyFile.ReadLine())
                    End While

                    MyFile.Close()

                    ' Two lines are needed because the second is read unconditionally once the
                    ' first matches.
                    If _gpsLines.Count < 2 Then
                        MsgBox("")
                        GetOffRadioButton(Me).Checked = True
                        Exit Sub
                    End If

                    _lineIndex = 0
                    FirstLine = CStr(_gpsLines.Item(_lineIndex))

                    If FirstLine.StartsWith(StringTable.Strings2.GetString(33604)) Then
                        _currentRoute = ParseRecord(FirstLine)

                        'Latitude
                        _currentRoute.Text16 = _currentRoute.Text16 & ""
                        ' Builds the box text from the record: Text16 "5130.1234" with Text17 "N"
                        ' gives "51" & "30.1234" & "," & "N" = "5130.1234,N".
                        Temp = Mid(_currentRoute.Text16, 1, 2) & ""
                        Temp = Temp & Mid(_currentRoute.Text16, 3, 8) & ","
                        Temp = Temp & _currentRoute.Text17
                        GetDegreesInputBox1(Me).Text = Temp

                        'Longitude
                        _currentRoute.Text18 = _currentRoute.Text18 & ""
                        ' Longitude keeps three leading characters instead of two; otherwise it is
                        ' built the same way.
                        Temp = Mid(_currentRoute.Text18, 1, 3) & ""
                        Temp = Temp & Mid(_currentRoute.Text18, 4, 8) & ","
                        Temp = Temp & _currentRoute.Text19
                        GetDegreesInputBox2(Me).Text = Temp

                        _lineIndex += 1
                        NextLine = CStr(_gpsLines.Item(_lineIndex))

                        If NextLine.StartsWith(StringTable.Strings2.GetString(33604)) Then
                            ' The main form gets the path only after both lines carry the marker.
                            GetWplPathLabel(GetMainForm(GetSharedContext())).Text = GetHiddenFilePathLabel(Me).Text

                            _currentRoute = ParseRecord(NextLine)

                            ' The start position is parsed back from the input boxes, so it is
                            ' whatever the first record wrote there.
                            DP1.DecLat = ParseExternalDecimal(GetDegreesInputBox1(Me).Text)
                            DP1.DecLon = ReadExternalDecimal(GetDegreesInputBox2(Me).Text)

                            'Latitude
                            _currentRoute.Text16 = _currentRoute.Text16 & ""
                            Temp = Mid(_currentRoute.Text16, 1, 2) & ""
                            Temp = Temp & Mid(_currentRoute.Text16, 3, 8) & ","
                            Temp = Temp & _currentRoute.Text17

                            DP2.DecLat = ParseExternalDecimal(Temp)

                            'Longitude
                            _currentRoute.Text18 = _currentRoute.Text18 & ""
                            Temp = Mid(_currentRoute.Text18, 1, 3) & ""
                            Temp = Temp & Mid(_currentRoute.Text18, 4, 8) & ","
                            Temp = Temp & _currentRoute.Text19

                            DP2.DecLon = ReadExternalDecimal(Temp)

                            CD = New CourseAndDistance(DP1, DP2)

                            GetCourseTextBox(Me).Text = Format(ReadCourse(CD), "")
                            GetCourseCopyTextBox(Me).Text = GetCourseTextBox(Me).Text
                            GetDistanceTextBox(Me).Text = Replace(Format(ReadDistance(CD), ""), "", "", 1, -1, CompareMethod.Binary)
                            ' Shows Text15 of the second record, since _currentRoute was replaced
                            ' above.
                            GetFrame4(Me).Text = "" & _currentRoute.Text15
                            GetCourseCopyTextBox2(Me).Text = GetCourseTextBox(Me).Text
                        Else
                            MsgBox("")
                            GetOffRadioButton(Me).Checked = True
                        End If
                    Else
                        MsgBox("")
                        GetOffRadioButton(Me).Checked = True
                    End If
                End Using
            Catch ex As Exception
                ' Catches read and parse failures alike and resets the mode to off.
                MsgBox("Error reading file >" & vbCrLf & ex.Message)
                GetOffRadioButton(Me).Checked = True
            End Try
        End If

    End Sub

#End Region

#Region "Control Event Handlers"

    ''' <summary>
    ''' Runs on the up-down control's ValueChanged, not on a timer tick.
    ''' </summary>
    Private Sub OnUpdateTimerTick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles udPosUpdate.ValueChanged

        ' The up-down value is in seconds; 2.5 becomes 2500 milliseconds.
        PositionUpdateTimerInterval = CLng(GetUdPosUpdate(Me).Value * 1000)

        InvokeBaseUpdate(Me).Interval = CInt(PositionUpdateTimerInterval)

    End Sub

#End Region

End Class
