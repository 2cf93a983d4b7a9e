Imports System.Data.SqlClient

Public Class ManageProduct
    Dim con As New SqlConnection(My.Settings.cafedbConnectionString)

    ''' <summary>
    ''' Cells(0) name, Cells(1) price, Cells(2) category, Cells(3) description: the grid click
    ''' reads them in this order.
    ''' </summary>
    Const columns As String = "select proName as Name, proPrice as Price, category as Category, description as Description from producttbl"

    Sub showProducts(cmd As SqlCommand)
        Try
            Dim adapter As New SqlDataAdapter(cmd)
            Dim dTable As New DataTable
            adapter.Fill(dTable)
            Guna2DataGridView1.DataSource = dTable
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>Lists every product; addproduct calls this through the default instance.</summary>
    Sub loadProduct()
        showProducts(New SqlCommand(columns, con))
    End Sub

    ''' <summary>
    ''' Lists the products whose name starts with the search text, or all of them when it is empty.
    ''' The update/delete dialogs call this after changing a row, so the grid keeps the user's search.
    ''' </summary>
    Sub searchProduct()
        If search_txt.Text = "" Then
            loadProduct()
            Return
        End If
        Dim cmd As New SqlCommand(columns & " where proName like @name", con)
        cmd.Parameters.AddWithValue("@name", search_txt.Text & "%")
        showProducts(cmd)
    End Sub

    Private Sub search_txt_TextChanged(sender As Object, e As EventArgs) Handles search_txt.TextChanged
        searchProduct()
    End Sub

    ''' <summary>addproduct fills nothing itself, so its category list is filled here.</summary>
    Private Sub add_product_btn_Click(sender As Object, e As EventArgs) Handles add_product_btn.Click
        Dim categories As New DataTable
        Try
            Dim adapter As New SqlDataAdapter(New SqlCommand("select catName from cattbl order by catName", con))
            adapter.Fill(categories)
        Catch ex As Exception
            MsgBox(ex.Message)
            Return
        End Try
        Using dialog As New addproduct
            For Each row As DataRow In categories.Rows
                dialog.add_product_combobox.Items.Add(row(0).ToString())
            Next
            dialog.ShowDialog(ParentForm)
        End Using
    End Sub

    ''' <summary>
    ''' A fresh dialog each time, filled before it shows, because its Load records the name that
    ''' its Update and Delete match on.
    ''' </summary>
    Private Sub Guna2DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Guna2DataGridView1.CellClick
        If e.RowIndex < 0 Then Return
        Dim row As DataGridViewRow = Guna2DataGridView1.Rows(e.RowIndex)
        Using dialog As New productupdatedelete
            dialog.pudName_txt.Text = row.Cells(0).Value.ToString()
            dialog.pudPrice_txt.Text = row.Cells(1).Value.ToString()
            dialog.pudDescription_txt.Text = row.Cells(3).Value.ToString()
            dialog.ShowDialog(ParentForm)
        End Using
    End Sub

    Private Sub ManageProduct_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadProduct()
    End Sub
End Class
