''' <summary>
''' Closest point of approach of two ships on straight courses at steady speeds: the own ship at the
''' origin, the target at RangeTarget nautical miles on BearingTarget degrees true. Speeds are in
''' knots, courses in degrees true.
''' </summary>
Public Class clsCPA

    ''' <summary>Distance in nautical miles at the closest point, and the minutes until it (negative once passed).</summary>
    Public Structure CPA_Dist_and_Time
        Public Distance As Double
        Public Minutes As Double
    End Structure

    Public Function CalcCPA(ByVal SpeedOwn As Double, ByVal CourseOwn As Double, ByVal SpeedTarget As Double, ByVal CourseTarget As Double, ByVal RangeTarget As Double, ByVal BearingTarget As Double) As CPA_Dist_and_Time
        Dim result As CPA_Dist_and_Time
        Dim toRadians As Double = Math.PI / 180.0
        Dim x As Double = RangeTarget * Math.Sin(BearingTarget * toRadians)
        Dim y As Double = RangeTarget * Math.Cos(BearingTarget * toRadians)
        Dim vx As Double = SpeedTarget * Math.Sin(CourseTarget * toRadians) - SpeedOwn * Math.Sin(CourseOwn * toRadians)
        Dim vy As Double = SpeedTarget * Math.Cos(CourseTarget * toRadians) - SpeedOwn * Math.Cos(CourseOwn * toRadians)
        Dim closing As Double = vx * vx + vy * vy
        Dim hours As Double = 0

        If closing > 0 Then
            hours = -(x * vx + y * vy) / closing
        End If

        result.Distance = Math.Sqrt((x + vx * hours) ^ 2 + (y + vy * hours) ^ 2)
        result.Minutes = hours * 60
        Return result
    End Function

End Class
