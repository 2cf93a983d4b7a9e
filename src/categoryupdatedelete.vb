' Renames or deletes one category row in cattbl, matched by the name the form held when it loaded,
' then refreshes lists and counts on other forms. Both operations share one connection field that
' is opened and closed around each command, and any error closes it and shows the message. After a
' rename, the stored name follows the new value so a later update or delete still finds the row.
Imports System.Data.SqlClient


Public Class categoryupdatedelete
    Dim con As New SqlConnection(My.Settings.cafedbConnectionString)
    Dim storagebox As String
    Private Sub Guna2CirclePictureBox1_Click(sender As Object, e As EventArgs) Handles Guna2CirclePictureBox1.Click
        Me.Close()
    End Sub
    Sub updateCategory()
        Try
            ' Every row whose catName equals the stored name is renamed, so duplicate names all
            ' change together.
            Dim query As String = "update cattbl set catName = @updatename where catName=@inputname"
            Dim cmd As SqlCommand = New SqlCommand(query, con)
            cmd.Parameters.AddWithValue("@updatename", update_delete_txtbox.Text)
            cmd.Parameters.AddWithValue("@inputname", storagebox)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            ' Runs even when no row matched, because the affected-row count is not checked.
            storagebox = update_delete_txtbox.Text
            MsgBox("Successfully Updated: ")
        Catch ex As Exception
            ' Closing here covers failures after Open; closing an unopened SqlConnection does
            ' nothing.
            con.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    Sub deleteCategory()
        Try
            Dim query As String = "delete from cattbl where catName = @name"
            Dim cmd As SqlCommand = New SqlCommand(query, con)
            ' Matches on storagebox, so the category the form opened with (or last renamed to) is
            ' removed, whatever name is in the box.
            cmd.Parameters.AddWithValue("@name", storagebox)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        If MessageBox.Show("Do You Want To Update?", "confirm",
        MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
            updateCategory()
            ' These refreshes run even if the update failed, since updateCategory reports its own
            ' errors and returns normally.
            managecategory.loadCatData()


            ' Clearing the box leaves storagebox holding the renamed value.
            update_delete_txtbox.Clear()
            ManageProduct.searchProduct()
            manageorder.fetchCat()
            manageorder.showorderAsDate()


        End If
    End Sub

    Private Sub categoryupdatedelete_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Captures the name the form opened with. updateCategory and deleteCategory match on this
        ' value, so edits to the textbox only set the new name; an update stores the new name here.
        storagebox = update_delete_txtbox.Text

    End Sub

    Private Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click
        If MessageBox.Show("Do You Want To Delete?", "confirm",
        MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
            deleteCategory()
            ' Like update, refreshes run whether or not the delete succeeded; the dashboard counts
            ' are also reloaded here.
            managecategory.loadCatData()

            update_delete_txtbox.Clear()

            ManageProduct.searchProduct()

            dashboard.countCategory()
            dashboard.countProduct()
            dashboard.countbill()
            manageorder.fetchCat()
        End If
    End Sub
End Class
