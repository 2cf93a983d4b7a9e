' A form for editing or removing one customer's order chosen in the manageorder grid. On load it
' saves the original email and product in two fields, and the UPDATE and DELETE statements use
' them to find the rows. Picking a category loads its products, picking a product loads its price,
' and price times quantity gives the total. The update button runs a fixed chain over customer,
' table, order and bill, and the delete button removes either one product's orders or the whole
' customer. Every statement uses the one shared connection, and values are read from the selected
' grid row: column 0 orderid, 1 custid, 4 email, 5 table name.
Imports System.Data.SqlClient

Public Class orderupdatedelete
    ''' <summary>
    ''' Shared by every query. Each method opens it just around its own command and closes it again,
    ''' also in the Catch, because Open on a connection that is already open throws. Fill opens and
    ''' closes a closed connection by itself.
    ''' </summary>
    Dim con As New SqlConnection(My.Settings.cafedbConnectionString)
    ''' <summary>
    ''' The customer's email as stored in the database, which is the key for updateCustomer,
    ''' deleteCustomer, deleteOrder and countNoOrder. It is replaced by the new email after a
    ''' customer update succeeds.
    ''' </summary>
    Dim customerEmail_var As String
    ''' <summary>
    ''' The product name the order is stored under, used to find the order rows. It moves to the new
    ''' product after updateOrder succeeds.
    ''' </summary>
    Dim orderProduct_var As String


    Private Sub Guna2CirclePictureBox1_Click(sender As Object, e As EventArgs) Handles Guna2CirclePictureBox1.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Empties the form after a delete. Payment mode goes back to its first entry. Category is set
    ''' to -1, which its SelectedIndexChanged handler ignores, and the product list is emptied so no
    ''' stale products remain.
    ''' </summary>
    Sub reset()
        custname_txt.Clear()
        custemail_txt.Clear()
        custmode_combo.SelectedIndex = 0
        procat_combo.SelectedIndex = -1
        propro_combo.Items.Clear()
        proprice_txt.Clear()
        proqty_txt.Clear()
        prototal_txt.Clear()
    End Sub


    ''' <summary>
    ''' Loads every category name from cattbl into the category combo, one item per row. The list is
    ''' cleared first so a repeat call does not add duplicates.
    ''' </summary>
    Sub fetchCat()
        Try
            procat_combo.Items.Clear()
            Dim sql As String
            sql = "select catName from cattbl"
            Dim cmd As New SqlCommand(sql, con)
            Dim adapter As New SqlDataAdapter(cmd)
            Dim table As New DataTable
            adapter.Fill(table)
            con.Open()
            For i = 0 To table.Rows.Count - 1
                procat_combo.Items.Add(table.Rows(i).Item(0))
            Next
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Lists only the products whose category equals the selected category, replacing the previous
    ''' category's list.
    ''' </summary>
    Sub fetchProduct()
        Try
            propro_combo.Items.Clear()
            Dim sql As String = "select proName from producttbl where category= @a"
            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@a", procat_combo.SelectedItem)
            Dim adapter As New SqlDataAdapter(cmd)
            Dim table As New DataTable
            adapter.Fill(table)
            con.Open()
            For i = 0 To table.Rows.Count - 1
                propro_combo.Items.Add(table.Rows(i).Item(0))
            Next
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Looks up the price by product name and uses the first row if several match. If no row
    ''' matches, the old price stays. Setting Text fires proprice_txt_TextChanged, which recomputes
    ''' the total.
    ''' </summary>
    Sub fetchPrice()
        Try
            Dim sql As String
            sql = "select proPrice from producttbl where proName= @b"
            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@b", propro_combo.SelectedItem)
            Dim adapter As New SqlDataAdapter(cmd)
            Dim table As New DataTable
            adapter.Fill(table)
            con.Open()
            If table.Rows.Count > 0 Then
                proprice_txt.Text = table.Rows(0).Item(0)
            End If
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Finds the customer's table by the email in grid column 4 and returns custtable from the
    ''' first matching row.
    ''' </summary>
    Function getTableName() As String


        Dim sql As String = "select custtable from customertbl where custEmail = @a"
        Dim cmd As New SqlCommand(sql, con)

        cmd.Parameters.AddWithValue("@a", manageorder.Guna2DataGridView1.SelectedRows(0).Cells(4).Value)
        Dim adapter As New SqlDataAdapter(cmd)
        Dim table As New DataTable
        adapter.Fill(table)
        If table.Rows.Count > 0 Then

            Return table.Rows(0).Item(0)
        End If

    End Function

    ''' <summary>
    ''' Matches the row by the old email in customerEmail_var, so the email itself can be edited.
    ''' </summary>
    Sub updateCustomer()
        Try
            Dim sql As String = "update customertbl set custName =@a, custEmail = @b, modeOfPayment=@d where custEmail=@e"

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@a", custname_txt.Text)
            cmd.Parameters.AddWithValue("@b", custemail_txt.Text)
            cmd.Parameters.AddWithValue("@d", custmode_combo.SelectedItem)
            cmd.Parameters.AddWithValue("@e", customerEmail_var)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            ' This line is reached only when the update did not throw, so after a failure the old
            ' key stays in place for the next try.
            customerEmail_var = custemail_txt.Text
            manageorder.Addtable()


        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub
    Sub updateOrder()
        Try
            ' The subqueries pick every order of this customer that has the old product. Of those,
            ' only unpaid rows (paycheck = 0) change, and all of them get the same new values.
            Dim sql As String = "update ordertbl set category=@f,product=@g,price=@p,quantity=@h,total=@t where paycheck = 0 and orderid in (select orderid from ordertbl where product =@pro and custid in (select custid from customertbl where custEmail = @email)) "
            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@f", procat_combo.SelectedItem)
            cmd.Parameters.AddWithValue("@g", propro_combo.SelectedItem)

            ' Price, quantity and total are passed as text, so the database converts them to its
            ' column types. A text that will not convert makes ExecuteNonQuery throw, and the
            ' Catch shows the message.
            cmd.Parameters.AddWithValue("@p", proprice_txt.Text)
            cmd.Parameters.AddWithValue("@h", proqty_txt.Text)
            cmd.Parameters.AddWithValue("@t", prototal_txt.Text)
            cmd.Parameters.AddWithValue("@pro", orderProduct_var)
            cmd.Parameters.AddWithValue("@email", custemail_txt.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            ' The new product becomes the key for the next update or delete made on this form.
            orderProduct_var = propro_combo.SelectedItem

        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub
    Sub deleteCustomer()
        Try
            Dim sql As String = "delete from customertbl where custEmail = @a "

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@a", customerEmail_var)

            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MsgBox("successfully Deleted")


        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Removes every order of this customer with the stored product, paid or unpaid, because there
    ''' is no paycheck condition.
    ''' </summary>
    Sub deleteOrder()
        Try
            Dim sql As String = "delete from ordertbl where orderid in (select orderid from ordertbl where product=@a and custid in (select custid from customertbl where custEmail= @b)) "
            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@a", orderProduct_var)
            cmd.Parameters.AddWithValue("@b", customerEmail_var)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            MsgBox("successfully Deleted")


        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub
#Disable Warning
    ''' <summary>
    ''' Counts the customer's order rows in a group for each custid, kept by HAVING to the
    ''' customer(s) with this email. For example, 3 orders give True and 1 order gives False. With
    ''' no orders, or after an error, no Return runs and the function gives the Boolean default,
    ''' False.
    ''' </summary>
    Function countNoOrder() As Boolean

        Try
            Dim sql As String = "select count(custid) from ordertbl group by custid having custid in(select custid from customertbl where custEmail =@a)"
            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@a", customerEmail_var)
            Dim adapter As New SqlDataAdapter(cmd)
            Dim table As New DataTable
            adapter.Fill(table)
            If table.Rows.Count > 0 Then

                If table.Rows(0).Item(0) > 1 Then
                    Return True
                Else
                    Return False
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Function

#Enable Warning
    Private Sub procat_combo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles procat_combo.SelectedIndexChanged
        ' The -1 set by reset is skipped. A real category change reloads products and clears the
        ' price, quantity and total, which belonged to the old product.
        If procat_combo.SelectedIndex <> -1 Then
            fetchProduct()
            proprice_txt.Clear()
            proqty_txt.Clear()
            prototal_txt.Clear()
        End If

    End Sub

    Private Sub propro_combo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles propro_combo.SelectedIndexChanged
        ' Skips the cleared state, for example after the product list is emptied.
        If propro_combo.SelectedIndex <> -1 Then

            fetchPrice()

        End If
    End Sub

    ''' <summary>
    ''' Recomputes on each key release. Only the quantity is checked with IsNumeric, while the price
    ''' is checked only for being non-empty. CInt rounds both values to whole numbers, so a price of
    ''' 45 and a quantity of 2 give 90.
    ''' </summary>
    Private Sub proqty_txt_KeyUp(sender As Object, e As KeyEventArgs) Handles proqty_txt.KeyUp
        If IsNumeric(proqty_txt.Text) And proprice_txt.Text <> "" Then


            prototal_txt.Text = CInt(proprice_txt.Text) * CInt(proqty_txt.Text)
        Else
            prototal_txt.Text = ""

        End If
    End Sub

    ''' <summary>
    ''' Offers only free tables (tableStatus = 0) as the choices for updateTable.
    ''' </summary>
    Sub loadTableDetail()
        combox_table_update.Items.Clear()
        Dim sql As String
        sql = "select tableName from cafeTable where tableStatus = 0"

        Dim cmd As New SqlCommand(sql, con)
        Dim adp As New SqlDataAdapter(cmd)
        Dim tbl As New DataTable
        adp.Fill(tbl)
        For i = 0 To tbl.Rows.Count - 1
            combox_table_update.Items.Add(tbl.Rows.Item(i).Item(0))
        Next
    End Sub
    Private Sub orderupdatedelete_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' On first show, the original email and product are saved before any edit. updateCustomer,
        ' deleteCustomer and deleteOrder find rows by these values, which each update then refreshes,
        ' so the fields must be filled before the form is shown.
        customerEmail_var = custemail_txt.Text
        orderProduct_var = propro_combo.SelectedItem
        ' The table list is filled after the keys are saved, and it does not depend on them.
        loadTableDetail()


    End Sub

    Private Sub mo_delete_btn_Click(sender As Object, e As EventArgs) Handles mo_delete_btn.Click

        ' With several orders, only this product's rows go. With one or none, the customer record
        ' is deleted instead, and the table they sat at is freed first.
        If countNoOrder() Then
            deleteOrder()
        Else
            tableStatusUpdate()
            deleteCustomer()
        End If
        ' Whichever branch ran, the bill is rebuilt from the customer's remaining unpaid orders.
        updateBill()
        ' Clears the form, then refreshes the bill list, the order list and the dashboard count so
        ' they show the deletion.
        reset()
        showbill.loadCustomerForBill()
        manageorder.showorderAsDate()
        dashboard.countbill()
    End Sub

    ''' <summary>
    ''' Recomputes when a new product's price arrives, so the total follows it. An empty price, or a
    ''' quantity that is not a number, clears the total.
    ''' </summary>
    Private Sub proprice_txt_TextChanged(sender As Object, e As EventArgs) Handles proprice_txt.TextChanged
        If IsNumeric(proqty_txt.Text) And proprice_txt.Text <> "" Then

            prototal_txt.Text = CInt(proprice_txt.Text) * CInt(proqty_txt.Text)
        Else
            prototal_txt.Text = ""

        End If
    End Sub
    ''' <summary>
    ''' Frees the table named in grid column 5 by setting status 0 and clearing tableTime. It is
    ''' used when a customer is deleted and to free the old table during an update.
    ''' </summary>
    Sub tableStatusUpdate()
        Try
            Dim sql As String = "update cafeTable set tableStatus = 0 , tableTime = null where tableName = @a "

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@a", manageorder.Guna2DataGridView1.SelectedRows(0).Cells(5).Value)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Marks the table in grid column 5 as taken and stamps it with the local time from Date.Now.
    ''' </summary>
    Sub tableStatusUpdateTo1()
        Try
            Dim sql As String = "update cafeTable set tableStatus = 1 , tableTime = @b where tableName = @a "

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@a", manageorder.Guna2DataGridView1.SelectedRows(0).Cells(5).Value)
            cmd.Parameters.AddWithValue("@b", Date.Now)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Moves the customer whose custid is in grid column 1 to the free table chosen in the combo.
    ''' </summary>
    Sub updateTable()
        Try

            Dim sql As String = "update customertbl set custtable = @a where custid = @b"

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@a", combox_table_update.SelectedItem)
            cmd.Parameters.AddWithValue("@b", (manageorder.Guna2DataGridView1.SelectedRows(0).Cells(1).Value))
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Sets the customer's unpaid bill to the sum of their unpaid orders, after an order changes or
    ''' goes. Column 1 of the selected grid row must hold the custid.
    ''' </summary>
    Sub updateBill()
        Try
            ' COALESCE turns an empty sum into 0, so a customer with no unpaid orders gets a total
            ' of 0 rather than NULL. For example, unpaid totals of 90 and 40 give 130, and after
            ' the 40 order is deleted the total is 90. Only the unpaid bill row (payment = 0)
            ' changes.
            Dim sql As String = "update bill set totalAmount = (select coalesce(sum(total), 0) from ordertbl where custid = @a and paycheck = 0) where cid = @a and payment = 0"

            Dim cmd As New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@a", manageorder.Guna2DataGridView1.SelectedRows(0).Cells(1).Value)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reads the paycheck flag of the order whose orderid is in grid column 0.
    ''' </summary>
    Function checkPay() As Boolean
        Dim sql As String
        sql = "select paycheck from ordertbl where orderid = @a"

        Dim cmd As New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@a", manageorder.Guna2DataGridView1.SelectedRows(0).Cells(0).Value)
        Dim adp As New SqlDataAdapter(cmd)
        Dim tbl As New DataTable
        adp.Fill(tbl)
        ' The chosen order's own row (orderid in column 0) decides.
        Dim check As Boolean = tbl.Rows(0).Item(0)
        Return check

    End Function

    ''' <summary>
    ''' updateCustomer must run before updateOrder, because updateOrder finds the customer by the
    ''' new email. The old table, in grid column 5, is freed first; showorderAsDate then selects the
    ''' same order's row again, whose column 5 now names the new table, marked taken with the time.
    ''' </summary>
    Private Sub update_btn_Click(sender As Object, e As EventArgs) Handles update_btn.Click
        updateCustomer()
        updateTable()
        tableStatusUpdate()
        manageorder.showorderAsDate()
        updateOrder()
        tableStatusUpdateTo1()
        updateBill()
        showbill.loadCustomerForBill()
        manageorder.Addtable()
    End Sub

    Private Sub Guna2ShadowPanel3_Paint(sender As Object, e As PaintEventArgs) Handles Guna2ShadowPanel3.Paint

    End Sub
End Class
