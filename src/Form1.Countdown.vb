' Shows the time left until a moment stored in the selected ListView1 row, drawn as digit images
' in ten picture boxes. On each TickT1 tick the handler reads the row's fourth column as a whole
' number of seconds counted from midnight on 1 January 1980. It subtracts the seconds that have
' passed since that same origin up to now, and passes the positive remainder to TimeTick. The four
' integers TimeTick returns are split into decimal characters with Left, Mid and Right, then
' mapped to the Num0 to Num9 resources: two boxes each for S, M and H, and four for D. Once the
' moment has passed, or when any step throws, the boxes are set to the zero image.
Imports System.Drawing.Printing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the display from the system clock on every tick rather than decrementing a stored
    ''' counter. A late or skipped tick therefore leaves no lasting error, and the next tick shows
    ''' the correct remainder again.
    ''' </summary>
    Private Sub TickT1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TickT1.Tick

        ' Any exception in the body is routed to the Catch block, which shows zeros instead of
        ' letting the exception escape the event handler. Examples are no selected row, a row with
        ' fewer than four subitems, non-numeric column text, or a failure inside TimeTick.
        Try

            ' SelectedItems(0) throws ArgumentOutOfRangeException when no row is selected, and the
            ' Items lookup by its Index returns that same row. SubItems(3) is the fourth column,
            ' with the item's own text counted as SubItems(0), and it must hold the target as
            ' plain seconds.
            Dim TimeSecs As String = ListView1.Items.Item(ListView1.SelectedItems(0).Index).SubItems(3).Text

            ' CUInt parses the text into a 32-bit UInteger before it is widened to UInt64, so the
            ' accepted range is 0 to 4294967295. A negative or larger number raises
            ' OverflowException, and empty or non-numeric text raises InvalidCastException; both
            ' end in the zero display. Fractional text is rounded half to even, so "100.5" becomes
            ' 100.
            Dim TargetSecs As UInt64 = CUInt(TimeSecs)
            ' TargetSecs and tNow are both measured from this origin, which puts the comparison
            ' below on one scale. For example, a stored value of 86400 names midnight on 2 January
            ' 1980, one day after the origin.
            Dim StartDate As New DateTime(1980, 1, 1, 0, 0, 0)
            ' Now is local wall-clock time, and Subtract ignores DateTime.Kind. Changing the
            ' system clock or time zone therefore shifts the displayed remainder on the very next
            ' tick.
            Dim CurrentDate As DateTime = Now
            ' The TimeSpan covers every second since the origin; the present moment lies well over
            ' a billion seconds after it, which still fits comfortably in UInt64.
            Dim DateDifference As TimeSpan = CurrentDate.Subtract(StartDate)

            ' TotalSeconds is a Double that includes the fraction of the current second. The
            ' implicit conversion to UInt64 rounds to the nearest whole second, half to even,
            ' instead of truncating, so an elapsed 1000.6 seconds gives tNow = 1001.
            Dim tNow As UInt64 = DateDifference.TotalSeconds

            ' The test is strictly greater. When the target equals the current second or lies in
            ' the past, control goes to the Else branch and shows zeros. This also keeps the
            ' unsigned subtraction below from going negative, which would raise OverflowException.
            If TargetSecs > tNow Then

                ' Always at least 1 here. For example, TargetSecs = 1000000 and tNow = 999000
                ' leave 1000 seconds.
                Dim restOfTime As ULong = TargetSecs - tNow

                ' TimeTick receives the whole remainder in seconds, and its result is read by
                ' position only. An array with fewer than four entries throws
                ' IndexOutOfRangeException on the reads below and lands in the Catch block. No
                ' range is enforced on the parts here, so each display branch must cope with
                ' whatever values come back.
                Dim TimeParts() As Integer = TimeTick(restOfTime)

                ' Index 0 drives the four D boxes, while indexes 1, 2 and 3 drive the H, M and S
                ' box pairs. Each group is drawn on its own, so the drawing order below (S, M, H,
                ' then D) does not affect the result.
                Dim D As Integer = TimeParts(0)
                Dim H As Integer = TimeParts(1)
                Dim M As Integer = TimeParts(2)
                Dim S As Integer = TimeParts(3)

                ' Zero is tested first, so both boxes show 0. The next branch pads a single digit
                ' with a leading zero.
                If S = 0 Then
                    PictureBoxS1.Image = My.Resources.Num0
                    PictureBoxS2.Image = My.Resources.Num0
                ElseIf S <= 9 Then
                    ' S has only one digit here, so the tens box is zeroed and the Select picks
                    ' the units image; S = 7 shows 0 and 7. A negative S matches no Case, which
                    ' leaves PictureBoxS2 holding the image from the previous tick.
                    PictureBoxS1.Image = My.Resources.Num0
                    Select Case S
                        Case 9
                            PictureBoxS2.Image = My.Resources.Num9
                        Case 8
                            PictureBoxS2.Image = My.Resources.Num8
                        Case 7
                            PictureBoxS2.Image = My.Resources.Num7
                        Case 6
                            PictureBoxS2.Image = My.Resources.Num6
                        Case 5
                            PictureBoxS2.Image = My.Resources.Num5
                        Case 4
                            PictureBoxS2.Image = My.Resources.Num4
                        Case 3
                            PictureBoxS2.Image = My.Resources.Num3
                        Case 2
                            PictureBoxS2.Image = My.Resources.Num2
                        Case 1
                            PictureBoxS2.Image = My.Resources.Num1
                        Case 0
                            PictureBoxS2.Image = My.Resources.Num0
                    End Select
                Else

                    ' S is converted implicitly to its decimal string, so Left and Right take its
                    ' first and last characters: S = 47 gives "4" and "7". A value of three or
                    ' more digits shows only its first and last characters, so 123 displays as 1
                    ' and 3.
                    Dim Current1 As String = Microsoft.VisualBasic.Left(S, 1)
                    Dim Current2 As String = Microsoft.VisualBasic.Right(S, 1)
                    ' Each Case maps one character to the matching digit resource. For a positive
                    ' integer string no other character can occur, so every path here assigns an
                    ' image.
                    Select Case Current1
                        Case "9"
                            PictureBoxS1.Image = My.Resources.Num9
                        Case "8"
                            PictureBoxS1.Image = My.Resources.Num8
                        Case "7"
                            PictureBoxS1.Image = My.Resources.Num7
                        Case "6"
                            PictureBoxS1.Image = My.Resources.Num6
                        Case "5"
                            PictureBoxS1.Image = My.Resources.Num5
                        Case "4"
                            PictureBoxS1.Image = My.Resources.Num4
                        Case "3"
                            PictureBoxS1.Image = My.Resources.Num3
                        Case "2"
                            PictureBoxS1.Image = My.Resources.Num2
                        Case "1"
                            PictureBoxS1.Image = My.Resources.Num1
                        Case "0"
                            PictureBoxS1.Image = My.Resources.Num0
                    End Select
                    ' The last character goes to the right-hand box PictureBoxS2, mirroring how
                    ' the first went to PictureBoxS1.
                    Select Case Current2
                        Case "9"
                            PictureBoxS2.Image = My.Resources.Num9
                        Case "8"
                            PictureBoxS2.Image = My.Resources.Num8
                        Case "7"
                            PictureBoxS2.Image = My.Resources.Num7
                        Case "6"
                            PictureBoxS2.Image = My.Resources.Num6
                        Case "5"
                            PictureBoxS2.Image = My.Resources.Num5
                        Case "4"
                            PictureBoxS2.Image = My.Resources.Num4
                        Case "3"
                            PictureBoxS2.Image = My.Resources.Num3
                        Case "2"
                            PictureBoxS2.Image = My.Resources.Num2
                        Case "1"
                            PictureBoxS2.Image = My.Resources.Num1
                        Case "0"
                            PictureBoxS2.Image = My.Resources.Num0
                    End Select

                End If

                ' M gets the same three-way split on the PictureBoxM1/M2 pair: zero, one digit
                ' padded with a leading zero, or the first and last characters of the number.
                If M = 0 Then
                    PictureBoxM1.Image = My.Resources.Num0
                    PictureBoxM2.Image = My.Resources.Num0
                ElseIf M <= 9 Then
                    ' For example, M = 5 shows 0 and then 5 in PictureBoxM2.
                    PictureBoxM1.Image = My.Resources.Num0
                    Select Case M
                        Case 9
                            PictureBoxM2.Image = My.Resources.Num9
                        Case 8
                            PictureBoxM2.Image = My.Resources.Num8
                        Case 7
                            PictureBoxM2.Image = My.Resources.Num7
                        Case 6
                            PictureBoxM2.Image = My.Resources.Num6
                        Case 5
                            PictureBoxM2.Image = My.Resources.Num5
                        Case 4
                            PictureBoxM2.Image = My.Resources.Num4
                        Case 3
                            PictureBoxM2.Image = My.Resources.Num3
                        Case 2
                            PictureBoxM2.Image = My.Resources.Num2
                        Case 1
                            PictureBoxM2.Image = My.Resources.Num1
                        Case 0
                            PictureBoxM2.Image = My.Resources.Num0
                    End Select
                Else

                    ' M = 30 gives Current1 "3" and Current2 "0", so the trailing zero is drawn in
                    ' PictureBoxM2 through the "0" case.
                    Dim Current1 As String = Microsoft.VisualBasic.Left(M, 1)
                    Dim Current2 As String = Microsoft.VisualBasic.Right(M, 1)
                    Select Case Current1
                        Case "9"
                            PictureBoxM1.Image = My.Resources.Num9
                        Case "8"
                            PictureBoxM1.Image = My.Resources.Num8
                        Case "7"
                            PictureBoxM1.Image = My.Resources.Num7
                        Case "6"
                            PictureBoxM1.Image = My.Resources.Num6
                        Case "5"
                            PictureBoxM1.Image = My.Resources.Num5
                        Case "4"
                            PictureBoxM1.Image = My.Resources.Num4
                        Case "3"
                            PictureBoxM1.Image = My.Resources.Num3
                        Case "2"
                            PictureBoxM1.Image = My.Resources.Num2
                        Case "1"
                            PictureBoxM1.Image = My.Resources.Num1
                        Case "0"
                            PictureBoxM1.Image = My.Resources.Num0
                    End Select
                    ' Only the final character of M reaches this Select, so M1 and M2 together
                    ' show at most two digits.
                    Select Case Current2
                        Case "9"
                            PictureBoxM2.Image = My.Resources.Num9
                        Case "8"
                            PictureBoxM2.Image = My.Resources.Num8
                        Case "7"
                            PictureBoxM2.Image = My.Resources.Num7
                        Case "6"
                            PictureBoxM2.Image = My.Resources.Num6
                        Case "5"
                            PictureBoxM2.Image = My.Resources.Num5
                        Case "4"
                            PictureBoxM2.Image = My.Resources.Num4
                        Case "3"
                            PictureBoxM2.Image = My.Resources.Num3
                        Case "2"
                            PictureBoxM2.Image = My.Resources.Num2
                        Case "1"
                            PictureBoxM2.Image = My.Resources.Num1
                        Case "0"
                            PictureBoxM2.Image = My.Resources.Num0
                    End Select

                End If

                ' H uses the same pattern on PictureBoxH1/H2: H = 4 shows 0 and 4, and H = 23
                ' shows 2 and 3.
                If H = 0 Then
                    PictureBoxH1.Image = My.Resources.Num0
                    PictureBoxH2.Image = My.Resources.Num0
                ElseIf H <= 9 Then
                    ' The tens box for H is zeroed before the units digit is chosen, matching the
                    ' S and M groups.
                    PictureBoxH1.Image = My.Resources.Num0
                    Select Case H
                        Case 9
                            PictureBoxH2.Image = My.Resources.Num9
                        Case 8
                            PictureBoxH2.Image = My.Resources.Num8
                        Case 7
                            PictureBoxH2.Image = My.Resources.Num7
                        Case 6
                            PictureBoxH2.Image = My.Resources.Num6
                        Case 5
                            PictureBoxH2.Image = My.Resources.Num5
                        Case 4
                            PictureBoxH2.Image = My.Resources.Num4
                        Case 3
                            PictureBoxH2.Image = My.Resources.Num3
                        Case 2
                            PictureBoxH2.Image = My.Resources.Num2
                        Case 1
                            PictureBoxH2.Image = My.Resources.Num1
                        Case 0
                            PictureBoxH2.Image = My.Resources.Num0
                    End Select
                Else

                    ' Left and Right work on the string form of H, so H = 18 gives "1" for
                    ' PictureBoxH1 and "8" for PictureBoxH2.
                    Dim Current1 As String = Microsoft.VisualBasic.Left(H, 1)
                    Dim Current2 As String = Microsoft.VisualBasic.Right(H, 1)
                    Select Case Current1
                        Case "9"
                            PictureBoxH1.Image = My.Resources.Num9
                        Case "8"
                            PictureBoxH1.Image = My.Resources.Num8
                        Case "7"
                            PictureBoxH1.Image = My.Resources.Num7
                        Case "6"
                            PictureBoxH1.Image = My.Resources.Num6
                        Case "5"
                            PictureBoxH1.Image = My.Resources.Num5
                        Case "4"
                            PictureBoxH1.Image = My.Resources.Num4
                        Case "3"
                            PictureBoxH1.Image = My.Resources.Num3
                        Case "2"
                            PictureBoxH1.Image = My.Resources.Num2
                        Case "1"
                            PictureBoxH1.Image = My.Resources.Num1
                        Case "0"
                            PictureBoxH1.Image = My.Resources.Num0
                    End Select
                    Select Case Current2
                        Case "9"
                            PictureBoxH2.Image = My.Resources.Num9
                        Case "8"
                            PictureBoxH2.Image = My.Resources.Num8
                        Case "7"
                            PictureBoxH2.Image = My.Resources.Num7
                        Case "6"
                            PictureBoxH2.Image = My.Resources.Num6
                        Case "5"
                            PictureBoxH2.Image = My.Resources.Num5
                        Case "4"
                            PictureBoxH2.Image = My.Resources.Num4
                        Case "3"
                            PictureBoxH2.Image = My.Resources.Num3
                        Case "2"
                            PictureBoxH2.Image = My.Resources.Num2
                        Case "1"
                            PictureBoxH2.Image = My.Resources.Num1
                        Case "0"
                            PictureBoxH2.Image = My.Resources.Num0
                    End Select

                End If

                ' D has four boxes and a branch for each magnitude. Leading boxes are filled with
                ' zeros so the number is right-aligned: D = 7 shows 0007, D = 45 shows 0045, and D
                ' = 312 shows 0312.
                If D = 0 Then
                    PictureBoxD1.Image = My.Resources.Num0
                    PictureBoxD2.Image = My.Resources.Num0
                    PictureBoxD3.Image = My.Resources.Num0
                    PictureBoxD4.Image = My.Resources.Num0
                ElseIf D <= 9 Then
                    ' Three leading zeros go in D1 to D3, and the single digit goes in the
                    ' rightmost box, PictureBoxD4.
                    PictureBoxD1.Image = My.Resources.Num0
                    PictureBoxD2.Image = My.Resources.Num0
                    PictureBoxD3.Image = My.Resources.Num0
                    Select Case D
                        Case 9
                            PictureBoxD4.Image = My.Resources.Num9
                        Case 8
                            PictureBoxD4.Image = My.Resources.Num8
                        Case 7
                            PictureBoxD4.Image = My.Resources.Num7
                        Case 6
                            PictureBoxD4.Image = My.Resources.Num6
                        Case 5
                            PictureBoxD4.Image = My.Resources.Num5
                        Case 4
                            PictureBoxD4.Image = My.Resources.Num4
                        Case 3
                            PictureBoxD4.Image = My.Resources.Num3
                        Case 2
                            PictureBoxD4.Image = My.Resources.Num2
                        Case 1
                            PictureBoxD4.Image = My.Resources.Num1
                        Case 0
                            PictureBoxD4.Image = My.Resources.Num0
                    End Select
                ElseIf D <= 99 Then
                    ' For 10 to 99 the string has exactly two characters. D = 45 gives Current1
                    ' "4" for PictureBoxD3 and Current2 "5" for PictureBoxD4, with D1 and D2
                    ' zeroed.
                    Dim Current1 As String = Microsoft.VisualBasic.Left(D, 1)
                    Dim Current2 As String = Microsoft.VisualBasic.Right(D, 1)
                    PictureBoxD1.Image = My.Resources.Num0
                    PictureBoxD2.Image = My.Resources.Num0
                    Select Case Current1
                        Case "9"
                            PictureBoxD3.Image = My.Resources.Num9
                        Case "8"
                            PictureBoxD3.Image = My.Resources.Num8
                        Case "7"
                            PictureBoxD3.Image = My.Resources.Num7
                        Case "6"
                            PictureBoxD3.Image = My.Resources.Num6
                        Case "5"
                            PictureBoxD3.Image = My.Resources.Num5
                        Case "4"
                            PictureBoxD3.Image = My.Resources.Num4
                        Case "3"
                            PictureBoxD3.Image = My.Resources.Num3
                        Case "2"
                            PictureBoxD3.Image = My.Resources.Num2
                        Case "1"
                            PictureBoxD3.Image = My.Resources.Num1
                        Case "0"
                            PictureBoxD3.Image = My.Resources.Num0
                    End Select
                    Select Case Current2
                        Case "9"
                            PictureBoxD4.Image = My.Resources.Num9
                        Case "8"
                            PictureBoxD4.Image = My.Resources.Num8
                        Case "7"
                            PictureBoxD4.Image = My.Resources.Num7
                        Case "6"
                            PictureBoxD4.Image = My.Resources.Num6
                        Case "5"
                            PictureBoxD4.Image = My.Resources.Num5
                        Case "4"
                            PictureBoxD4.Image = My.Resources.Num4
                        Case "3"
                            PictureBoxD4.Image = My.Resources.Num3
                        Case "2"
                            PictureBoxD4.Image = My.Resources.Num2
                        Case "1"
                            PictureBoxD4.Image = My.Resources.Num1
                        Case "0"
                            PictureBoxD4.Image = My.Resources.Num0
                    End Select
                ElseIf D <= 999 Then
                    ' For 100 to 999 the middle character comes from Mid, which counts from 1. D =
                    ' 312 gives "3", "1" and "2" for D2, D3 and D4, and D1 shows 0.
                    Dim Current1 As String = Microsoft.VisualBasic.Left(D, 1)
                    Dim Current2 As String = Mid(D, 2, 1)
                    Dim Current3 As String = Microsoft.VisualBasic.Right(D, 1)
                    PictureBoxD1.Image = My.Resources.Num0
                    Select Case Current1
                        Case "9"
                            PictureBoxD2.Image = My.Resources.Num9
                        Case "8"
                            PictureBoxD2.Image = My.Resources.Num8
                        Case "7"
                            PictureBoxD2.Image = My.Resources.Num7
                        Case "6"
                            PictureBoxD2.Image = My.Resources.Num6
                        Case "5"
                            PictureBoxD2.Image = My.Resources.Num5
                        Case "4"
                            PictureBoxD2.Image = My.Resources.Num4
                        Case "3"
                            PictureBoxD2.Image = My.Resources.Num3
                        Case "2"
                            PictureBoxD2.Image = My.Resources.Num2
                        Case "1"
                            PictureBoxD2.Image = My.Resources.Num1
                        Case "0"
                            PictureBoxD2.Image = My.Resources.Num0
                    End Select
                    Select Case Current2
                        Case "9"
                            PictureBoxD3.Image = My.Resources.Num9
                        Case "8"
                            PictureBoxD3.Image = My.Resources.Num8
                        Case "7"
                            PictureBoxD3.Image = My.Resources.Num7
                        Case "6"
                            PictureBoxD3.Image = My.Resources.Num6
                        Case "5"
                            PictureBoxD3.Image = My.Resources.Num5
                        Case "4"
                            PictureBoxD3.Image = My.Resources.Num4
                        Case "3"
                            PictureBoxD3.Image = My.Resources.Num3
                        Case "2"
                            PictureBoxD3.Image = My.Resources.Num2
                        Case "1"
                            PictureBoxD3.Image = My.Resources.Num1
                        Case "0"
                            PictureBoxD3.Image = My.Resources.Num0
                    End Select
                    Select Case Current3
                        Case "9"
                            PictureBoxD4.Image = My.Resources.Num9
                        Case "8"
                            PictureBoxD4.Image = My.Resources.Num8
                        Case "7"
                            PictureBoxD4.Image = My.Resources.Num7
                        Case "6"
                            PictureBoxD4.Image = My.Resources.Num6
                        Case "5"
                            PictureBoxD4.Image = My.Resources.Num5
                        Case "4"
                            PictureBoxD4.Image = My.Resources.Num4
                        Case "3"
                            PictureBoxD4.Image = My.Resources.Num3
                        Case "2"
                            PictureBoxD4.Image = My.Resources.Num2
                        Case "1"
                            PictureBoxD4.Image = My.Resources.Num1
                        Case "0"
                            PictureBoxD4.Image = My.Resources.Num0
                    End Select
                Else

                    ' For four or more digits, Left, Mid(2), Mid(3) and Right fill D1 to D4, so D
                    ' = 1234 shows 1234. A five-digit value such as 12345 shows its first three
                    ' characters and its last, which is 1235.
                    Dim Current1 As String = Microsoft.VisualBasic.Left(D, 1)
                    Dim Current2 As String = Mid(D, 2, 1)
                    Dim Current3 As String = Mid(D, 3, 1)
                    Dim Current4 As String = Microsoft.VisualBasic.Right(D, 1)
                    ' The leftmost box takes the first character of D, which is the thousands
                    ' digit when D has four digits.
                    Select Case Current1
                        Case "9"
                            PictureBoxD1.Image = My.Resources.Num9
                        Case "8"
                            PictureBoxD1.Image = My.Resources.Num8
                        Case "7"
                            PictureBoxD1.Image = My.Resources.Num7
                        Case "6"
                            PictureBoxD1.Image = My.Resources.Num6
                        Case "5"
                            PictureBoxD1.Image = My.Resources.Num5
                        Case "4"
                            PictureBoxD1.Image = My.Resources.Num4
                        Case "3"
                            PictureBoxD1.Image = My.Resources.Num3
                        Case "2"
                            PictureBoxD1.Image = My.Resources.Num2
                        Case "1"
                            PictureBoxD1.Image = My.Resources.Num1
                        Case "0"
                            PictureBoxD1.Image = My.Resources.Num0
                    End Select
                    Select Case Current2
                        Case "9"
                            PictureBoxD2.Image = My.Resources.Num9
                        Case "8"
                            PictureBoxD2.Image = My.Resources.Num8
                        Case "7"
                            PictureBoxD2.Image = My.Resources.Num7
                        Case "6"
                            PictureBoxD2.Image = My.Resources.Num6
                        Case "5"
                            PictureBoxD2.Image = My.Resources.Num5
                        Case "4"
                            PictureBoxD2.Image = My.Resources.Num4
                        Case "3"
                            PictureBoxD2.Image = My.Resources.Num3
                        Case "2"
                            PictureBoxD2.Image = My.Resources.Num2
                        Case "1"
                            PictureBoxD2.Image = My.Resources.Num1
                        Case "0"
                            PictureBoxD2.Image = My.Resources.Num0
                    End Select
                    ' Mid(D, 3, 1) is the third character from the left, giving the tens digit for
                    ' a four-digit D.
                    Select Case Current3
                        Case "9"
                            PictureBoxD3.Image = My.Resources.Num9
                        Case "8"
                            PictureBoxD3.Image = My.Resources.Num8
                        Case "7"
                            PictureBoxD3.Image = My.Resources.Num7
                        Case "6"
                            PictureBoxD3.Image = My.Resources.Num6
                        Case "5"
                            PictureBoxD3.Image = My.Resources.Num5
                        Case "4"
                            PictureBoxD3.Image = My.Resources.Num4
                        Case "3"
                            PictureBoxD3.Image = My.Resources.Num3
                        Case "2"
                            PictureBoxD3.Image = My.Resources.Num2
                        Case "1"
                            PictureBoxD3.Image = My.Resources.Num1
                        Case "0"
                            PictureBoxD3.Image = My.Resources.Num0
                    End Select
                    ' Right always yields the units digit, whatever the length of D.
                    Select Case Current4
                        Case "9"
                            PictureBoxD4.Image = My.Resources.Num9
                        Case "8"
                            PictureBoxD4.Image = My.Resources.Num8
                        Case "7"
                            PictureBoxD4.Image = My.Resources.Num7
                        Case "6"
                            PictureBoxD4.Image = My.Resources.Num6
                        Case "5"
                            PictureBoxD4.Image = My.Resources.Num5
                        Case "4"
                            PictureBoxD4.Image = My.Resources.Num4
                        Case "3"
                            PictureBoxD4.Image = My.Resources.Num3
                        Case "2"
                            PictureBoxD4.Image = My.Resources.Num2
                        Case "1"
                            PictureBoxD4.Image = My.Resources.Num1
                        Case "0"
                            PictureBoxD4.Image = My.Resources.Num0
                    End Select

                End If

            Else
                ' Reached when the target is the current second or already past. The display sits
                ' at all zeros and stays there on later ticks, because each tick repeats the same
                ' comparison.
                PictureBoxD1.Image = My.Resources.Num0
                PictureBoxD2.Image = My.Resources.Num0
                PictureBoxD3.Image = My.Resources.Num0
                PictureBoxD4.Image = My.Resources.Num0
                PictureBoxH1.Image = My.Resources.Num0
                PictureBoxH2.Image = My.Resources.Num0
                PictureBoxM1.Image = My.Resources.Num0
                PictureBoxM2.Image = My.Resources.Num0
                PictureBoxS1.Image = My.Resources.Num0
                PictureBoxS2.Image = My.Resources.Num0
            End If

        Catch ex As Exception

            ' This is the same all-zero display as the expired case, so a missing selection or bad
            ' column text looks like a finished countdown. Any boxes assigned earlier in this
            ' tick, before the failure, are overwritten too.
            PictureBoxD1.Image = My.Resources.Num0
            PictureBoxD2.Image = My.Resources.Num0
            PictureBoxD3.Image = My.Resources.Num0
            PictureBoxD4.Image = My.Resources.Num0
            PictureBoxH1.Image = My.Resources.Num0
            PictureBoxH2.Image = My.Resources.Num0
            PictureBoxM1.Image = My.Resources.Num0
            PictureBoxM2.Image = My.Resources.Num0
            PictureBoxS1.Image = My.Resources.Num0
            PictureBoxS2.Image = My.Resources.Num0

        End Try

    End Sub

End Class
