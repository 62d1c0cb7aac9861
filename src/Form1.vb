''' <summary>
''' Copies each text box into the variables str_op_id, str_client_id and str_test_date on every
''' edit, so they hold the latest entries when Button1 hides this form and opens Form2 with focus in
''' text_Q1.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        Form2.Show()
        Form2.text_Q1.Select()
    End Sub

    Private Sub op_id_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles op_id.TextChanged
        str_op_id = op_id.Text
    End Sub

    Private Sub client_id_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles client_id.TextChanged
        str_client_id = client_id.Text
    End Sub

    Private Sub test_date_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles test_date.TextChanged
        str_test_date = test_date.Text
    End Sub

    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key press keeps Enter from reaching the focused control, so only the
            ' sent Tab acts and moves focus to the next control in tab order.
            e.SuppressKeyPress = True
            SendKeys.Send("{TAB}")
        End If
    End Sub
End Class
