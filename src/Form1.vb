' Runs the main window: a side bar of buttons swaps pages into mainPanel and highlights the chosen
' button. The employee table's login column decides whether the window shows or hands over to the
' login dialog. Each page button calls childform, paints itself with whitecolor and the other
' buttons with blackcolor, and disposes the table page unless it is the table button.
' checkLoginStatus is read by visibility and sign_out_btn. signoutprocedure clears the login
' column and calls visibility again, so a logout leads straight back to the login dialog. All
' queries share the con field.
Imports System.Data.SqlClient
Public Class Form1

    ''' <summary>
    ''' Shared by checkLoginStatus and signoutprocedure, but only signoutprocedure opens it by hand,
    ''' since SqlDataAdapter.Fill opens a closed connection itself and closes it again afterwards.
    ''' </summary>
    Dim con As New SqlConnection(My.Settings.cafedbConnectionString)


    Private Sub Guna2CirclePictureBox1_Click(sender As Object, e As EventArgs) Handles Guna2CirclePictureBox1.Click
        ' Under Mono a message box shown over the login dialog is left to the finalizer, owned by the dialog;
        ' disposing the dialog first keeps that finalizer from laying out its already finalized text boxes.
        login.Dispose()
        ' Application.Exit closes every open form and ends the message loop, so this picture box
        ' works as the quit button of the whole program.
        Application.Exit()

    End Sub

    Sub childform(panel As Form)
        ' Clearing takes the previous page out of the panel without disposing it, so the same form
        ' instance can be placed in the panel again later.
        mainPanel.Controls.Clear()
        ' A form must stop being top-level before it can be added to another control's Controls
        ' collection; adding it while still top-level throws.
        panel.TopLevel = False
        mainPanel.Controls.Add(panel)
        panel.Show()

    End Sub

    ''' <summary>
    ''' This is the selected look, with a light fill and dark text; blackcolor swaps the same two
    ''' colors for the unselected buttons.
    ''' </summary>
    Sub whitecolor(btn As Guna.UI2.WinForms.Guna2Button)
        btn.FillColor = Color.FromArgb(238, 238, 238)
        btn.ForeColor = Color.FromArgb(34, 40, 49)
    End Sub

    Sub blackcolor(btn As Guna.UI2.WinForms.Guna2Button)
        btn.FillColor = Color.FromArgb(34, 40, 49)
        btn.ForeColor = Color.FromArgb(238, 238, 238)
    End Sub

    Private Sub db_btn_Click(sender As Object, e As EventArgs) Handles db_btn.Click
        childform(dashboard)
        whitecolor(db_btn)
        db_btn.Image = My.Resources.dashboard__1_

        blackcolor(mc_btn)
        mc_btn.Image = My.Resources.icons8_tag_50
        blackcolor(mp_btn)
        mp_btn.Image = My.Resources.icons8_product_64

        blackcolor(mo_btn)
        mo_btn.Image = My.Resources.icons8_shopping_cart_50

        blackcolor(sb_btn)
        sb_btn.Image = My.Resources.icons8_bill_50

        blackcolor(table_btn)
        table_btn.Image = My.Resources.icons8_table_30__1_

        ' The table page is disposed whenever another page is chosen. Every page handler except
        ' table_btn ends this way.
        table.Dispose()

    End Sub

    Private Sub mc_btn_Click(sender As Object, e As EventArgs) Handles mc_btn.Click
        childform(managecategory)
        whitecolor(mc_btn)
        mc_btn.Image = My.Resources.tag
        blackcolor(db_btn)
        db_btn.Image = My.Resources.icons8_dashboard_32
        blackcolor(mp_btn)
        mp_btn.Image = My.Resources.icons8_product_64

        blackcolor(mo_btn)
        mo_btn.Image = My.Resources.icons8_shopping_cart_50

        blackcolor(sb_btn)
        sb_btn.Image = My.Resources.icons8_bill_50

        blackcolor(table_btn)
        table_btn.Image = My.Resources.icons8_table_30__1_


        table.Dispose()
    End Sub

    Private Sub mp_btn_Click(sender As Object, e As EventArgs) Handles mp_btn.Click
        childform(ManageProduct)
        whitecolor(mp_btn)
        mp_btn.Image = My.Resources.black_product

        blackcolor(mc_btn)
        mc_btn.Image = My.Resources.icons8_tag_50
        blackcolor(db_btn)
        db_btn.Image = My.Resources.icons8_dashboard_32

        blackcolor(mo_btn)
        mo_btn.Image = My.Resources.icons8_shopping_cart_50

        blackcolor(sb_btn)
        sb_btn.Image = My.Resources.icons8_bill_50

        blackcolor(table_btn)
        table_btn.Image = My.Resources.icons8_table_30__1_


        table.Dispose()

    End Sub

    Private Sub mo_btn_Click(sender As Object, e As EventArgs) Handles mo_btn.Click
        childform(manageorder)
        whitecolor(mo_btn)
        mo_btn.Image = My.Resources.shopping_cart__1_

        blackcolor(mc_btn)
        mc_btn.Image = My.Resources.icons8_tag_50
        blackcolor(mp_btn)
        mp_btn.Image = My.Resources.icons8_product_64
        blackcolor(db_btn)
        db_btn.Image = My.Resources.icons8_dashboard_32

        blackcolor(sb_btn)
        sb_btn.Image = My.Resources.icons8_bill_50

        blackcolor(table_btn)
        table_btn.Image = My.Resources.icons8_table_30__1_


        table.Dispose()

    End Sub

    Private Sub sb_btn_Click(sender As Object, e As EventArgs) Handles sb_btn.Click
        childform(showbill)
        whitecolor(sb_btn)
        sb_btn.Image = My.Resources.black_bill

        blackcolor(mc_btn)
        mc_btn.Image = My.Resources.icons8_tag_50
        blackcolor(mp_btn)
        mp_btn.Image = My.Resources.icons8_product_64
        blackcolor(mo_btn)
        mo_btn.Image = My.Resources.icons8_shopping_cart_50
        blackcolor(db_btn)
        db_btn.Image = My.Resources.icons8_dashboard_32

        blackcolor(table_btn)
        table_btn.Image = My.Resources.icons8_table_30__1_

        ' The customer list is reloaded after the page is placed in the panel, so each visit shows
        ' current data.
        showbill.loadCustomerForBill()

        table.Dispose()
    End Sub

    Private Sub table_btn_Click(sender As Object, e As EventArgs) Handles table_btn.Click
        childform(table)

        whitecolor(table_btn)
        table_btn.Image = My.Resources.icons8_table_30

        blackcolor(mc_btn)
        mc_btn.Image = My.Resources.icons8_tag_50
        blackcolor(mp_btn)
        mp_btn.Image = My.Resources.icons8_product_64
        blackcolor(mo_btn)
        mo_btn.Image = My.Resources.icons8_shopping_cart_50
        blackcolor(db_btn)
        db_btn.Image = My.Resources.icons8_dashboard_32
        blackcolor(sb_btn)
        sb_btn.Image = My.Resources.icons8_bill_50

        ' Rows are fetched only after the page is in the panel, whatever the other buttons
        ' disposed before.
        table.getTableFromDataBase()
    End Sub


    ''' <summary>
    ''' True means nobody is logged in. The query returns only rows whose login flag is 1, so an
    ''' empty result gives True, while one logged-in employee gives Count 1 and so False.
    ''' </summary>
    Function checkLoginStatus() As Boolean
        Dim sql As String = "select empEmail from employee where login = 1"
        Dim cmd As New SqlCommand(sql, con)
        Dim sda As New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        sda.Fill(dt)
        If dt.Rows.Count > 0 Then
            Return False
        Else
            Return True
        End If
    End Function



    Sub visibility()
        ' When nobody is logged in, the main form hides while the login dialog is open modally;
        ' otherwise the form shows and any open login form is closed.
        If checkLoginStatus() Then
            topic_label.Visible = True
            des_label.Visible = True
            login_label.Text = "Login to Use the Software Using employee Code"
            login_btn.Visible = True
            logout_btn.Visible = False


            Me.Hide()
            ' login_btn.PerformClick did nothing here: a button on a hidden form cannot be clicked.
            ' ShowDialog blocks here until the login dialog closes. Closed without a log-in, the
            ' form shows again in its logged-out look, whose login_btn opens the dialog again.
            login.ShowDialog()
            Me.Show()

        Else
            topic_label.Visible = True
            des_label.Visible = True
            login_label.Text = "Use Log Out button to Logged out of the system "
            login_btn.Visible = False
            logout_btn.Visible = True


            Me.Show()
            login.Close()

        End If
    End Sub

    ''' <summary>
    ''' visibility runs first, so when nobody is logged in the login dialog is shown and closed
    ''' before the active employee name is refreshed.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        visibility()
        login.updateActiveEmployeeName()

    End Sub

    Private Sub login_btn_Click(sender As Object, e As EventArgs) Handles login_btn.Click
        login.ShowDialog()
    End Sub

    Sub signoutprocedure()
        Try
            ' This clears the flag on every logged-in row, not just one employee's, so afterwards
            ' checkLoginStatus returns True.
            Dim sql As String = "update employee set login = 0 where login =1"
            Dim cmd As New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            ' With no row flagged, visibility takes its logged-out branch, which hides this form
            ' and opens the login dialog modally.
            login.updateActiveEmployeeName()
            visibility()

        Catch ex As Exception
            MsgBox(ex.Message)
            ' Closing a connection that is already closed raises no error, so this line works
            ' whether the failure came from Open or from the query.
            con.Close()
        End Try
    End Sub

    Private Sub logout_btn_Click(sender As Object, e As EventArgs) Handles logout_btn.Click
        ' Only a Yes answer runs signoutprocedure; No leaves the login flags untouched.
        If MessageBox.Show("Do you want to logout?", "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
            signoutprocedure()

        End If
    End Sub

    Private Sub sign_out_btn_Click(sender As Object, e As EventArgs) Handles sign_out_btn.Click

        ' With nobody logged in, the login dialog opens instead; otherwise the signout dialog
        ' handles the sign-out.
        If checkLoginStatus() = True Then
            login.ShowDialog()
        Else
            signout.ShowDialog()
        End If

    End Sub
End Class
