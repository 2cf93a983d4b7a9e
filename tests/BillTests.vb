Imports Cafe_Management_System.My

''' <summary>
''' Drives the Show Bill screen and its PaymentPage dialog through their controls, against rows
''' written straight to the database. Seat prepares an occupied table with one unpaid order and one
''' unpaid bill, and OpenBills logs in and selects that bill. Pay registers a dialog handler before
''' clicking Pay, so the page is filled as soon as it is shown. Each test runs inside Ui.Run and
''' then checks the payment, ordertbl, bill and cafeTable rows along with the grids and labels.
''' </summary>
<Collection("cafe")>
Public Class BillTests
    Private Shared ReadOnly Green As Color = Color.FromArgb(41, 187, 137)

    ''' <summary>
    ''' A seated customer with one unpaid order and an unpaid bill, as manageorder writes them.
    ''' Returns the customer's table.
    ''' </summary>
    Private Shared Function Seat(name As String, email As String, total As Integer, Optional paid As Boolean = False) As String
        ' Takes the first free table by name and marks it occupied, so a second call in the same
        ' test gets the next free table; Ann and Bob therefore sit at different tables.
        Dim tbl As String = CStr(Db.Scalar("select tableName from cafeTable where tableStatus = 0 order by tableName"))
        Db.Exec("update cafeTable set tableStatus = 1, tableTime = @p1 where tableName = @p0", tbl, Date.Now)
        Db.Exec("insert into customertbl (custName, custEmail, modeOfPayment, custtable) values (@p0, @p1, 'Cash', @p2)", name, email, tbl)
        ' Emails passed to Seat must differ within a test, so that this lookup by email finds the
        ' customer just inserted.
        Dim id As Object = CustId(email)
        ' Price and total share one value with quantity 1, and paycheck 0 with no payid is the
        ' unpaid state that AssertUnpaid checks.
        Db.Exec("insert into ordertbl (custid, category, product, price, quantity, total, orderDate, paycheck) values (@p0, 'Coffee', 'Latte', @p1, 1, @p1, @p2, 0)", id, total, Date.Now.ToString())
        Db.Exec("insert into bill (cid, totalAmount, payment) values (@p0, @p1, @p2)", id, total, paid)
        Return tbl
    End Function

    Private Shared Function CustId(email As String) As Object
        Return Db.Scalar("select custid from customertbl where custEmail = @p0", email)
    End Function

    ''' <summary>Opens Show Bill from the menu (or the dashboard) and selects the bill of the given email.</summary>
    Private Shared Function OpenBills(email As String, Optional fromDashboard As Boolean = False) As showbill
        Db.LogIn()
        Dim main As Form1 = MyProject.Forms.Form1
        main.Show()
        If fromDashboard Then
            main.db_btn.PerformClick()
            MyProject.Forms.dashboard.Guna2Button3.PerformClick()
        Else
            main.sb_btn.PerformClick()
        End If
        Dim bills As showbill = MyProject.Forms.showbill
        Dim grid = bills.Guna2DataGridView1
        ' Column 3 holds the email, and Single throws unless exactly one row shows it.
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(3).Value) = email).Cells(0)
        Return bills
    End Function

    ''' <summary>Clicks Pay and types each amount in turn into the one PaymentPage, clicking its Pay.</summary>
    Private Shared Sub Pay(bills As showbill, ParamArray amounts() As String)
        ' The handler is registered before the click, so it is waiting when the click shows the
        ' page. Every amount goes into that same dialog, which is closed only after the last one.
        Dialogs.OnNext(Of PaymentPage)(Sub(p)
                                           For Each amount In amounts
                                               p.amount_txt.Text = amount
                                               p.release_btn.PerformClick()
                                           Next
                                           p.Close()
                                       End Sub)
        bills.pay_btn.PerformClick()
    End Sub

    Private Shared Sub AssertUnpaid(email As String, tbl As String)
        ' These checks describe the state Seat leaves with one customer: nothing paid, the order
        ' without a payid, and the table still occupied and still assigned.
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from payment")))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from bill where payment = 0")))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from ordertbl where paycheck = 0 and payid is null")))
        Assert.Equal(1, CInt(Db.Scalar("select tableStatus from cafeTable where tableName = @p0", tbl)))
        Assert.Equal(tbl, CStr(Db.Scalar("select custtable from customertbl where custEmail = @p0", email)))
    End Sub

    ''' <summary>
    ''' Two customers are seated so the test can tell that paying Bob's 300 changes only his order,
    ''' his table and his bill.
    ''' </summary>
    <Fact>
    Public Sub PayingABillInFullFreesTheTableMarksOrdersAndBillPaidAndListsThePayment()
        Ui.Run(Sub()
                   Seat("Ann", "ann@x.com", 500)
                   Dim tbl As String = Seat("Bob", "bob@x.com", 300)
                   Dim bills As showbill = OpenBills("bob@x.com")
                   Dim grid = bills.Guna2DataGridView1
                   Assert.Equal({"ann@x.com", "bob@x.com"}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(3).Value)))
                   ' Columns 4 and 6 of the selected row hold the table and the total, 300 here.
                   Assert.Equal(tbl, CStr(grid.SelectedRows(0).Cells(4).Value))
                   Assert.Equal(300, CInt(grid.SelectedRows(0).Cells(6).Value))

                   Pay(bills, "300")

                   Assert.Contains("successfully Received", Dialogs.Messages)
                   Dim payment As DataTable = Db.Table("select payid, custid, paidAmt, discountAmt from payment")
                   Assert.Equal(1, payment.Rows.Count)
                   ' Compared as text, so the value types returned by the two queries need not
                   ' match.
                   Assert.Equal(CustId("bob@x.com").ToString(), payment.Rows(0)("custid").ToString())
                   Assert.Equal(300, CInt(payment.Rows(0)("paidAmt")))
                   Dim payid As Integer = CInt(payment.Rows(0)("payid"))
                   ' The paid order carries the payid of the new payment row, which links the two.
                   Assert.Equal(payid, CInt(Db.Scalar("select payid from ordertbl where custid = @p0 and paycheck = 1", CustId("bob@x.com"))))
                   Assert.Equal(0, CInt(Db.Scalar("select tableStatus from cafeTable where tableName = @p0", tbl)))
                   ' The bill grid is reloaded with Bob's paid row still the chosen one.
                   Assert.Equal("bob@x.com", CStr(grid.SelectedRows(0).Cells(3).Value))
                   ' Column 7 is the paid flag: True for Bob's row, while Ann's row, row 0, stays
                   ' False.
                   Assert.Equal("True", grid.SelectedRows(0).Cells(7).Value.ToString())
                   Assert.Equal("False", grid.Rows(0).Cells(7).Value.ToString())

                   bills.payments_btn.PerformClick()
                   Dim listed = MyProject.Forms.showpaymentform.Guna2DataGridView1
                   Assert.True(MyProject.Forms.showpaymentform.Visible)
                   ' Exactly one payment is listed, and its first cell is the payid recorded
                   ' above.
                   Assert.Equal(payid, CInt(Assert.Single(listed.Rows.Cast(Of DataGridViewRow)()).Cells(0).Value))

                   Dim main As Form1 = MyProject.Forms.Form1
                   main.db_btn.PerformClick()
                   Assert.Equal("1", MyProject.Forms.dashboard.no_of_bill_label.Text)
                   main.table_btn.PerformClick()
                   ' Single fails unless exactly one tile has a child control showing the table
                   ' name.
                   Dim tile As Control = MyProject.Forms.table.backgroundPanel.Controls.Cast(Of Control)().
                       Single(Function(t) t.Controls.Cast(Of Control)().Any(Function(l) l.Text = tbl))
                   Assert.Equal(Green.ToArgb(), tile.BackColor.ToArgb())
               End Sub)
    End Sub

    ''' <summary>
    ''' Each row pairs an amount with text the refusal must contain, against a 500 total. 400 is
    ''' short of it, and abc must be echoed back. For the empty amount, m.Contains("") holds for any
    ''' message, so that case asks only for some message other than success.
    ''' </summary>
    <Theory>
    <InlineData("400", "Full Amount Not Received")>
    <InlineData("abc", "abc")>
    <InlineData("", "")>
    <InlineData("1,000", "Conversion failed")>
    Public Sub ARefusedAmountChangesNothingAndALaterFullPaymentStillMarksTheOrders(amount As String, message As String)
        Ui.Run(Sub()
                   Dim tbl As String = Seat("Ann", "ann@x.com", 500)
                   Dim bills As showbill = OpenBills("ann@x.com")

                   Pay(bills, amount)

                   Assert.Contains(Dialogs.Messages, Function(m) m.Contains(message) AndAlso m <> "successfully Received")
                   Assert.DoesNotContain("successfully Received", Dialogs.Messages)
                   AssertUnpaid("ann@x.com", tbl)

                   ' The refused amount is typed once more before 500 in the same dialog, so a
                   ' refusal must leave the dialog and the rows ready for a full payment.
                   Pay(bills, amount, "500")

                   Dim payid As Object = Db.Scalar("select payid from payment")
                   Assert.Equal(CInt(payid), CInt(Db.Scalar("select payid from ordertbl where paycheck = 1")))
                   Assert.Equal(0, CInt(Db.Scalar("select tableStatus from cafeTable where tableName = @p0", tbl)))
               End Sub)
    End Sub

    ''' <summary>
    ''' Seat with paid:=True starts from a bill that is already paid, and the bill list is reached
    ''' through the dashboard instead of the menu.
    ''' </summary>
    <Fact>
    Public Sub APaidBillAnswersAlreadyPaid()
        Ui.Run(Sub()
                   Dim tbl As String = Seat("Ann", "ann@x.com", 500, paid:=True)
                   Dim bills As showbill = OpenBills("ann@x.com", fromDashboard:=True)
                   Pay(bills, "500")
                   ' The only message shown must be Already paid, with no payment written and the
                   ' table left occupied.
                   Assert.Equal({"Already paid"}, Dialogs.Messages)
                   Assert.Equal(0, CInt(Db.Scalar("select count(*) from payment")))
                   Assert.Equal(1, CInt(Db.Scalar("select tableStatus from cafeTable where tableName = @p0", tbl)))
               End Sub)
    End Sub

    <Fact>
    Public Sub ResetClearsTheAmount()
        Ui.Run(Sub()
                   Seat("Ann", "ann@x.com", 500)
                   Dim bills As showbill = OpenBills("ann@x.com")
                   Dim after As String = Nothing
                   Dialogs.OnNext(Of PaymentPage)(Sub(p)
                                                      p.amount_txt.Text = "120"
                                                      p.reset_btn.PerformClick()
                                                      after = p.amount_txt.Text
                                                      p.Close()
                                                  End Sub)
                   bills.pay_btn.PerformClick()
                   Assert.Equal("", after)
               End Sub)
    End Sub
End Class
