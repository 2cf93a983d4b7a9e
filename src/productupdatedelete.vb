Imports System.Data.SqlClient
Public Class productupdatedelete
    Dim con As New SqlConnection(My.Settings.cafedbConnectionString)

    Dim storage As String

    Private Sub Guna2CirclePictureBox1_Click(sender As Object, e As EventArgs) Handles Guna2CirclePictureBox1.Click
        Me.Close()

    End Sub

    Sub reset()
        pudName_txt.Clear()
        pudPrice_txt.Clear()
        pudDescription_txt.Clear()

    End Sub

    Sub updateProduct()
        Try
            Dim sqlquery As String
            ' Rows are matched on the name captured at load, or set by the last update, so the name
            ' itself can be changed; every row with that name is updated.
            sqlquery = "update producttbl set proName = @pname, proPrice = @pprice, description = @pdescription where ProName = @name"

            ' fazer o command
            Dim command As SqlCommand
            command = New SqlCommand(sqlquery, con)

            ' pamnhar parametros
            command.Parameters.AddWithValue("@pname", pudName_txt.Text)
            command.Parameters.AddWithValue("@pprice", pudPrice_txt.Text)
            command.Parameters.AddWithValue("@pdescription", pudDescription_txt.Text)
            command.Parameters.AddWithValue("@name", storage)
            con.Open()
            command.ExecuteNonQuery()
            con.Close()
            storage = pudName_txt.Text
            reset()

            MsgBox("successfully Updated ")

        Catch ex As Exception
            MsgBox(ex.Message)
            ' Closing the shared connection here keeps the next Open from failing because it is
            ' still open.
            con.Close()
        End Try

    End Sub

    Sub deleteProduct()
        Try
            Dim sqlquery As String
            ' Every row whose name matches the one captured at load, or set by an update, is removed.
            sqlquery = "delete from producttbl  where ProName = @name"

            ' fazer o command
            Dim command As SqlCommand
            command = New SqlCommand(sqlquery, con)

            ' pamnhar parametros
            command.Parameters.AddWithValue("@name", storage)
            con.Open()
            command.ExecuteNonQuery()
            con.Close()
            reset()

            MsgBox("successfully Deleted ")

        Catch ex As Exception
            MsgBox(ex.Message)
            con.Close()
        End Try

    End Sub
    Private Sub product_update_btn_Click(sender As Object, e As EventArgs) Handles product_update_btn.Click
        Dim confirm As Integer
        confirm = MessageBox.Show("Do You Want To Update?", "confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If confirm = DialogResult.Yes Then
            updateProduct()
            ManageProduct.searchProduct()

        End If
    End Sub

    Private Sub product_delete_btn_Click(sender As Object, e As EventArgs) Handles product_delete_btn.Click
        Dim confirm As Integer
        confirm = MessageBox.Show("Do You Want To Delete?", "confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If confirm = DialogResult.Yes Then
            deleteProduct()
            ManageProduct.searchProduct()
            ' Only deletion changes the product count.
            dashboard.countProduct()

        End If
    End Sub

    Private Sub productupdatedelete_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The name is read at load, so the caller must fill the fields before showing the form;
        ' later edits change which row is targeted only once an update has stored them.
        storage = pudName_txt.Text
    End Sub
End Class
