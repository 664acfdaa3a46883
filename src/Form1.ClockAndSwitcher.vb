' Runs three features on the form: a scrolling label, an analogue clock drawn from three time text
' boxes, and a timer that moves the selection through ListView1's items. The TimeBox handlers
' check the hour, minute and second texts with ValidTime. When all three pass, they copy the texts
' into hr01, mn01 and se01 and force PictureBoxK_Paint to redraw the hands. SwitchT1 keeps its
' position in IndexBox1, and the two menu handlers turn it on or off.
Imports System
Imports System.Drawing
Imports System.Threading
Imports System.Media
Imports System.Runtime.CompilerServices
Imports FocusedTBox
Imports System.Windows.Forms
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '*******************************************************************
    '*******************************************************************
    '*******************************************************************
    Private Sub ScrollT1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScrollT1.Tick
        ' Moves Label10 one pixel left per tick. When Left equals exactly -700 it jumps back to
        ' 750, and the one-pixel step is what lets it land on that value. Empty text or "0"
        ' freezes the label in place.
        Try
            If Label10.Text <> "" And Label10.Text <> "0" Then
                If Label10.Left = -700 Then
                    Label10.Left = 750
                Else
                    Label10.Left = Label10.Left - 1
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each part passes only if it is one digit, or has no leading zero and is 0 to 11 for hours
    ''' or 0 to 59 for the others. So "05", "12" and "-5" fail. An empty or non-numeric part leaves its flag at
    ''' 0, and the whole time fails.
    ''' </summary>
    Public Function ValidTime(ByVal h As String, ByVal m As String, ByVal s As String) As Boolean
        Dim hh, mm, ss As Integer

        Select Case h
            Case ""
                hh = 0
            Case Else
                If IsNumeric(h) Then
                    If Len(h) = 1 Then
                        hh = 1
                    ElseIf Microsoft.VisualBasic.Left(h, 1) <> "0" Then
                        If CInt(h) >= 0 And CInt(h) <= 11 Then
                            hh = 1
                        Else
                            hh = 0
                        End If
                    Else
                        hh = 0
                    End If
                Else
                    h = 0
                End If
        End Select

        Select Case m
            Case ""
                mm = 0
            Case Else
                If IsNumeric(m) Then
                    If Len(m) = 1 Then
                        mm = 1
                    ElseIf Microsoft.VisualBasic.Left(m, 1) <> "0" Then
                        If CInt(m) >= 0 And CInt(m) <= 59 Then
                            mm = 1
                        Else
                            mm = 0
                        End If
                    Else
                        mm = 0
                    End If
                Else
                    m = 0
                End If
        End Select

        Select Case s
            Case ""
                ss = 0
            Case Else
                If IsNumeric(s) Then
                    If Len(s) = 1 Then
                        ss = 1
                    ElseIf Microsoft.VisualBasic.Left(s, 1) <> "0" Then
                        If CInt(s) >= 0 And CInt(s) <= 59 Then
                            ss = 1
                        Else
                            ss = 0
                        End If
                    Else
                        ss = 0
                    End If
                Else
                    s = 0
                End If
        End Select

        ' Each flag starts at 0 as an Integer local, so a part that reaches no assignment of 1
        ' counts as invalid.
        If hh = 1 And mm = 1 And ss = 1 Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub PictureBoxK_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxK.Paint
        ' Each tip lies on a circle round (74, 74). For seconds and minutes the angle is value ×
        ' 3.14/30 radians, which is 6 degrees per unit. Subtracting 1.57 makes 0 point up, because
        ' screen Y grows downward. For se01 = 15 the angle is 0, which puts the tip at (119, 74),
        ' the 3 o'clock position.
        Try
            Dim CentreX As Integer = 74
            Dim CentreY As Integer = 74
            Dim HoursX, HoursY, MinutesX, MinutesY, SecondsX, SecondsY As Integer

            SecondsX = Math.Cos(se01 * 3.14 / 30 - 1.57) * 45 + CentreX
            SecondsY = Math.Sin(se01 * 3.14 / 30 - 1.57) * 45 + CentreY

            MinutesX = Math.Cos(mn01 * 3.14 / 30 - 1.57) * 40 + CentreX
            MinutesY = Math.Sin(mn01 * 3.14 / 30 - 1.57) * 40 + CentreY

            ' The hour hand turns 30 degrees per hour plus half a degree per minute. For example,
            ' hr01 = 3 and mn01 = 30 give 105 degrees.
            HoursX = Math.Cos((hr01 * 30 + mn01 / 2) * 3.14 / 180 - 1.57) * 30 + CentreX
            HoursY = Math.Sin((hr01 * 30 + mn01 / 2) * 3.14 / 180 - 1.57) * 30 + CentreY

            Dim G As Graphics = e.Graphics
            G.DrawLine(Pens.White, CentreX, CentreY - 1, MinutesX, MinutesY)
            G.DrawLine(Pens.White, CentreX, CentreY - 1, HoursX, HoursY)
            ' The red hand is drawn last so it lies over the white ones.
            G.DrawLine(Pens.Red, CentreX, CentreY, SecondsX, SecondsY)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Any one box can make the whole time valid or invalid, so each box's handler checks all
    ''' three. A partly typed time leaves the last valid hands drawn.
    ''' </summary>
    Private Sub TimeBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeBox3.TextChanged
        If ValidTime(TimeBox3.Text, TimeBox4.Text, TimeBox5.Text) = True Then
            hr01 = TimeBox3.Text
            mn01 = TimeBox4.Text
            se01 = TimeBox5.Text
            PictureBoxK.Refresh()
        End If
    End Sub

    Private Sub TimeBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeBox4.TextChanged
        If ValidTime(TimeBox3.Text, TimeBox4.Text, TimeBox5.Text) = True Then
            hr01 = TimeBox3.Text
            mn01 = TimeBox4.Text
            se01 = TimeBox5.Text
            PictureBoxK.Refresh()
        End If
    End Sub

    Private Sub TimeBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeBox5.TextChanged
        If ValidTime(TimeBox3.Text, TimeBox4.Text, TimeBox5.Text) = True Then
            hr01 = TimeBox3.Text
            mn01 = TimeBox4.Text
            se01 = TimeBox5.Text
            PictureBoxK.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Each tick advances IndexBox1 by one and wraps from the last index to 0. With three items,
    ''' "1" becomes "2" and selects item 2. "2" becomes "0" and selects item 0, because ItemIndex
    ''' keeps its starting value. If CInt cannot convert the text it throws, the exception is
    ''' caught, and nothing is selected that tick.
    ''' </summary>
    Private Sub SwitchT1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchT1.Tick
        Try
            If ListView1.Items.Count >= 1 Then
                Dim ItemIndex As Integer = 0
                Dim LastIndex As Integer = ListView1.Items.Count - 1
                If CInt(IndexBox1.Text) = LastIndex Then
                    IndexBox1.Text = "0"
                Else
                    ItemIndex = CInt(IndexBox1.Text) + 1
                    IndexBox1.Text = ItemIndex
                End If
                ListView1.Items(ItemIndex).Selected = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Starts cycling and stores "1" in B02_Read.set011. The checkmark moves here, so only one menu
    ''' entry shows it.
    ''' </summary>
    Private Sub AutoSwitcherOnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoSwitcherOnToolStripMenuItem.Click
        SwitchT1.Enabled = True
        B02_Read.set011 = "1"
        AutoSwitcherOnToolStripMenuItem.Image = My.Resources.Checkmark16
        AutoSwitcherOffToolStripMenuItem.Image = Nothing
    End Sub

    ''' <summary>
    ''' Stops the timer, stores "0" and moves the checkmark to this entry.
    ''' </summary>
    Private Sub AutoSwitcherOffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoSwitcherOffToolStripMenuItem.Click
        SwitchT1.Enabled = False
        B02_Read.set011 = "0"
        AutoSwitcherOffToolStripMenuItem.Image = My.Resources.Checkmark16
        AutoSwitcherOnToolStripMenuItem.Image = Nothing
    End Sub
End Class
