' Stand-in for the outside FocusedTBox text box control, which no package registry serves.
' Only the members that 7evenTimes sets are here. The namespace is the project's root namespace.
Imports System.Drawing
Imports System.Windows.Forms

Public Class FocusedTexBox
    Inherits TextBox

    Private normalColor As Color = SystemColors.Window

    ''' <summary>Background while the box has focus.</summary>
    Public Property EnterFocusColor As Color = Color.Empty
    ''' <summary>Only digits may be typed; editing keys still work.</summary>
    Public Property NumbersOnly As Boolean
    ''' <summary>Shows MandatoryColor while the box is empty.</summary>
    Public Property Mandatory As Boolean
    Public Property MandatoryColor As Color = Color.Empty

    Protected Overrides Sub OnEnter(e As EventArgs)
        normalColor = BackColor
        If Not EnterFocusColor.IsEmpty Then BackColor = EnterFocusColor
        MyBase.OnEnter(e)
    End Sub

    Protected Overrides Sub OnLeave(e As EventArgs)
        BackColor = normalColor
        ShowMandatory()
        MyBase.OnLeave(e)
    End Sub

    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        If NumbersOnly AndAlso Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
        MyBase.OnKeyPress(e)
    End Sub

    Protected Overrides Sub OnTextChanged(e As EventArgs)
        If Not Focused Then ShowMandatory()
        MyBase.OnTextChanged(e)
    End Sub

    Private Sub ShowMandatory()
        If Mandatory Then BackColor = If(Text = "", MandatoryColor, normalColor)
    End Sub

End Class
