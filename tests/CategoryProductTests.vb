Imports System.Reflection
Imports Cafe_Management_System.My

''' <summary>
''' Drives the category and product screens from Form1's menu and checks that the grids, the
''' dashboard count labels and the cattbl and producttbl rows follow each add, rename, update and
''' delete. Each dialog is handled by a handler registered with Dialogs.OnNext before the click that
''' opens it. Dialogs.Answer("Yes") is set before each button whose confirmation prompt it answers.
''' Row clicks go through ClickRow, so the screens' own cell-click handlers open the edit dialogs.
''' </summary>
<Collection("cafe")>
Public Class CategoryProductTests

    ''' <summary>
    ''' Returns the text of one column for every row, in the grid's own order; tests that don't fix
    ''' the order sort the result before comparing.
    ''' </summary>
    Private Shared Function Shown(grid As DataGridView, Optional cell As Integer = 0) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(cell).Value)).ToArray()
    End Function

    ''' <summary>Clicks the row whose first cell shows this text, as a user's click on it would.</summary>
    Private Shared Sub ClickRow(grid As DataGridView, text As String)
        ' Only column 0 is matched, and First throws if no row shows the text.
        Dim row As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = text)
        ' OnCellClick is protected, so it is reached by reflection; it raises CellClick for column
        ' 0 of that row, which runs the handlers the screen attached.
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic).
            Invoke(grid, {New DataGridViewCellEventArgs(0, row.Index)})
    End Sub

    Private Shared Function OpenMain() As Form1
        Db.LogIn()
        Dim main As Form1 = MyProject.Forms.Form1
        main.Show()
        ' Goes through the dashboard first; the tests later read its count labels after changes
        ' made on other screens.
        main.db_btn.PerformClick()
        Return main
    End Function

    Private Shared Sub AddCategory(screen As managecategory, name As String)
        screen.cat_name_txt.Text = name
        screen.add_cat_btn.PerformClick()
    End Sub

    <Fact>
    Public Sub CategoryIsAddedRenamedAndDeletedWithGridAndDashboardFollowing()
        Ui.Run(Sub()
                   Dim main As Form1 = OpenMain()
                   main.mc_btn.PerformClick()
                   Dim screen As managecategory = MyProject.Forms.managecategory
                   Dim count As Label = MyProject.Forms.dashboard.no_of_cat_label
                   ' Added as Tea and then Coffee, but expected back as Coffee, Tea, so the grid
                   ' is expected in name order; the count becomes 2, and the name box is empty
                   ' after each add.
                   AddCategory(screen, "Tea")
                   AddCategory(screen, "Coffee")
                   Assert.Equal({"Coffee", "Tea"}, Shown(screen.Guna2DataGridView1))
                   Assert.Equal("2", count.Text)
                   Assert.Equal("", screen.cat_name_txt.Text)

                   Dim opened As String = Nothing
                   ' Captures the name the dialog opened with, which shows the clicked row
                   ' prefilled it, then renames Coffee to Espresso with the confirmation answered
                   ' Yes.
                   Dialogs.OnNext(Of categoryupdatedelete)(Sub(f)
                                                               opened = f.update_delete_txtbox.Text
                                                               f.update_delete_txtbox.Text = "Espresso"
                                                               Dialogs.Answer("Yes")
                                                               f.Guna2Button1.PerformClick()
                                                               f.Close()
                                                           End Sub)
                   ClickRow(screen.Guna2DataGridView1, "Coffee")
                   Assert.Equal("Coffee", opened)
                   Assert.Equal({"Espresso", "Tea"}, Shown(screen.Guna2DataGridView1))

                   ' Each click opens a dialog of its own that records the name it opened with, and a
                   ' second update on the same dialog renames the category the first one named.
                   Dialogs.OnNext(Of categoryupdatedelete)(Sub(f)
                                                               ' Two updates come from one dialog opened on Tea,
                                                               ' first Green Tea and then Herbal Tea; afterwards
                                                               ' the grid shows Herbal Tea and no Green Tea row.
                                                               For Each name In {"Green Tea", "Herbal Tea"}
                                                                   f.update_delete_txtbox.Text = name
                                                                   Dialogs.Answer("Yes")
                                                                   f.Guna2Button1.PerformClick()
                                                               Next
                                                               f.Close()
                                                           End Sub)
                   ClickRow(screen.Guna2DataGridView1, "Tea")
                   Assert.Equal({"Espresso", "Herbal Tea"}, Shown(screen.Guna2DataGridView1))
                   ' Renames leave the category count at 2.
                   Assert.Equal("2", count.Text)

                   ' Delete removes the opened category, whatever name was typed into the box.
                   Dialogs.OnNext(Of categoryupdatedelete)(Sub(f)
                                                               f.update_delete_txtbox.Text = "Herbal Tea"
                                                               Dialogs.Answer("Yes")
                                                               f.Guna2Button2.PerformClick()
                                                               f.Close()
                                                           End Sub)
                   ClickRow(screen.Guna2DataGridView1, "Espresso")
                   Assert.Equal({"Herbal Tea"}, Shown(screen.Guna2DataGridView1))
                   Assert.Equal("1", count.Text)
                   ' The typed name still exists exactly once, so the delete used the opened
                   ' Espresso row and not the text in the box.
                   Assert.Equal(1, Db.Scalar("select count(*) from cattbl where catName = @p0", "Herbal Tea"))
               End Sub)
    End Sub

    ''' <summary>
    ''' The description is built from the name, so Latte gets "Latte made fresh", which the update
    ''' step later finds prefilled.
    ''' </summary>
    Private Shared Sub FillProduct(f As addproduct, name As String, price As String, category As String)
        f.pname_txt.Text = name
        f.pprice_txt.Text = price
        f.add_product_combobox.SelectedItem = category
        f.pdescription_txt.Text = name & " made fresh"
        f.add_product_btn.PerformClick()
    End Sub

    <Fact>
    Public Sub ProductIsAddedFoundUpdatedAndDeleted()
        Ui.Run(Sub()
                   ' Categories are inserted before the screens open, so the add dialog lists
                   ' them; inserted as Drinks, Cakes, they are expected back as Cakes, Drinks.
                   Db.Exec("insert into cattbl (catName) values (@p0)", "Drinks")
                   Db.Exec("insert into cattbl (catName) values (@p0)", "Cakes")
                   Dim main As Form1 = OpenMain()
                   main.mp_btn.PerformClick()
                   Dim screen As ManageProduct = MyProject.Forms.ManageProduct
                   Dim grid As DataGridView = screen.Guna2DataGridView1
                   Dim count As Label = MyProject.Forms.dashboard.no_of_pro_label

                   Dim offered As String() = Nothing
                   ' All three products are added through one open dialog, so each add must leave
                   ' that dialog ready for the next.
                   Dialogs.OnNext(Of addproduct)(Sub(f)
                                                     offered = f.add_product_combobox.Items.Cast(Of String)().ToArray()
                                                     FillProduct(f, "Latte", "120", "Drinks")
                                                     FillProduct(f, "Lemonade", "90", "Drinks")
                                                     FillProduct(f, "Cheesecake", "200", "Cakes")
                                                     f.Close()
                                                 End Sub)
                   screen.add_product_btn.PerformClick()
                   Assert.Equal({"Cakes", "Drinks"}, offered)
                   ' Three grid rows and a dashboard count of 3 show that both the list and the
                   ' label were refreshed after the adds.
                   Assert.Equal(3, grid.Rows.Count)
                   Assert.Equal("3", count.Text)
                   Assert.Equal("Cakes", Db.Scalar("select category from producttbl where proName = @p0", "Cheesecake"))

                   ' Setting the search text filters the grid: Le leaves only Lemonade, and L
                   ' leaves Latte and Lemonade, which are sorted here because their order is not
                   ' fixed.
                   screen.search_txt.Text = "Le"
                   Assert.Equal({"Lemonade"}, Shown(grid))
                   screen.search_txt.Text = "L"
                   Assert.Equal({"Latte", "Lemonade"}, Shown(grid).OrderBy(Function(n) n))

                   Dim filled As String = Nothing
                   Dialogs.OnNext(Of productupdatedelete)(Sub(f)
                                                              ' Name, price and description are joined with bars,
                                                              ' so one assertion checks the whole prefill:
                                                              ' Latte|120|Latte made fresh.
                                                              filled = f.pudName_txt.Text & "|" & f.pudPrice_txt.Text & "|" & f.pudDescription_txt.Text
                                                              f.pudPrice_txt.Text = "150"
                                                              f.pudDescription_txt.Text = "Large"
                                                              Dialogs.Answer("Yes")
                                                              f.product_update_btn.PerformClick()
                                                              f.Close()
                                                          End Sub)
                   ClickRow(grid, "Latte")
                   Assert.Equal("Latte|120|Latte made fresh", filled)
                   Assert.Equal(150, CInt(Db.Scalar("select proPrice from producttbl where proName = @p0", "Latte")))
                   ' The L filter is still applied after the update, and column 1 shows the new
                   ' price, 150.
                   Assert.Equal({"Latte", "Lemonade"}, Shown(grid).OrderBy(Function(n) n))
                   Assert.Contains("150", Shown(grid, 1))

                   Dialogs.OnNext(Of productupdatedelete)(Sub(f)
                                                              filled = f.pudName_txt.Text
                                                              Dialogs.Answer("Yes")
                                                              f.product_delete_btn.PerformClick()
                                                              f.Close()
                                                          End Sub)
                   ' Deleting Lemonade under the L filter leaves only Latte shown, while the count
                   ' of all products drops from 3 to 2.
                   ClickRow(grid, "Lemonade")
                   Assert.Equal("Lemonade", filled)
                   Assert.Equal({"Latte"}, Shown(grid))
                   Assert.Equal("2", count.Text)
                   ' Clearing the search shows every remaining product again, Cheesecake included.
                   screen.search_txt.Text = ""
                   Assert.Equal({"Cheesecake", "Latte"}, Shown(grid).OrderBy(Function(n) n))
               End Sub)
    End Sub

    ''' <summary>
    ''' The price "cheap" cannot become a number. The test expects exactly one message starting with
    ''' Conversion failed, the typed name still in the form, and no row in either the table or the
    ''' grid.
    ''' </summary>
    <Fact>
    Public Sub PriceThatIsNotANumberIsRefusedWithAMessage()
        Ui.Run(Sub()
                   Db.Exec("insert into cattbl (catName) values (@p0)", "Drinks")
                   OpenMain().mp_btn.PerformClick()
                   Dim screen As ManageProduct = MyProject.Forms.ManageProduct
                   Dim name As String = Nothing
                   Dialogs.OnNext(Of addproduct)(Sub(f)
                                                     FillProduct(f, "Latte", "cheap", "Drinks")
                                                     name = f.pname_txt.Text
                                                     f.Close()
                                                 End Sub)
                   screen.add_product_btn.PerformClick()
                   Dim message As String = Assert.Single(Dialogs.Messages)
                   Assert.StartsWith("Conversion failed", message)
                   Assert.Equal("Latte", name)
                   Assert.Equal(0, Db.Scalar("select count(*) from producttbl"))
                   Assert.Equal(0, screen.Guna2DataGridView1.Rows.Count)
               End Sub)
    End Sub
End Class
