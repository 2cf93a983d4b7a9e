' Dashboard panel that shows how many categories, products and bills with payment equal to 0 are
' stored, and lets the user jump to other screens. Each count method runs one COUNT query on the
' shared connection, fills a DataTable through an adapter, and puts the single result cell into a
' label. Each navigation handler loads a child screen into Form1, then highlights its own sidebar
' button and resets the other four.
Imports System.Data.SqlClient

Public Class dashboard
    ''' <summary>
    ''' One connection object shared by all three count methods.
    ''' </summary>
    Dim con As New SqlConnection(My.Settings.cafedbConnectionString)
    ''' <summary>
    ''' Highlights mc_btn with its selected icon; the other four buttons get black styling and their
    ''' normal icons, so only one button looks selected.
    ''' </summary>
    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        Form1.childform(managecategory)
        Form1.whitecolor(Form1.mc_btn)
        Form1.mc_btn.Image = My.Resources.tag
        Form1.blackcolor(Form1.db_btn)
        Form1.db_btn.Image = My.Resources.icons8_dashboard_32
        Form1.blackcolor(Form1.mp_btn)
        Form1.mp_btn.Image = My.Resources.icons8_product_64
        Form1.blackcolor(Form1.mo_btn)
        Form1.mo_btn.Image = My.Resources.icons8_shopping_cart_50
        Form1.blackcolor(Form1.sb_btn)
        Form1.sb_btn.Image = My.Resources.icons8_bill_50
    End Sub

    ''' <summary>
    ''' Same pattern as the category button, with mp_btn as the selected button.
    ''' </summary>
    Private Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click
        Form1.childform(ManageProduct)
        Form1.whitecolor(Form1.mp_btn)
        Form1.mp_btn.Image = My.Resources.black_product
        Form1.blackcolor(Form1.mc_btn)
        Form1.mc_btn.Image = My.Resources.icons8_tag_50
        Form1.blackcolor(Form1.db_btn)
        Form1.db_btn.Image = My.Resources.icons8_dashboard_32
        Form1.blackcolor(Form1.mo_btn)
        Form1.mo_btn.Image = My.Resources.icons8_shopping_cart_50
        Form1.blackcolor(Form1.sb_btn)
        Form1.sb_btn.Image = My.Resources.icons8_bill_50
    End Sub

    ''' <summary>
    ''' Same pattern again, with sb_btn as the selected button.
    ''' </summary>
    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles Guna2Button3.Click
        Form1.childform(showbill)
        Form1.whitecolor(Form1.sb_btn)
        Form1.sb_btn.Image = My.Resources.black_bill
        Form1.blackcolor(Form1.mc_btn)
        Form1.mc_btn.Image = My.Resources.icons8_tag_50
        Form1.blackcolor(Form1.mp_btn)
        Form1.mp_btn.Image = My.Resources.icons8_product_64
        Form1.blackcolor(Form1.mo_btn)
        Form1.mo_btn.Image = My.Resources.icons8_shopping_cart_50
        Form1.blackcolor(Form1.db_btn)
        Form1.db_btn.Image = My.Resources.icons8_dashboard_32
    End Sub

    Public Sub countCategory()
        Dim searchquer As String
        searchquer = "select count(catName) from cattbl"
        Dim cmd As SqlCommand
        Dim adapter As SqlDataAdapter
        cmd = New SqlCommand(searchquer, con)
        adapter = New SqlDataAdapter(cmd)
        Dim dTable As New DataTable
        ' COUNT returns exactly one row even when the table is empty, so Rows(0)(0) always exists;
        ' an empty cattbl gives 0.
        adapter.Fill(dTable)
        con.Open()
        no_of_cat_label.Text = dTable.Rows(0)(0)
        con.Close()
    End Sub

    Public Sub countProduct()
        Dim searchquer As String
        searchquer = "select count(proName) from producttbl"
        Dim cmd As SqlCommand
        Dim adapter As SqlDataAdapter
        cmd = New SqlCommand(searchquer, con)
        adapter = New SqlDataAdapter(cmd)
        Dim dTable As New DataTable
        adapter.Fill(dTable)
        con.Open()
        no_of_pro_label.Text = dTable.Rows(0)(0)
        con.Close()
    End Sub

    Public Sub countbill()
        Dim searchquer As String
        ' Only bills whose payment column is 0 are counted; COUNT(billid) also skips rows where
        ' billid is null.
        searchquer = "select count(billid) from bill where payment = 0"
        Dim cmd As SqlCommand
        Dim adapter As SqlDataAdapter
        cmd = New SqlCommand(searchquer, con)
        adapter = New SqlDataAdapter(cmd)
        Dim dTable As New DataTable
        adapter.Fill(dTable)
        con.Open()
        no_of_bill_label.Text = dTable.Rows(0)(0)
        con.Close()
    End Sub

    ''' <summary>
    ''' The counts are read once when the form loads; they change later only if these public methods
    ''' are called again.
    ''' </summary>
    Private Sub dashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        countCategory()
        countProduct()
        countbill()
    End Sub

    Private Sub Chart1_Click(sender As Object, e As EventArgs) Handles Chart1.Click
        ' Clicking the small chart opens the separate detailed chart form.
        Chart.Show()
    End Sub

    Private Sub Chart1_MouseHover(sender As Object, e As EventArgs) Handles Chart1.MouseHover
        ToolTip1.Show("Click Here to See Detail Chart", Chart1)
    End Sub
End Class
