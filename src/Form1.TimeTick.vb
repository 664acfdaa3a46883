' Splits a count of seconds into whole days, hours, minutes and seconds, returned as a
' four-element array in that order.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Functions"
    Private Function TimeTick(ByVal t0 As ULong) As Integer()
        Dim d, h, m, s As Integer
        If t0 < 60 Then
            d = 0
            h = 0
            m = 0
            s = t0
        ElseIf t0 >= 60 And t0 < 3600 Then
            d = 0
            h = 0
            m = Math.Floor(t0 / 60)
            s = t0 - m * 60
        ElseIf t0 >= 3600 And t0 < 86400 Then
            d = 0
            h = Math.Floor(t0 / 3600)
            m = Math.Floor((t0 - h * 3600) / 60)
            s = t0 - h * 3600 - m * 60
        Else
            ' Each unit takes what the larger ones leave, e.g. 90061 gives 1 day, 3661 left, 1
            ' hour, 61 left, 1 minute, 1 second.
            d = Math.Floor(t0 / 86400)
            h = Math.Floor((t0 - d * 86400) / 3600)
            m = Math.Floor((t0 - d * 86400 - h * 3600) / 60)
            s = t0 - d * 86400 - h * 3600 - m * 60
        End If
        Return {d, h, m, s}
    End Function
#End Region
End Class
