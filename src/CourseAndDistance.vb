''' <summary>
''' Rhumb-line course and distance from one position to another. Positions are in minutes of arc,
''' north and east positive, as AngleConverter.ParseLatitude / ParseLongitude give them; the course
''' is in degrees true (0 to below 360) and the distance in nautical miles.
''' </summary>
Public Class CourseAndDistance

    Public Structure DecPos
        Public DecLat As Decimal
        Public DecLon As Decimal
    End Structure

    Private ReadOnly _course As Decimal
    Private ReadOnly _distance As Decimal

    Public Sub New(ByVal fromPos As DecPos, ByVal toPos As DecPos)
        Dim lat1 As Double = CDbl(fromPos.DecLat) / 60 * Math.PI / 180
        Dim lat2 As Double = CDbl(toPos.DecLat) / 60 * Math.PI / 180
        Dim dLat As Double = CDbl(toPos.DecLat - fromPos.DecLat)
        Dim dLon As Double = CDbl(toPos.DecLon - fromPos.DecLon)
        Dim dMerid As Double
        Dim q As Double
        Dim angle As Double

        ' The shorter way round the date line.
        If dLon > 10800 Then dLon -= 21600
        If dLon < -10800 Then dLon += 21600

        dMerid = Math.Log(Math.Tan(Math.PI / 4 + lat2 / 2) / Math.Tan(Math.PI / 4 + lat1 / 2))
        If Math.Abs(lat2 - lat1) > 0.000000000001 Then
            q = (lat2 - lat1) / dMerid
        Else
            q = Math.Cos(lat1)
        End If

        _distance = CDec(Math.Sqrt(dLat * dLat + q * q * dLon * dLon))
        If dLat = 0 AndAlso dLon = 0 Then
            angle = 0
        Else
            angle = Math.Atan2(dLon / 60 * Math.PI / 180, dMerid) * 180 / Math.PI
        End If
        If angle < 0 Then angle += 360
        If angle >= 360 Then angle -= 360
        _course = CDec(angle)
    End Sub

    Public ReadOnly Property Course() As Decimal
        Get
            Return _course
        End Get
    End Property

    Public ReadOnly Property Distance() As Decimal
        Get
            Return _distance
        End Get
    End Property

End Class
