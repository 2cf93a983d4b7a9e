Imports System.Data.SqlClient

Public Class manageorder
    ''' <summary>
    ''' Every method shares this one connection and leaves it closed; Fill opens it itself.
    ''' </summary>
    Dim con As New SqlConnection(My.Settings.cafedbConnectionString)

    Private Sub Guna2CirclePictureBox1_Click(sender As Object, e As EventArgs) Handles Guna2CirclePictureBox1.Click
        Me.Close()
    End Sub

    ''' <summary>A command on the shared connection whose values are @a, @b, @c ... in the order given.</summary>
    Function command(sql As String, values() As Object) As SqlCommand
        Dim cmd As New SqlCommand(sql, con)
        For i = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@" & ChrW(97 + i), If(values(i), DBNull.Value))
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' Runs a query with values as in command. On an error the message is shown and the table
    ''' comes back empty, since other forms call the lists below outside a Try.
    ''' </summary>
    Function getData(sql As String, ParamArray values() As Object) As DataTable
        Dim table As New DataTable
        Try
            Dim adapter As New SqlDataAdapter(command(sql, values))
            adapter.Fill(table)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return table
    End Function

    ''' <summary>Runs a command with values as in command.</summary>
    Sub runSql(sql As String, ParamArray values() As Object)
        Dim cmd As SqlCommand = command(sql, values)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
    End Sub

    Sub reset()
        custname_txt.Clear()
        custemail_txt.Clear()
        custmode_combo.SelectedIndex = 0
        table_combo.SelectedIndex = -1
        procat_combo.SelectedIndex = -1
        propro_combo.Items.Clear()
        proprice_txt.Clear()
        proqty_txt.Clear()
    End Sub

    Sub fetchCat()
        procat_combo.Items.Clear()
        For Each row As DataRow In getData("select catName from cattbl").Rows
            procat_combo.Items.Add(row(0))
        Next
    End Sub

    ''' <summary>Lists the free tables (status 0), the only ones a new customer can take.</summary>
    Sub Addtable()
        table_combo.Items.Clear()
        For Each row As DataRow In getData("select tableName from cafeTable where tableStatus = 0").Rows
            table_combo.Items.Add(row(0))
        Next
    End Sub

    ''' <summary>
    ''' Lists the orders of the chosen date with cells 1 custid, 4 email, 5 table and 8 product, which
    ''' orderupdatedelete reads from the selected row. The order selected before the refresh is
    ''' selected again: update_btn_Click refreshes this grid after freeing the old table and then
    ''' takes the table in Cells(5) of the selected row, which must be the same order's new table.
    ''' </summary>
    Sub showorderAsDate()
        Dim chosen As Object = Nothing
        If Guna2DataGridView1.SelectedRows.Count > 0 Then chosen = Guna2DataGridView1.SelectedRows(0).Cells(0).Value
        ' orderDate is the text of Date.ToString(), which starts with the short date and a space.
        Guna2DataGridView1.DataSource = getData("select orderid, customertbl.custid, custName, modeOfPayment, custEmail, custtable, category, orderDate, product, price, quantity, total from ordertbl inner join customertbl on ordertbl.custid = customertbl.custid where orderDate like @a + '%' order by orderid", Guna2DateTimePicker1.Value.ToShortDateString() & " ")
        Guna2DataGridView1.ClearSelection()
        For Each row As DataGridViewRow In Guna2DataGridView1.Rows
            If row.Cells(0).Value.Equals(chosen) Then row.Selected = True
        Next
    End Sub

    Private Sub manageorder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fetchCat()
        Addtable()
        Guna2DateTimePicker1.Value = Date.Today
        showorderAsDate()
    End Sub

    Private Sub Guna2DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles Guna2DateTimePicker1.ValueChanged
        showorderAsDate()
    End Sub

    Private Sub procat_combo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles procat_combo.SelectedIndexChanged
        propro_combo.Items.Clear()
        proprice_txt.Clear()
        If procat_combo.SelectedIndex <> -1 Then
            For Each row As DataRow In getData("select proName from producttbl where category = @a", procat_combo.SelectedItem).Rows
                propro_combo.Items.Add(row(0))
            Next
        End If
    End Sub

    Private Sub propro_combo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles propro_combo.SelectedIndexChanged
        proprice_txt.Clear()
        If propro_combo.SelectedIndex <> -1 Then
            Dim price As DataTable = getData("select proPrice from producttbl where proName = @a", propro_combo.SelectedItem)
            If price.Rows.Count > 0 Then proprice_txt.Text = price.Rows(0)(0)
        End If
    End Sub

    ''' <summary>
    ''' Total is price times a whole positive quantity, for example 120 and 3 give 360; otherwise empty.
    ''' </summary>
    Private Sub proqty_txt_TextChanged(sender As Object, e As EventArgs) Handles proqty_txt.TextChanged, proprice_txt.TextChanged
        Dim qty As Integer
        If Integer.TryParse(proqty_txt.Text, qty) AndAlso qty > 0 AndAlso proprice_txt.Text <> "" Then
            prototal_txt.Text = CInt(proprice_txt.Text) * qty
        Else
            prototal_txt.Text = ""
        End If
    End Sub

    Private Sub add_btn_Click(sender As Object, e As EventArgs) Handles add_btn.Click
        Try
            Dim email As String = custemail_txt.Text.Trim()
            If custname_txt.Text.Trim() = "" Or email = "" Or prototal_txt.Text = "" Then
                Throw New Exception("Please fill name, email, product and quantity")
            End If
            ' A customer keeps the table they sit at; a new one, or one whose table was freed by
            ' paying, takes the chosen free table.
            Dim customer As DataTable = getData("select custtable from customertbl where custEmail = @a", email)
            Dim seated As Boolean = customer.Rows.Count > 0 AndAlso Not IsDBNull(customer.Rows(0)(0))
            If Not seated And table_combo.SelectedIndex = -1 Then Throw New Exception("Please choose a free table")
            If customer.Rows.Count = 0 Then
                runSql("insert into customertbl (custName, custEmail, modeOfPayment, custtable) values (@a, @b, @c, @d)", custname_txt.Text.Trim(), email, custmode_combo.SelectedItem, table_combo.SelectedItem)
            ElseIf Not seated Then
                runSql("update customertbl set custtable = @a where custEmail = @b", table_combo.SelectedItem, email)
            End If
            ' orderDate is text: Chart matches the day as a prefix of it.
            runSql("insert into ordertbl (custid, category, product, price, quantity, total, orderDate, paycheck) select custid, @a, @b, @c, @d, @e, @f, 0 from customertbl where custEmail = @g",
                   procat_combo.SelectedItem, propro_combo.SelectedItem, CInt(proprice_txt.Text), CInt(proqty_txt.Text), CInt(prototal_txt.Text), Date.Now.ToString(), email)
            ' The bill is raised by the order and unpaid again, or created with the first order.
            runSql("update bill set totalAmount = totalAmount + @a, payment = 0 where cid in (select custid from customertbl where custEmail = @b)", CInt(prototal_txt.Text), email)
            runSql("insert into bill (cid, totalAmount, payment) select custid, @a, 0 from customertbl where custEmail = @b and not exists (select cid from bill where cid = customertbl.custid)", CInt(prototal_txt.Text), email)
            runSql("update cafeTable set tableStatus = 1, tableTime = @a where tableStatus = 0 and tableName in (select custtable from customertbl where custEmail = @b)", Date.Now, email)
            reset()
            MsgBox("successfully Added")
        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
        showorderAsDate()
        Addtable()
        showbill.loadCustomerForBill()
        dashboard.countbill()
    End Sub

    Private Sub reset_btn_Click(sender As Object, e As EventArgs) Handles reset_btn.Click
        reset()
    End Sub

    ''' <summary>
    ''' A chosen order opens a fresh orderupdatedelete filled from its row before it is shown, since
    ''' its Load records the email and product it opened with. A paid order is not opened.
    ''' </summary>
    Private Sub Guna2DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Guna2DataGridView1.CellClick
        If e.RowIndex < 0 Then Return
        Dim row As DataGridViewRow = Guna2DataGridView1.Rows(e.RowIndex)
        Guna2DataGridView1.ClearSelection()
        row.Selected = True
        Dim form As New orderupdatedelete
        If form.checkPay() Then
            MsgBox("This order is already paid")
            form.Dispose()
            Return
        End If
        form.custname_txt.Text = row.Cells(2).Value
        form.custmode_combo.SelectedItem = row.Cells(3).Value
        form.custemail_txt.Text = row.Cells(4).Value
        form.fetchCat()
        form.procat_combo.SelectedItem = row.Cells(6).Value
        form.propro_combo.SelectedItem = row.Cells(8).Value
        form.proprice_txt.Text = row.Cells(9).Value
        form.proqty_txt.Text = row.Cells(10).Value
        form.prototal_txt.Text = row.Cells(11).Value
        form.ShowDialog()
        form.Dispose()
        ' update_btn_Click refreshes this grid before it changes the order, so refresh again.
        showorderAsDate()
        Addtable()
    End Sub
End Class
