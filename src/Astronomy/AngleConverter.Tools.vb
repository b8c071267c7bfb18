Imports FenteNix
Namespace Global.Astronomy
Partial Module AngleConverter

#Region " Tools "

    ''' <summary>
    ''' Este servicio convierte una latitud expresada en minutos arco a una cadena que expresa grados, minutos y hemisferio.
    ''' </summary>
    ''' <param name="Minutes">
    ''' Latitud expresada en minutos arco.
    ''' </param>
    ''' <returns>System.String</returns>
    ''' <remarks></remarks>
    Public Function FormatLatitude(ByVal Minutes As Decimal) As String
        Dim RET As String
        Dim Degs, Mins As Decimal
        Dim Sep As String
        ' Reset on every call. Set True only when the value is out of range.
        IsCompleted = False
        If Minutes < 0 Then
            Sep = StringTable.Strings2.GetString(11070)
            Minutes = Minutes * -1
        Else
            Sep = StringTable.Strings2.GetString(21260)
        End If
        ' 5400 minutes is 90 degrees. Negative input is already flipped, so values are compared as
        ' positive.
        If Minutes > 5400 Then
            RET = StringTable.Strings2.GetString(6876)
            IsCompleted = True
        ElseIf Minutes < -5400 Then
            RET = StringTable.Strings2.GetString(46510)
            IsCompleted = True
        Else
            ' Decimal Mod keeps the fraction. 2730.5 gives 30.5 minutes and 45 degrees.
            Mins = Minutes Mod 60
            Degs = (Minutes - Mins) / 60
            RET = Degs & StringTable.Strings2.GetString(34486) & StringTable.Strings2.GetString(33850) & Mins & StringTable.Strings2.GetString(46544) & StringTable.Strings2.GetString(33858) & Sep
        End If
        Return RET
    End Function

    ''' <summary>
    ''' Este servicio convierte una longitud expresada en minutos arco a una cadena que expresa grados, minutos y hemisferio.
    ''' </summary>
    ''' <param name="Minutes">
    ''' Longitud expresada en minutos arco.
    ''' </param>
    ''' <returns>System.String</returns>
    ''' <remarks></remarks>
    Public Function FormatLongitude(ByVal Minutes As Decimal) As String
        Dim RET As String
        Dim Degs, Mins As Decimal
        Dim Sep As String
        IsCompleted = False
        If Minutes < 0 Then
            Sep = StringTable.Strings2.GetString(26258)
            Minutes = Minutes * -1
        Else
            Sep = StringTable.Strings2.GetString(26252)
        End If
        ' 10800 minutes is 180 degrees.
        If Minutes > 10800 Then
            RET = StringTable.Strings2.GetString(6910)
            IsCompleted = True
        ElseIf Minutes < -10800 Then
            RET = StringTable.Strings2.GetString(46564)
            IsCompleted = True
        Else
            Mins = Minutes Mod 60
            Degs = (Minutes - Mins) / 60
            RET = Degs & StringTable.Strings2.GetString(34538) & StringTable.Strings2.GetString(33850) & Mins & StringTable.Strings2.GetString(46544) & StringTable.Strings2.GetString(33858) & Sep
        End If
        Return RET
    End Function

    ''' <summary>
    ''' Este servicio convierte cada caracter de la cadena en su codigo numerico y devuelve
    ''' los codigos concatenados en una sola cadena.
    ''' </summary>
    ''' <param name="t" >
    ''' Cadena a convertir.
    ''' </param>
    ''' <returns>System.String</returns>
    ''' <remarks></remarks>
    Public Function JoinToString(ByVal t As Object) As String
        Dim x As Integer
        Dim sb As System.Text.StringBuilder
        Dim last As Integer
        Dim val As Integer
        sb = New System.Text.StringBuilder
        ' Codes are joined with no separator, so "AB" gives "6566". An empty string gives an empty
        ' result.
        last = Len(t) - 1
        For x = 0 To last
            val = AscW(CStr(t).Chars(x))
            sb.Append(val.ToString())
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Marca en la lista recibida las posiciones de la cadena cuyo caracter coincide con el buscado.
    ''' </summary>
    ''' <param name="text">Cadena a examinar.</param>
    ''' <param name="marks">Lista de marcas a rellenar.</param>
    ''' <returns>La lista de marcas.</returns>
    ''' <remarks></remarks>
    Public Function MarkSubstringMatches(ByVal text As Object, ByVal marks As Object) As Object
        Dim x As Integer
        Dim match As Boolean
        Dim last As Integer
        ' The length of marks, not of text, bounds the loop. Mid is 1-based, hence x + 1.
        last = Len(marks) - 1
        For x = 0 To last
            If Mid(CStr(text), x + 1, 1) = StringTable.Strings2.GetString(11214) Then
                match = True
            Else
                match = False
            End If
            marks(x) = match
        Next
        Return marks
    End Function

    ''' <summary>
    ''' Desplaza la posicion recibida (en minutos arco) siguiendo un rumbo y una distancia aleatorios
    ''' y devuelve la nueva latitud y longitud.
    ''' </summary>
    ''' <param name="latitude">Latitud, en minutos arco.</param>
    ''' <param name="longitude">Longitud, en minutos arco.</param>
    ''' <param name="distance">Distancia maxima a recorrer.</param>
    ''' <returns>ConversionResult</returns>
    ''' <remarks></remarks>
    Public Function ComputeAngularDifference(ByVal latitude As Decimal, ByVal longitude As Decimal, ByVal distance As Decimal) As ConversionResult
        Dim result As ConversionResult
        Dim offset As Long
        Dim latDeg, latMin, lat1, lonDeg, lonMin, lon1 As Double
        Dim heading, angle, dist, lat2, lon2 As Double
        Dim mercator1, mercator2, rad, wholePart, fraction As Double
        Dim totalMins, latFrac, lonFrac, factor As Double
        Dim course, travelled As Decimal

        Randomize()
        ' Course is a whole number of degrees from 0 to 359.
        course = CDec(Int(360 * Rnd() + 0))
        Randomize()
        ' Travelled is a whole number below distance for positive distance. It is used as minutes
        ' of arc, so dividing by 60 gives degrees.
        travelled = CDec(Int(distance * Rnd() + 0))
        latDeg = Int(latitude / 60 / 1)
        latMin = (latitude / 1) Mod 60
        totalMins = (latDeg * 60 + latMin) * 1
        ' Int floors and Mod keeps the sign, so this adds back the gap for negative input. -30
        ' gives latDeg -1 and latMin -30; adding 60 makes latMin 30 and lat1 -0.5 degrees.
        latMin += (latitude - totalMins) / 1
        latFrac = latMin / 60
        lat1 = latDeg + latFrac
        lonDeg = Int(longitude / 60 / 1)
        lonMin = (longitude / 1) Mod 60
        totalMins = (lonDeg * 60 + lonMin) * 1
        lonMin += (longitude - totalMins) / 1
        lonFrac = lonMin / 60
        lon1 = lonDeg + lonFrac
        factor = 3600
        dist = (travelled / 3600) * factor
        heading = course
        angle = heading

        ' Due east or west the Mercator formula needs tan(90), so the longitude change is the
        ' distance divided by 60 and by cos(latitude) instead.
        If angle = 90 OrElse angle = 270 Then
            latitude = CDec((latDeg * 60 + latMin) * 1)
            ' Degrees per radian.
            rad = 57.29577951
            lat1 /= rad
            heading /= rad
            lon2 = lon1 - dist * Math.Sin(heading) / (60 * Math.Cos(lat1))
            wholePart = Int(lon2)
            fraction = (lon2 - wholePart) * 60
            longitude = CDec((wholePart * 60 + fraction) * 1)
        Else
            rad = 57.29577951
            heading /= rad
            lat2 = dist * Math.Cos(heading) / 60 + lat1
            mercator2 = 45 + lat2 / 2
            mercator2 /= rad
            wholePart = Int(lat2)
            fraction = (lat2 - wholePart) * 60
            latitude = CDec((wholePart * 60 + fraction) * 1)
            mercator1 = 45 + lat1 / 2
            mercator1 /= rad
            ' The degree difference of tan(45 + lat/2) scaled by tan(course) gives the longitude
            ' change. Multiplying by rad turns the radian result back into degrees.
            lon2 = lon1 - rad * Math.Tan(heading) * Math.Log(Math.Tan(mercator2) / Math.Tan(mercator1))
            heading *= rad
            ' Due north or south the longitude is kept as given rather than taken from a near-zero
            ' tangent.
            If angle = 180 OrElse angle = 360 Then
                longitude = CDec((lonDeg * 60 + lonMin) * 1)
            Else
                wholePart = Int(lon2)
                fraction = (lon2 - wholePart) * 60
                longitude = CDec((wholePart * 60 + fraction) * 1)
            End If
        End If

        ' Wraps once by 21600 minutes (360 degrees). -10900 becomes 10700.
        If longitude < -10800 Then
            offset = 10800
            longitude = longitude + offset + 10800
        End If
        If longitude > 10800 Then
            offset = 10800
            longitude = longitude - offset - 10800
        End If
        ' Minimum carries the latitude and Maximum the longitude, both in arc minutes.
        result.Minimum = latitude
        result.Maximum = longitude
        Return result
    End Function

    ''' <summary>
    ''' Busca en la coleccion las filas que corresponden al puerto pendiente indicado y,
    ''' si cumplen la condicion de estado, lo procesa.
    ''' </summary>
    ''' <param name="index">Indice del puerto pendiente.</param>
    ''' <remarks></remarks>
    Private Sub ProcessMatchingRows(ByVal index As Integer)
        Dim row As System.Data.DataRow
        Dim key As String = CStr(CallByName(PendingPorts(index), StringTable.Strings2.GetString(16384), CallType.Get))
        ' HandlePendingPort runs once for every matching row, so duplicate rows call it more than
        ' once.
        For Each row In CommSettingsTable
            If row(StringTable.Strings2.GetString(16384)) = key Then
                If row(StringTable.Strings2.GetString(16828)) = StringTable.Strings2.GetString(16880) Then
                    HandlePendingPort(index)
                End If
            End If
        Next
    End Sub


#End Region

    ''' <summary>
    ''' Instances the background worker members and defines the procedures to be attached to their events.
    ''' </summary>
    Public Sub StartBackgroundWorkers()
        SerialWorker = New System.ComponentModel.BackgroundWorker
        ' ReportProgress throws InvalidOperationException unless this is True.
        SerialWorker.WorkerReportsProgress = True
        AddHandler SerialWorker.DoWork, AddressOf SendSerialMessage
        AddHandler SerialWorker.ProgressChanged, AddressOf TraceRemainingBytes
        AddHandler SerialWorker.RunWorkerCompleted, AddressOf SendLeftSerialMessages
        ' CancelAsync throws InvalidOperationException unless this is True.
        SerialWorker.WorkerSupportsCancellation = True
        UdpWorker = New System.ComponentModel.BackgroundWorker
        UdpWorker.WorkerReportsProgress = True
        AddHandler UdpWorker.DoWork, AddressOf SendUdpPackets
        AddHandler UdpWorker.ProgressChanged, AddressOf TraceStatusCode
        AddHandler UdpWorker.RunWorkerCompleted, AddressOf SendLeftUdpPackets
        UdpWorker.WorkerSupportsCancellation = True
    End Sub


End Module
End Namespace
