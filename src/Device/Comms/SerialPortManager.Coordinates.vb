' Formats signed angles given in arc-minutes as degree-and-minute text with a direction taken from
' the sign, moves a position by a random course and distance, and copies values between indexed
' collections and strings. The two formatters and ConvertCoordinate all use minutes of arc, 60 per
' degree, and the formatters share the module-level IsNegative flag, which they clear on entry and
' set only when the input is out of range. PopulateRowsByIndex matches a queued command against
' BaudRate rows and hands matches to ProcessEntry.
Imports FenteNix
Imports StringLookup

Namespace Global.Device.Comms
    Partial Module SerialPortManager

        Public Function FormatAzimuth(ByVal totalMinutes As Decimal) As String
            Dim result As String
            Dim degrees, minutes As Decimal
            Dim direction As String
            Dim parts() As String
            ' Reset on every call, so callers must read IsNegative right after this call and
            ' before the next formatter call.
            IsNegative = False
            ' The sign picks the direction text and the magnitude is used from here on, so -150
            ' gives the same digits as 150.
            If totalMinutes >= 0 Then
                direction = Literals.GetString(79364)
            Else
                direction = Literals.GetString(79358)
                totalMinutes = totalMinutes * -1
            End If
            ' 5400 minutes is 90 degrees, the largest magnitude accepted.
            If totalMinutes > 5400 Then
                result = Literals.GetString(79370)
                IsNegative = True
                Return result
            End If
            If totalMinutes < -5400 Then
                result = Literals.GetString(79404)
                IsNegative = True
                Return result
            End If
            ' Decimal Mod keeps fractions: 125.5 gives minutes 5.5 and degrees (125.5 - 5.5) / 60
            ' = 2.
            minutes = totalMinutes Mod 60
            degrees = (totalMinutes - minutes) / 60
            parts = New String(4) {}
            parts(0) = degrees & Literals.GetString(79438)
            parts(1) = Literals.GetString(79446)
            parts(2) = minutes & Literals.GetString(79454)
            parts(3) = Literals.GetString(79474)
            parts(4) = direction
            result = String.Concat(parts)
            Return result
        End Function

        Public Function FormatHourAngle(ByVal totalMinutes As Decimal) As String
            Dim result As String
            Dim degrees, minutes As Decimal
            Dim direction As String
            Dim parts() As String
            IsNegative = False
            If totalMinutes >= 0 Then
                direction = Literals.GetString(79488)
            Else
                direction = Literals.GetString(79482)
                totalMinutes = totalMinutes * -1
            End If
            ' 10800 minutes is 180 degrees, twice the azimuth limit; otherwise this works like
            ' FormatAzimuth.
            If totalMinutes > 10800 Then
                result = Literals.GetString(79494)
                IsNegative = True
                Return result
            End If
            If totalMinutes < -10800 Then
                result = Literals.GetString(79530)
                IsNegative = True
                Return result
            End If
            minutes = totalMinutes Mod 60
            degrees = (totalMinutes - minutes) / 60
            parts = New String(4) {}
            parts(0) = degrees & Literals.GetString(79566)
            parts(1) = Literals.GetString(79576)
            parts(2) = minutes & Literals.GetString(79584)
            parts(3) = Literals.GetString(79604)
            parts(4) = direction
            result = String.Concat(parts)
            Return result
        End Function

        Public Function JoinAsText(ByVal bits As Object) As String
            Dim builder As System.Text.StringBuilder
            Dim index, value As Integer
            builder = New System.Text.StringBuilder
            ' Appends each item's value as an integer with no separator, so values 1, 0, 1 give
            ' "101".
            For index = 0 To GetItemCount(GetItems(bits)) - 1
                value = CInt(GetItemValue(bits, index))
                builder.Append(value.ToString())
            Next
            Return builder.ToString()
        End Function

        Public Function CopyIndexedValues(ByVal text As Object, ByVal target As Object) As Object
            Dim flag As Boolean
            Dim index As Integer
            ' The target's length drives the loop, and character index+1 of text sets item index,
            ' because Mid is 1-based.
            For index = 0 To GetItemCount(GetItems(target)) - 1
                If Mid(text, index + 1, 1) = Literals.GetString(79672) Then
                    flag = True
                Else
                    flag = False
                End If
                SetItemValue(target, index, flag)
            Next
            Return target
        End Function

        Public Function ConvertCoordinate(ByVal latitude As Decimal, ByVal longitude As Decimal, ByVal distance As Decimal) As CoordinateResult
            Dim course As Decimal
            Dim result As CoordinateResult
            Dim newLongitude, travel, startLongitude, lonDegrees, lonMinutes, lonFraction, startLatitude, latDegrees, latMinutes, latFraction, totalMinutes, courseAngle, courseDegrees, newValue, newDegrees, newMinutes As Double
            Dim randomDistance As Decimal
            Dim scale As Double
            Dim offset As Long
            Dim newLatitude, newLatitudeTerm, startLatitudeTerm, degreesPerRadian As Double

            ' Course is a whole number of degrees from 0 to 359, and the distance is a whole
            ' number from 0 up to one less than distance.
            Randomize()
            course = CDec(Int(360 * Rnd() + 0))
            Randomize()
            randomDistance = CDec(Int(CSng(distance) * Rnd() + 0))

            latDegrees = CDbl(Fix(latitude / 60 / 1))
            latMinutes = CDbl((latitude / 1) Mod 60)
            totalMinutes = (latDegrees * 60 + latMinutes) * 1
            latMinutes += (CDbl(latitude) - totalMinutes) / 1
            latFraction = latMinutes / 60
            startLatitude = latDegrees + latFraction

            lonDegrees = CDbl(Fix(longitude / 60 / 1))
            lonMinutes = CDbl((longitude / 1) Mod 60)
            totalMinutes = (lonDegrees * 60 + lonMinutes) * 1
            lonMinutes += (CDbl(longitude) - totalMinutes) / 1
            lonFraction = lonMinutes / 60
            startLongitude = lonDegrees + lonFraction

            scale = 3600
            ' Dividing and multiplying by 3600 cancels, so travel equals randomDistance.
            travel = CDbl(randomDistance / 3600) * scale
            courseAngle = CDbl(course)
            courseDegrees = courseAngle

            ' Due east or west keeps latitude. Longitude changes by travel times sin(course) over
            ' 60 times cos(latitude), and the formula in the other branch cannot be used here
            ' because it would multiply tan(90 degrees) by ln(1) = 0.
            If courseDegrees = 90 OrElse courseDegrees = 270 Then
                latitude = CDec((latDegrees * 60 + latMinutes) * 1)
                degreesPerRadian = 57.29577951
                startLatitude /= degreesPerRadian
                courseAngle /= degreesPerRadian
                newLongitude = startLongitude - travel * Math.Sin(courseAngle) / (60 * Math.Cos(startLatitude))
                newValue = newLongitude
                newDegrees = Fix(newValue)
                newMinutes = (newValue - newDegrees) * 60
                longitude = CDec((newDegrees * 60 + newMinutes) * 1)
            Else
                degreesPerRadian = 57.29577951
                courseAngle /= degreesPerRadian
                ' Latitude moves by travel times cos(course), divided by 60 to give degrees.
                newLatitude = travel * Math.Cos(courseAngle) / 60 + startLatitude
                newLatitudeTerm = 45 + newLatitude / 2
                newLatitudeTerm /= degreesPerRadian
                newValue = newLatitude
                newDegrees = Fix(newValue)
                newMinutes = (newValue - newDegrees) * 60
                latitude = CDec((newDegrees * 60 + newMinutes) * 1)
                startLatitudeTerm = 45 + startLatitude / 2
                startLatitudeTerm /= degreesPerRadian
                ' Longitude changes by tan(course) times the change in ln(tan(45 + latitude/2))
                ' between the start and new latitudes, scaled back to degrees.
                newLongitude = startLongitude - degreesPerRadian * Math.Tan(courseAngle) * Math.Log(Math.Tan(newLatitudeTerm) / Math.Tan(startLatitudeTerm))
                courseAngle *= degreesPerRadian
                ' On a north or south course the longitude is rebuilt from the original parts, so
                ' tan(course) is not used.
                If courseDegrees = 180 OrElse courseDegrees = 360 Then
                    longitude = CDec((lonDegrees * 60 + lonMinutes) * 1)
                Else
                    newValue = newLongitude
                    newDegrees = Fix(newValue)
                    newMinutes = (newValue - newDegrees) * 60
                    longitude = CDec((newDegrees * 60 + newMinutes) * 1)
                End If
            End If

            ' Brings longitude back into -180 to 180 degrees by adding or subtracting 21600
            ' minutes, so 10900 becomes -10700.
            If longitude < -10800 Then
                offset = 10800
                longitude = longitude + offset + 10800
            End If
            If longitude > 10800 Then
                offset = 10800
                longitude = longitude - offset - 10800
            End If
            result.Latitude = latitude
            result.Longitude = longitude
            Return result
        End Function

        Private Sub PopulateRowsByIndex(ByVal index As Integer)
            Dim value As Object
            ' Late-bound property read on the queued command, used as the key for the row scan
            ' below.
            Dim key As String = CStr(CallByName(CommandQueue(index), Literals.GetString(79678), CallType.Get))
            ' Each matching row is checked separately, so duplicate matching rows call
            ' ProcessEntry(index) more than once.
            For Each row As DataRow In BaudRate.Rows
                If row(Literals.GetString(79698)) = key Then
                    value = row(Literals.GetString(79718))
                    If value = Literals.GetString(79750) Then
                        ProcessEntry(index)
                    End If
                End If
            Next
        End Sub
    End Module
End Namespace
