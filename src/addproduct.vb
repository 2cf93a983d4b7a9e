' Saves a new product from the form's name, price, category and description inputs into
' producttbl, then clears the inputs and refreshes the product list and dashboard count.
Imports System.Data.SqlClient

Public Class addproduct
    ''' <summary>
    ''' One connection is shared by every insert, and it is closed on both success and failure so
    ''' the next click can open it again.
    ''' </summary>
    Dim con As New SqlConnection(My.Settings.cafedbConnectionString)

    Sub reset()
        pname_txt.Clear()
        pprice_txt.Clear()
        add_product_combobox.SelectedIndex = -1
        pdescription_txt.Clear()

    End Sub

    Private Sub Guna2CirclePictureBox1_Click(sender As Object, e As EventArgs) Handles Guna2CirclePictureBox1.Click
        Me.Close()
    End Sub

    Sub insertProduct()

        Try
            Dim query As String
            ' With no column list, the four values must follow producttbl's column order.
            query = "insert into producttbl values(@pname,@pprice,@pcategory,@pdescription)"
            Dim cmd As New SqlCommand(query, con)
            cmd.Parameters.AddWithValue("@pname", pname_txt.Text)
            cmd.Parameters.AddWithValue("@pprice", pprice_txt.Text)
            cmd.Parameters.AddWithValue("@pcategory", add_product_combobox.SelectedItem)
            cmd.Parameters.AddWithValue("@pdescription", pdescription_txt.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            reset()
            MsgBox("successfully Added")

        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try
    End Sub

    Private Sub add_product_btn_Click(sender As Object, e As EventArgs) Handles add_product_btn.Click
        ' The refresh calls below still run after a failed insert.
        insertProduct()

        'update product management or dashboard
        ManageProduct.loadProduct()
        dashboard.countProduct()

    End Sub

    Private Sub add_product_reset_btn_Click(sender As Object, e As EventArgs) Handles add_product_reset_btn.Click
        reset()
    End Sub
End Class
