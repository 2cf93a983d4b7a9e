' Records a payment for the customer selected in the showbill grid, then clears that customer's
' table, order and bill state. The release button first checks the grid's paid flag and then calls
' pay. pay checks the amount and discount, writes a payment row through insertpaytbl and marks the
' bill paid. Only a True result lets the follow-up updates run. Every query shares the single
' connection con, opening and closing it around each command, and customers are matched by the
' email in column 3 of the selected grid row.
Imports System.Data.SqlClient
Public Class PaymentPage
    ''' <summary>
    ''' Shared by every method; Open throws if the connection is already open, so each method relies
    ''' on the one before it having closed it.
    ''' </summary>
    Dim con As New SqlConnection(My.Settings.cafedbConnectionString)
    ''' <summary>
    ''' Bill total read from column 6 on load; pay requires amount plus discount to reach at least
    ''' this value.
    ''' </summary>
    Dim org_amount_var As Integer
    Private Sub Guna2CirclePictureBox1_Click(sender As Object, e As EventArgs) Handles Guna2CirclePictureBox1.Click
        Me.Close()

    End Sub

    Private Sub reset_btn_Click(sender As Object, e As EventArgs) Handles reset_btn.Click
        ' discount_txt is read-only and keeps its default, so only the amount is cleared.
        amount_txt.Clear()
    End Sub

    ' Returns True only when the payment went through; a refused payment shows the reason and
    ' returns False, and the caller then changes nothing else.
    Function pay() As Boolean
        Try


            ' Example: with a total of 500, discount 50 and amount 450 pass, since 450 + 50 >=
            ' 500; discount 60 is refused here before the amount is checked. Non-numeric text
            ' makes CInt throw, and the Catch shows the message.
            If (CInt(discount_txt.Text) <= 50) Then

                If (CInt(amount_txt.Text) + CInt(discount_txt.Text) >= org_amount_var) Then
                    Dim qr As String = "update bill set totalAmount = @a , payment =1  where cid in (select custid from customertbl where custEmail = @b)"

                    Dim cmd As New SqlCommand(qr, con)

                    ' The sign is checked only after the total check has passed, so a negative
                    ' amount or discount is refused here rather than earlier.
                    If (CInt(amount_txt.Text) >= 0 And CInt(discount_txt.Text) >= 0) Then
                        cmd.Parameters.AddWithValue("@a", 0)
                    Else
                        Throw New Exception("Please Enter Positive Value")
                    End If
                    ' SelectedRows(0) needs a selected row in the showbill grid; with none, it
                    ' throws and the Catch reports it.
                    cmd.Parameters.AddWithValue("@b", showbill.Guna2DataGridView1.SelectedRows(0).Cells(3).Value)
                    ' The payment row is written first, and the bill is marked paid only once it is
                    ' there; this runs before the boxes are cleared, because insertpaytbl reads
                    ' amount_txt and discount_txt.
                    If Not insertpaytbl() Then Return False
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()

                    MsgBox("successfully Received")
                    amount_txt.Clear()
                    discount_txt.Clear()
                    Return True
                Else
                    Throw New Exception("Full Amount Not Received")
                End If
            Else
                Throw New Exception("Discount cannot be given more than 50")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            ' Closing here puts con back in a closed state when a failure happens between Open and
            ' Close.
            con.Close()
            Return False
        End Try
    End Function

    ' Returns True once the payment row is written; an error is shown and returns False.
    Function insertpaytbl() As Boolean
        Try
            ' Inserts one row for each distinct custid that has an order and matches the email. A
            ' customer with no orders gets no row, yet the method still returns True.
            Dim qr As String = "insert into  payment select distinct customertbl.custid , @a,@b, @d from customertbl inner join ordertbl on customertbl.custid = ordertbl.custid where customertbl.custEmail = @c"
            Dim cmd As New SqlCommand(qr, con)
            cmd.Parameters.AddWithValue("@a", amount_txt.Text)
            cmd.Parameters.AddWithValue("@b", discount_txt.Text)
            cmd.Parameters.AddWithValue("@c", showbill.Guna2DataGridView1.SelectedRows(0).Cells(3).Value)
            ' Date.Today stores the date with no time part.
            cmd.Parameters.AddWithValue("@d", Date.Today)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
            Return False
        End Try

    End Function

    Private Sub PaymentPage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Read once when the form loads, so the total that pay checks against comes from the row
        ' selected at that moment.
        org_amount_var = CInt(showbill.Guna2DataGridView1.SelectedRows(0).Cells(6).Value)
        discount_txt.Text = "0"
    End Sub

    Sub paymentshowload()
        Try
            Dim qr As String = "select  distinct payment.payid, payment.custid, customertbl.custName,payment.paidAmt,payment.discountAmt from payment inner join customertbl on payment.custid = customertbl.custid where customertbl.custEmail =@a and payid in (select payid from payment)"
            Dim cmd As New SqlCommand(qr, con)
            cmd.Parameters.AddWithValue("@a", showbill.Guna2DataGridView1.SelectedRows(0).Cells(3).Value)
            Dim sda As New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            sda.Fill(dt)
            showpaymentform.Guna2DataGridView1.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Sub update_order_status_from_manageorder()
        Dim qr As String = "update ordertbl set paycheck =1 where custid in (select custid from customertbl where custEmail = @a)"
        Dim cmd As New SqlCommand(qr, con)
        cmd.Parameters.AddWithValue("@a", showbill.Guna2DataGridView1.SelectedRows(0).Cells(3).Value)

        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

    End Sub
    Sub updateordertbl_payid()
        ' Links the customer's still-unpaid orders to their highest payid, which is the payment
        ' row most recently inserted.
        Dim qr As String = "update ordertbl set payid = (select top 1 payid from payment where custid = (select custid from customertbl where custEmail = @a) order by payid desc) where custid = (select custid from customertbl where custEmail = @a) and paycheck = 0"
        Dim cmd As New SqlCommand(qr, con)
        cmd.Parameters.AddWithValue("@a", showbill.Guna2DataGridView1.SelectedRows(0).Cells(3).Value)

        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

    End Sub

    Private Sub release_btn_Click(sender As Object, e As EventArgs) Handles release_btn.Click

        ' Column 7 holds the paid flag, and its text "True" blocks a second payment.
        If (showbill.Guna2DataGridView1.SelectedRows(0).Cells(7).Value.ToString = "True") Then
            MsgBox("Already paid")
        ElseIf pay() Then
            ' These run only after pay returns True. Each one reads the selected grid row before
            ' showbill.loadCustomerForBill is called.
            tableStatusUpdate()
            updateCustomerTableAfterPay()
            manageorder.Addtable()
            ' Must run before update_order_status_from_manageorder: it only touches orders with
            ' paycheck = 0, and that method sets paycheck to 1.
            updateordertbl_payid()
            update_order_status_from_manageorder()
            showbill.loadCustomerForBill()
            dashboard.countbill()
            paymentshowload()

        End If


    End Sub
    Sub updateCustomerTableAfterPay()
        Try
            ' Setting custtable to null removes the customer's link to a table.
            Dim qr As String = "update customertbl set custtable = null where custEmail = @a"
            Dim cmd As New SqlCommand(qr, con)
            cmd.Parameters.AddWithValue("@a", showbill.Guna2DataGridView1.SelectedRows(0).Cells(3).Value)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

    End Sub


    Sub tableStatusUpdate()
        Try
            ' Frees the table named in column 4 of the selected row by clearing its status and
            ' time.
            Dim query As String = "update cafeTable set tableStatus = 0 , tableTime = null where tableName = @a "
            Dim cmd As New SqlCommand(query, con)
            cmd.Parameters.AddWithValue("@a", showbill.Guna2DataGridView1.SelectedRows(0).Cells(4).Value)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

    End Sub

End Class
