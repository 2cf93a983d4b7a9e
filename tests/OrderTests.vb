Imports Cafe_Management_System.My

<Collection("cafe")>
Public Class OrderTests
    ''' <summary>Manage Order opened from the menu, with one category of two products.</summary>
    Private Shared Function Screen() As manageorder
        ' The login flag is set before the main form is shown, so no login dialog opens. The
        ' seeded prices, Latte 120 and Tea 50, are the basis of every expected total below.
        Db.LogIn()
        Db.Exec("insert into cattbl (catName) values ('Drinks')")
        Db.Exec("insert into producttbl (proName, proPrice, category, description) values ('Latte', 120, 'Drinks', ''), ('Tea', 50, 'Drinks', '')")
        MyProject.Forms.Form1.Show()
        MyProject.Forms.Form1.mo_btn.PerformClick()
        Return MyProject.Forms.manageorder
    End Function

    ''' <summary>
    ''' A table of Nothing clears the table combo's selection. That stands for a customer who is
    ''' already seated.
    ''' </summary>
    Private Shared Sub Take(s As manageorder, name As String, email As String, table As String, product As String, qty As String)
        s.custname_txt.Text = name
        s.custemail_txt.Text = email
        s.table_combo.SelectedItem = table
        s.procat_combo.SelectedItem = "Drinks"
        s.propro_combo.SelectedItem = product
        s.proqty_txt.Text = qty
        s.add_btn.PerformClick()
    End Sub

    ''' <summary>
    ''' This raises the grid's CellClick on column 2 of the given row, as a user's click would,
    ''' which opens the change form or refuses it.
    ''' </summary>
    Private Shared Sub Choose(s As manageorder, row As Integer)
        Raise(s.Guna2DataGridView1, "CellClick", New DataGridViewCellEventArgs(2, row))
    End Sub

    ''' <summary>
    ''' The cell value is turned into text without a null check, so this should only be used on
    ''' filled cells.
    ''' </summary>
    Private Shared Function Cell(s As manageorder, row As Integer, col As Integer) As String
        Return s.Guna2DataGridView1.Rows(row).Cells(col).Value.ToString()
    End Function

    ''' <summary>
    ''' The assertions treat 1 as a taken table and 0 as a free one.
    ''' </summary>
    Private Shared Function Status(table As String) As Integer
        Return CInt(Db.Scalar("select tableStatus from cafeTable where tableName = @p0", table))
    End Function

    ''' <summary>
    ''' This returns only an unpaid bill. When the customer has none, Scalar returns Nothing.
    ''' </summary>
    Private Shared Function Bill(email As String) As Object
        Return Db.Scalar("select totalAmount from bill inner join customertbl on cid = custid where custEmail = @p0 and payment = 0", email)
    End Function

    <Fact>
    Public Sub OrdersForTwoCustomersFillGridBillsTablesAndChart()
        Ui.Run(Sub()
                   Dim s As manageorder = Screen()
                   Take(s, "Ann", "ann@x.com", "T2", "Latte", "2")
                   ' Ann already holds T2, so her second order is given no table.
                   Take(s, "Ann", "ann@x.com", Nothing, "Tea", "1")
                   Take(s, "Bob", "bob@x.com", "T5", "Tea", "3")
                   Assert.Equal(3, s.Guna2DataGridView1.Rows.Count)
                   ' Column 4 is the email, 5 the table, 8 the product and 11 the total, which is
                   ' 2 × 120 = 240. Column 10 is the quantity.
                   Assert.Equal("ann@x.com T2 Latte 240", String.Join(" ", Cell(s, 0, 4), Cell(s, 0, 5), Cell(s, 0, 8), Cell(s, 0, 11)))
                   Assert.Equal("bob@x.com T5 Tea 3", String.Join(" ", Cell(s, 2, 4), Cell(s, 2, 5), Cell(s, 2, 8), Cell(s, 2, 10)))
                   Assert.Equal(2, CInt(Db.Scalar("select count(*) from customertbl")))
                   ' Ann's bill adds up her two orders, 240 + 50 = 290. Bob's is 3 × 50 = 150.
                   Assert.Equal(290, CInt(Bill("ann@x.com")))
                   Assert.Equal(150, CInt(Bill("bob@x.com")))
                   Assert.Equal({1, 1, 0}, {Status("T2"), Status("T5"), Status("T3")})
                   ' A taken table is expected to drop out of the table combo, while a free one
                   ' like T3 stays.
                   Assert.DoesNotContain("T2", s.table_combo.Items.Cast(Of String)())
                   Assert.Contains("T3", s.table_combo.Items.Cast(Of String)())

                   MyProject.Forms.Form1.db_btn.PerformClick()
                   Raise(MyProject.Forms.dashboard.Chart1, "Click", EventArgs.Empty)
                   Dim points = MyProject.Forms.Chart.Chart1.Series("Product").Points
                   ' The chart sums quantities per product across customers, so Tea is 1 + 3 = 4.
                   Assert.Equal("Latte 2, Tea 4", String.Join(", ", points.Select(Function(p) p.AxisLabel & " " & p.YValues(0))))
               End Sub)
    End Sub

    <Fact>
    Public Sub TakingAnOrderNeedsItsFieldsAndAFreeTableOnlyForACustomerNotSeated()
        Ui.Run(Sub()
                   Dim s As manageorder = Screen()
                   ' A new customer with no table is refused, and so is a quantity of "0". The
                   ' messages are expected in that same order.
                   Take(s, "Ann", "ann@x.com", Nothing, "Latte", "2")
                   Take(s, "Ann", "ann@x.com", "T2", "Latte", "0")
                   Assert.Equal({"Please choose a free table", "Please fill name, email, product and quantity"}, Dialogs.Messages)
                   Assert.Equal(0, CInt(Db.Scalar("select count(*) from customertbl")))
                   ' A customer whose bill was paid and table freed comes back: a new table, the bill raised from 0.
                   Take(s, "Ann", "ann@x.com", "T2", "Latte", "1")
                   ' This imitates a paid bill: its total is set to 0 and marked paid, and the
                   ' customer and the table are freed.
                   Db.Exec("update bill set totalAmount = 0, payment = 1; update customertbl set custtable = null; update cafeTable set tableStatus = 0")
                   ' The returning customer has no table, so one must be chosen. Only one bill row
                   ' exists and Bill finds it unpaid at 50, so the paid bill is reopened rather
                   ' than a second one being added.
                   Take(s, "Ann", "ann@x.com", "T4", "Tea", "1")
                   Assert.Equal({0, 1}, {Status("T2"), Status("T4")})
                   Assert.Equal(50, CInt(Bill("ann@x.com")))
                   Assert.Equal(1, CInt(Db.Scalar("select count(*) from bill")))
               End Sub)
    End Sub

    <Fact>
    Public Sub ChangingAnOrderUpdatesItsQuantityAndMovesItsCustomerToTheNewTable()
        Ui.Run(Sub()
                   Dim s As manageorder = Screen()
                   Take(s, "Ann", "ann@x.com", "T2", "Latte", "2")
                   Take(s, "Bob", "bob@x.com", "T5", "Tea", "3")
                   Dim opened As String = Nothing
                   Dialogs.OnNext(Of orderupdatedelete)(
                       Sub(f)
                           ' Every field the change form fills for the chosen order is joined into
                           ' one string so they can all be checked in a single assertion.
                           opened = String.Join(" ", f.custname_txt.Text, f.custemail_txt.Text, f.custmode_combo.SelectedItem, f.procat_combo.SelectedItem, f.propro_combo.SelectedItem, f.proprice_txt.Text, f.proqty_txt.Text, f.prototal_txt.Text)
                           f.combox_table_update.SelectedItem = "T7"
                           f.proqty_txt.Text = "4"
                           ' Setting Text does not fire KeyUp, so it is raised here to make the
                           ' form work out the total again, 4 × 50 = 200.
                           Raise(f.proqty_txt, "KeyUp", New KeyEventArgs(Keys.D4))
                           f.update_btn.PerformClick()
                           f.Close()
                       End Sub)
                   Choose(s, 1)
                   ' Row 1 is Bob's Tea order, and it opens with the Cash mode selected.
                   Assert.Equal("Bob bob@x.com Cash Drinks Tea 50 3 150", opened)
                   Assert.Equal("4 200", String.Join(" ", Db.Table("select quantity, total from ordertbl where product = 'Tea'").Rows(0).ItemArray))
                   Assert.Equal("T7", Db.Scalar("select custtable from customertbl where custEmail = 'bob@x.com'"))
                   ' Moving Bob frees T5 and takes T7, while Ann's T2 stays taken.
                   Assert.Equal({1, 0, 1}, {Status("T2"), Status("T5"), Status("T7")})
                   Assert.Equal("T7 4", Cell(s, 1, 5) & " " & Cell(s, 1, 10))
                   ' Ann's bill is unchanged, and Bob's 150 becomes 200 with the new quantity.
                   Assert.Equal({240, 200}, {CInt(Bill("ann@x.com")), CInt(Bill("bob@x.com"))})
               End Sub)
    End Sub

    <Fact>
    Public Sub AnOrderChangedTwiceWithoutANewTableAndThenDeletedKeepsToItsOwnCustomer()
        Ui.Run(Sub()
                   Dim s As manageorder = Screen()
                   Take(s, "Ann", "ann@x.com", "T2", "Latte", "2")
                   Take(s, "Bob", "bob@x.com", "T5", "Tea", "3")
                   Dim totals As New List(Of String)
                   Dim updated As New List(Of String)
                   Dialogs.OnNext(Of orderupdatedelete)(
                       Sub(f)
                           ' A quantity of "x" must leave the total empty and must not raise a
                           ' conversion error message.
                           f.proqty_txt.Text = "x"
                           Raise(f.proqty_txt, "KeyUp", New KeyEventArgs(Keys.X))
                           f.propro_combo.SelectedItem = "Tea"
                           totals.Add(f.prototal_txt.Text)
                           ' The email is changed before the updates, so each update is expected
                           ' to rename Ann's customer row as well.
                           f.custemail_txt.Text = "ann2@x.com"
                           ' Each pass recomputes and saves the total, 2 × 50 = 100 and then 5 ×
                           ' 50 = 250. The second update must still find the same order, even
                           ' though the email has changed and no new table was chosen.
                           For Each qty In {"2", "5"}
                               f.proqty_txt.Text = qty
                               Raise(f.proqty_txt, "KeyUp", New KeyEventArgs(Keys.Enter))
                               totals.Add(f.prototal_txt.Text)
                               f.update_btn.PerformClick()
                               ' The join follows Ann's order to her customer row and to her bill,
                               ' so each entry records email, product, quantity and bill total
                               ' together.
                               updated.Add(String.Join(" ", Db.Table("select custEmail, product, quantity, totalAmount from ordertbl inner join customertbl on ordertbl.custid = customertbl.custid inner join bill on cid = customertbl.custid where custName = 'Ann'").Rows(0).ItemArray))
                           Next
                           ' The email box is set to Bob's before the delete, yet only Ann's order
                           ' is expected to go. Bob's customer row is still there at the end.
                           f.custemail_txt.Text = "bob@x.com"
                           f.mo_delete_btn.PerformClick()
                           f.Close()
                       End Sub)
                   Choose(s, 0)
                   Assert.Equal({"", "100", "250"}, totals)
                   Assert.DoesNotContain(Dialogs.Messages, Function(m) m.Contains("Conversion"))
                   Assert.Equal({"ann2@x.com Tea 2 100", "ann2@x.com Tea 5 250"}, updated)
                   Assert.Equal("bob@x.com", Db.Scalar("select custEmail from customertbl"))
                   Assert.Equal(1, CInt(Db.Scalar("select count(*) from ordertbl")))
                   ' Deleting Ann's only order is expected to free T2 and remove her customer row.
                   Assert.Equal({0, 1}, {Status("T2"), Status("T5")})
               End Sub)
    End Sub

    <Fact>
    Public Sub DeletingOneOfTwoOrdersKeepsTheOtherAndTheLastTakesTheCustomerAndBill()
        Ui.Run(Sub()
                   Dim s As manageorder = Screen()
                   Take(s, "Ann", "ann@x.com", "T2", "Latte", "2")
                   Take(s, "Ann", "ann@x.com", Nothing, "Tea", "1")
                   Take(s, "Bob", "bob@x.com", "T5", "Tea", "3")
                   Dim board As dashboard = MyProject.Forms.dashboard
                   ' countbill is called on the dashboard without showing it. It finds two bills,
                   ' Ann's and Bob's.
                   board.countbill()
                   Assert.Equal("2", board.no_of_bill_label.Text)
                   Dim bills As New List(Of Object)
                   ' Row 0 is chosen twice. After Ann's Latte order is deleted, her Tea order
                   ' moves up to row 0, so a new handler is queued each time.
                   For Each product In {"Latte", "Tea"}
                       Dialogs.OnNext(Of orderupdatedelete)(Sub(f)
                                                                 f.mo_delete_btn.PerformClick()
                                                                 f.Close()
                                                             End Sub)
                       Choose(s, 0)
                       Assert.Equal(0, CInt(Db.Scalar("select count(*) from ordertbl where product = @p0 and custid in (select custid from customertbl where custEmail = 'ann@x.com')", product)))
                       bills.Add(Bill("ann@x.com"))
                   Next
                   ' After the Latte order is deleted, Ann's bill drops from 290 to 50. After the
                   ' Tea order, she has no unpaid bill, so Bill returns Nothing.
                   Assert.Equal(New Object() {50, Nothing}, bills.ToArray())
                   Assert.Equal(150, CInt(Bill("bob@x.com")))
                   Assert.Equal({"successfully Deleted", "successfully Deleted"}, Dialogs.Messages.Where(Function(m) m.Contains("Deleted")))
                   Assert.Equal(0, CInt(Db.Scalar("select count(*) from customertbl where custEmail = 'ann@x.com'")))
                   Assert.Equal(0, Status("T2"))
                   Assert.Equal(1, CInt(Db.Scalar("select count(*) from bill")))
                   Assert.Equal(1, CInt(Db.Scalar("select count(*) from ordertbl")))
                   ' countbill is not called again, so the label reading 1 shows that deleting
                   ' Ann's last order is expected to refresh the bill count.
                   Assert.Equal("1", board.no_of_bill_label.Text)
                   Assert.Equal(1, s.Guna2DataGridView1.Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub APaidOrderIsNotOpenedForChangeButAnotherCustomersUnpaidOrderOfItsProductIs()
        Ui.Run(Sub()
                   Dim s As manageorder = Screen()
                   Take(s, "Ann", "ann@x.com", "T2", "Latte", "2")
                   ' Only Ann's order exists at this point, so only her order is marked paid.
                   Db.Exec("update ordertbl set paycheck = 1")
                   Take(s, "Bob", "bob@x.com", "T5", "Latte", "1")
                   ' No handler is queued here, so the paid-order message is answered with its
                   ' first button and recorded for the assertion below.
                   Choose(s, 0)
                   Assert.Contains("This order is already paid", Dialogs.Messages)
                   Dim opened As Form = Nothing
                   ' Queuing for Form accepts whatever modal form opens next, so the test can
                   ' check its type afterwards.
                   Dialogs.OnNext(Of Form)(Sub(f)
                                               opened = f
                                               f.Close()
                                           End Sub)
                   Choose(s, 1)
                   Assert.IsType(Of orderupdatedelete)(opened)
               End Sub)
    End Sub
End Class
