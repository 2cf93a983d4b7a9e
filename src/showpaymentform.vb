Public Class showpaymentform
    ''' <summary>
    ''' Lists one customer's payments. PaymentPage.paymentshowload fills Guna2DataGridView1, from
    ''' showbill's Payments button and after each payment.
    ''' </summary>
    Private Sub Guna2CirclePictureBox1_Click(sender As Object, e As EventArgs) Handles Guna2CirclePictureBox1.Click
        Me.Close()
    End Sub
End Class
