Imports System.Data.SqlClient

Public Class showbill
    Dim con As New SqlConnection(My.Settings.cafedbConnectionString)

    ''' <summary>
    ''' Each bill joined to its customer. PaymentPage reads the selected row by position (3 email,
    ''' 4 table, 6 bill total, 7 paid flag), so the column order must not change. The selected
    ''' customer stays selected after a reload, because PaymentPage reloads this grid and then reads
    ''' the selected row again.
    ''' </summary>
    Sub loadCustomerForBill()
        Try
            Dim selectedEmail As Object = Nothing
            If Guna2DataGridView1.SelectedRows.Count > 0 Then
                selectedEmail = Guna2DataGridView1.SelectedRows(0).Cells(3).Value
            End If
            Dim qr As String = "select bill.billid, customertbl.custid, customertbl.custName, customertbl.custEmail, customertbl.custtable, customertbl.modeOfPayment, bill.totalAmount, bill.payment from bill inner join customertbl on bill.cid = customertbl.custid order by bill.billid"
            Dim cmd As New SqlCommand(qr, con)
            Dim sda As New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            sda.Fill(dt)
            Guna2DataGridView1.DataSource = dt
            For Each row As DataGridViewRow In Guna2DataGridView1.Rows
                If selectedEmail IsNot Nothing AndAlso Object.Equals(row.Cells(3).Value, selectedEmail) Then
                    Guna2DataGridView1.CurrentCell = row.Cells(0)
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub showbill_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The dashboard's View Bills button only shows this screen, so the bills load here too.
        loadCustomerForBill()
    End Sub

    Private Sub pay_btn_Click(sender As Object, e As EventArgs) Handles pay_btn.Click
        If Guna2DataGridView1.SelectedRows.Count = 0 Then
            MsgBox("Select a bill first")
        Else
            ' A fresh page each time, because its Load reads the selected bill's total only once.
            ' It is modal, so the selection it pays cannot change while it is open.
            Using page As New PaymentPage
                page.ShowDialog()
            End Using
        End If
    End Sub

    Private Sub payments_btn_Click(sender As Object, e As EventArgs) Handles payments_btn.Click
        If Guna2DataGridView1.SelectedRows.Count = 0 Then
            MsgBox("Select a bill first")
        Else
            ' paymentshowload fills showpaymentform from the selected row; the page is never shown.
            Using page As New PaymentPage
                page.paymentshowload()
            End Using
            showpaymentform.Show()
            showpaymentform.BringToFront()
        End If
    End Sub
End Class
