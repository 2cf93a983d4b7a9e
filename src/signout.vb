Public Class signout

    Private Sub Guna2CirclePictureBox1_Click(sender As Object, e As EventArgs) Handles Guna2CirclePictureBox1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' signoutprocedure clears the login flag and opens the login dialog modally while this one is
    ''' still open, so it is hidden first and closed once the next log-in returns. Left open, it came
    ''' back over the main form with a blank name; only hidden, it kept the main form disabled.
    ''' </summary>
    Private Sub logout_btn_Click(sender As Object, e As EventArgs) Handles logout_btn.Click
        Me.Hide()
        Form1.signoutprocedure()
        Me.Close()
    End Sub
End Class
