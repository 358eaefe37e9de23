' Stand-in for the FocusedTBox control library, which can't be had here: a TextBox with the four
' properties that KeyMux's designers set, each doing what its name says.
Public Class FocusedTexBox
    Inherits TextBox

    ''' <summary>Back colour while the box has the focus.</summary>
    Public Property EnterFocusColor As Color
    ''' <summary>A mandatory box shows MandatoryColor while it is empty and has no focus.</summary>
    Public Property Mandatory As Boolean
    Public Property MandatoryColor As Color
    ''' <summary>Only digits can be typed.</summary>
    Public Property NumbersOnly As Boolean

    Protected Overrides Sub OnEnter(ByVal e As EventArgs)
        MyBase.OnEnter(e)
        BackColor = EnterFocusColor
    End Sub

    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        MyBase.OnLeave(e)
        ShowMandatory()
    End Sub

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        MyBase.OnTextChanged(e)
        If Not Focused Then ShowMandatory()
    End Sub

    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        If NumbersOnly AndAlso Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
        MyBase.OnKeyPress(e)
    End Sub

    Private Sub ShowMandatory()
        If Mandatory AndAlso TextLength = 0 Then BackColor = MandatoryColor Else BackColor = Color.Empty
    End Sub
End Class
