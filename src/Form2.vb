''' <summary>
''' Two button handlers: one hides the form, the other sets three force text boxes to 5.0.
''' </summary>
Public Class Form2

    Private Sub cmd_done_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_done.Click
        ' Hiding instead of closing keeps the form and its entered values for reuse.
        Me.Hide()
    End Sub

    Private Sub cmdrumble_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdrumble.Click
        force7.Text = "5.0"
        force9.Text = "5.0"
        force11.Text = "5.0"
    End Sub
End Class
