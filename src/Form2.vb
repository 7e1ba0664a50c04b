Public Class Form2

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_done.Click
        ' Hiding keeps the entered values for the next showing.
        Me.Hide()
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdrumble.Click
        ' 5.0 is the top of the labelled gain range.
        force7.Text = "5.0"
        force9.Text = "5.0"
        force11.Text = "5.0"
    End Sub
End Class
