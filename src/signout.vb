Public Class signout

    Private Sub Guna2CirclePictureBox1_Click(sender As Object, e As EventArgs) Handles Guna2CirclePictureBox1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' signoutprocedure clears the login flag and opens the login dialog modally; this dialog is
    ''' hidden first so it does not stay behind that dialog, and closed once it returns.
    ''' </summary>
    Private Sub logout_btn_Click(sender As Object, e As EventArgs) Handles logout_btn.Click
        Me.Hide()
        Form1.signoutprocedure()
        Me.Close()
    End Sub
End Class
