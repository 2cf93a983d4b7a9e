Imports System.Data.SqlClient
Public Class login
    Dim con As New SqlConnection(My.Settings.cafedbConnectionString)

    Private Sub Guna2CirclePictureBox1_Click(sender As Object, e As EventArgs) Handles Guna2CirclePictureBox1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Switches the code box between masked (hide image) and shown (visible image).
    ''' </summary>
    Private Sub eye_pic_Click(sender As Object, e As EventArgs) Handles eye_pic.Click
        If code_txtbox.PasswordChar = ChrW(0) Then
            code_txtbox.PasswordChar = ChrW(9679)
            eye_pic.Image = My.Resources.hide
        Else
            code_txtbox.PasswordChar = ChrW(0)
            eye_pic.Image = My.Resources.visible
        End If
    End Sub

    ''' <summary>
    ''' An employee whose email and code match gets login = 1; Form1.visibility then shows the main
    ''' form and closes this dialog. No match leaves the dialog open.
    ''' </summary>
    Private Sub login_btn_Click(sender As Object, e As EventArgs) Handles login_btn.Click
        Try
            Dim cmd As New SqlCommand("select empEmail from employee where empEmail = @email and empCode = @code", con)
            cmd.Parameters.AddWithValue("@email", email_txtbox.Text)
            cmd.Parameters.AddWithValue("@code", code_txtbox.Text)
            Dim sda As New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            sda.Fill(dt)
            If dt.Rows.Count = 0 Then
                MsgBox("Wrong email or employee code")
                Return
            End If
            Dim update As New SqlCommand("update employee set login = 1 where empEmail = @email and empCode = @code", con)
            update.Parameters.AddWithValue("@email", email_txtbox.Text)
            update.Parameters.AddWithValue("@code", code_txtbox.Text)
            con.Open()
            update.ExecuteNonQuery()
            con.Close()
            ' The dialog is reused at the next log-in, so the code does not stay in it.
            code_txtbox.Clear()
            ' Form1_Load names the employee only at the start; a log-in after a log-out does it here.
            updateActiveEmployeeName()
            Form1.visibility()
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the name of the logged-in employee on the signout dialog, blank when nobody is.
    ''' </summary>
    Sub updateActiveEmployeeName()
        Try
            Dim cmd As New SqlCommand("select empName from employee where login = 1", con)
            Dim sda As New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            sda.Fill(dt)
            If dt.Rows.Count > 0 Then
                signout.name_label.Text = dt.Rows(0)("empName").ToString()
            Else
                signout.name_label.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
