Imports System.Data.SqlClient

Public Class managecategory
    Dim con As New SqlConnection(My.Settings.cafedbConnectionString)

    ''' <summary>
    ''' Lists every category in the grid. The update/delete dialog calls this through the default
    ''' instance after it changes a row.
    ''' </summary>
    Sub loadCatData()
        Try
            Dim query As String = "select catName as Category from cattbl order by catName"
            Dim adapter As New SqlDataAdapter(New SqlCommand(query, con))
            Dim dTable As New DataTable
            adapter.Fill(dTable)
            Guna2DataGridView1.DataSource = dTable
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub insertCategory()
        Try
            Dim cmd As New SqlCommand("insert into cattbl (catName) values (@name)", con)
            cmd.Parameters.AddWithValue("@name", cat_name_txt.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            cat_name_txt.Clear()
            MsgBox("Successfully Added")
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub add_cat_btn_Click(sender As Object, e As EventArgs) Handles add_cat_btn.Click
        insertCategory()
        ' The same screens the update/delete dialog refreshes.
        loadCatData()
        dashboard.countCategory()
        manageorder.fetchCat()
    End Sub

    ''' <summary>
    ''' A fresh dialog each time, filled before it shows, because its Load records the name that
    ''' its Update matches on.
    ''' </summary>
    Private Sub Guna2DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Guna2DataGridView1.CellClick
        If e.RowIndex < 0 Then Return
        Using dialog As New categoryupdatedelete
            dialog.update_delete_txtbox.Text = Guna2DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString()
            dialog.ShowDialog(ParentForm)
        End Using
    End Sub

    Private Sub managecategory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadCatData()
    End Sub
End Class
