''' <summary>
''' Text box that discards every typed key other than digits, periods and control keys such as
''' backspace.
''' </summary>
Public Class TextNumber
    Inherits TextBox

    Private Sub TextNumber_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) OrElse e.KeyChar = "."c OrElse Char.IsControl(e.KeyChar))
    End Sub
End Class
