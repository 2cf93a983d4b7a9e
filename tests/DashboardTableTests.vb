Imports Cafe_Management_System.My

''' <summary>
''' The "cafe" collection shares one DatabaseFixture, so all of these tests use the same database
''' and run one after another, never in parallel with each other.
''' </summary>
<Collection("cafe")>
Public Class DashboardTableTests
    Private Shared Sub TakeOrder(name As String, table As String)
        ' The fields are set on the default instance, so this relies on the menu button showing
        ' that same instance.
        Dim s As manageorder = MyProject.Forms.manageorder
        MyProject.Forms.Form1.mo_btn.PerformClick()
        s.custname_txt.Text = name
        s.custemail_txt.Text = name & "@x.com"
        s.table_combo.SelectedItem = table
        s.procat_combo.SelectedItem = "Drinks"
        s.propro_combo.SelectedItem = "Latte"
        s.proqty_txt.Text = "2"
        s.add_btn.PerformClick()
    End Sub

    <Fact>
    Public Sub DashboardCountsFollowACategoryAProductAndABillAddedThroughTheProgram()
        Ui.Run(Sub()
                   ' With the login flag set, showing the main form goes straight in without the
                   ' login dialog, as LoginTests checks.
                   Db.LogIn()
                   Dim main As Form1 = MyProject.Forms.Form1
                   Dim board As dashboard = MyProject.Forms.dashboard
                   main.Show()
                   main.db_btn.PerformClick()
                   ' Db.Reset has just emptied the categories, products and bills, so all three
                   ' counts start at zero.
                   Assert.Equal({"0", "0", "0"}, {board.no_of_cat_label.Text, board.no_of_pro_label.Text, board.no_of_bill_label.Text})

                   main.mc_btn.PerformClick()
                   MyProject.Forms.managecategory.cat_name_txt.Text = "Drinks"
                   MyProject.Forms.managecategory.add_cat_btn.PerformClick()
                   main.mp_btn.PerformClick()
                   ' The product form opens modally from ManageProduct's add button, and
                   ' PerformClick does not return until it closes. Because of that the handler
                   ' must be queued before the click, and it closes the form itself.
                   Dialogs.OnNext(Of addproduct)(Sub(f)
                                                     f.pname_txt.Text = "Latte"
                                                     f.pprice_txt.Text = "120"
                                                     f.add_product_combobox.SelectedItem = "Drinks"
                                                     f.pdescription_txt.Text = "hot"
                                                     f.add_product_btn.PerformClick()
                                                     f.Close()
                                                 End Sub)
                   MyProject.Forms.ManageProduct.add_product_btn.PerformClick()
                   TakeOrder("Ann", "T1")

                   ' The dashboard button is pressed again so the counts are read after the
                   ' category, the product and Ann's order exist. One of each gives 1, 1, 1.
                   main.db_btn.PerformClick()
                   Assert.Equal({"1", "1", "1"}, {board.no_of_cat_label.Text, board.no_of_pro_label.Text, board.no_of_bill_label.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub ChartShowsTheChosenDaysSalesWhenItsMonthAndDayHaveOneDigit()
        Ui.Run(Sub()
                   ' The UI thread is reused by every test, so its culture is saved here and
                   ' restored in the Finally block.
                   Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
                   ' Under en-US, Date.ToString gives month/day/year, so 5 January 2026 at 3 PM is
                   ' written 1/5/2026 3:00:00 PM, with a one-digit month and day.
                   Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
                   Try
                       Db.LogIn()
                       ' orderDate is written as manageorder writes it, the text of Date.ToString().
                       For Each order In {("Latte", 2, New Date(2026, 1, 5, 15, 0, 0)), ("Tea", 1, New Date(2026, 1, 5, 16, 0, 0)), ("Tea", 4, New Date(2026, 1, 15, 15, 0, 0))}
                           ' The values go in as @p0, @p1 and @p2. The date is stored as its
                           ' ToString text, not as a date value.
                           Db.Exec("insert into ordertbl (product, quantity, orderDate) values (@p0, @p1, @p2)", order.Item1, order.Item2, order.Item3.ToString())
                       Next
                       MyProject.Forms.Form1.Show()
                       MyProject.Forms.Form1.db_btn.PerformClick()
                       Ui.Raise(MyProject.Forms.dashboard.Chart1, "Click", EventArgs.Empty)
                       Dim chart As Chart = MyProject.Forms.Chart
                       ' The points are read right after the picker changes, so the test expects
                       ' the chart to reload for the new day. The third row falls on the 15th, so
                       ' its Tea 4 must be left out, which leaves Latte 2 and Tea 1.
                       chart.Guna2DateTimePicker1.Value = New Date(2026, 1, 5)
                       Assert.Equal("Latte 2, Tea 1", String.Join(", ", chart.Chart1.Series("Product").Points.Select(Function(p) p.AxisLabel & " " & p.YValues(0))))
                   Finally
                       Threading.Thread.CurrentThread.CurrentCulture = culture
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub TableScreenShowsFreeTablesGreenAndTakenOnesRedWithCustomerAndTime()
        Ui.Run(Sub()
                   Db.LogIn()
                   ' The category and product are inserted directly so that TakeOrder can select
                   ' them.
                   Db.Exec("insert into cattbl (catName) values ('Drinks')")
                   Db.Exec("insert into producttbl (proName, proPrice, category, description) values ('Latte', 120, 'Drinks', '')")
                   MyProject.Forms.Form1.Show()
                   TakeOrder("Ann", "T3")
                   MyProject.Forms.Form1.table_btn.PerformClick()

                   ' Only panels placed directly in backgroundPanel count as tiles, and twelve are
                   ' expected.
                   Dim tiles = MyProject.Forms.table.backgroundPanel.Controls.OfType(Of Panel)().ToList()
                   Assert.Equal(12, tiles.Count)
                   ' The texts of a tile's child controls are listed in control order. Item 0 is
                   ' the table name, which is how a tile is found by name.
                   Dim texts = Function(tile As Panel) tile.Controls.Cast(Of Control)().Select(Function(c) c.Text).ToList()
                   Dim taken As Panel = tiles.Single(Function(t) texts(t)(0) = "T3")
                   Assert.Equal(Color.Red, taken.BackColor)
                   Assert.Contains("Ann", texts(taken))
                   ' The order was taken moments earlier, so the tile is expected to show a time
                   ' label beginning "00:0".
                   Assert.Contains(texts(taken), Function(t) t.StartsWith("00:0"))
                   Dim free As Panel = tiles.Single(Function(t) texts(t)(0) = "T1")
                   Assert.Equal(Color.FromArgb(41, 187, 137), free.BackColor)
                   ' A free tile shows its table name and nothing else.
                   Assert.Equal({"T1"}, texts(free))
               End Sub)
    End Sub
End Class
