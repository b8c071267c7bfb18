' Combines the null checks into two tests of whether a transducer row has the validity cells
' needed for water speed or for ground speed; only presence is tested, never the stored values.
Option Strict Off 
Option Explicit On

Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet

    Partial Public Class dtTransducerRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' All three cells (water speed, ground speed and stern water speed validity) must be
        ''' filled; any null gives False.
        ''' </summary>
        Public Function IsValidWaterSpeedValid() As Boolean
            If Me.IscmbWaterspeedValidNull Then
                Return False
            Else
                If (Not Me.IscmbGroundSpeedValidNull) Then
                    If (Not Me.IscmbSternSpeedWaterValidNull) Then
                        Return True
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If
            End If
        End Function

        ''' <summary>
        ''' Needs only the ground speed and stern ground speed validity cells; the water speed cells
        ''' are ignored.
        ''' </summary>
        Public Function IsValidGroundSpeedValid() As Boolean
            If Me.IscmbGroundSpeedValidNull Then
                Return False
            Else
                If (Not Me.IscmbSternSpeedGroundValidNull) Then
                    Return True
                Else
                    Return False
                End If
            End If
        End Function

    End Class


End Class
