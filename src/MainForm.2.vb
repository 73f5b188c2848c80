Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Limits the host count box to digits and brings up the class B and C options once the user
    ''' starts typing.
    ''' </summary>
    Private Sub hosttextbox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles HostTextBox.KeyPress
        ' Enter and Backspace are let through so the user can still submit and delete while every
        ' other non-numeric key is refused.
        If e.KeyChar <> ControlChars.Cr AndAlso e.KeyChar <> ControlChars.Back AndAlso Not IsNumeric(e.KeyChar) Then
            MessageBox.Show("Please enter numbers only")
            ' Setting Handled stops the rejected character from ever reaching the host text box,
            ' so the warning is shown and the field keeps its previous text.
            e.Handled = True
        End If
        ' These lines sit outside the check, so any key press in the host box, even a rejected
        ' one, reveals the class choice.
        ClassBRadioButton.Visible = True
        ClassCRadioButton.Visible = True
    End Sub
End Class
