Imports Cafe_Management_System.My

<Collection("cafe")>
Public Class LoginTests
    ''' <summary>
    ''' Db.Reset clears every login flag, so each test starts from a count of 0.
    ''' </summary>
    Private Shared Function LoggedIn() As Integer
        Return CInt(Db.Scalar("select count(*) from employee where login = 1"))
    End Function

    ''' <summary>
    ''' The login dialog is modal, so this is only called from inside a Dialogs handler while the
    ''' dialog is open.
    ''' </summary>
    Private Shared Sub Fill(f As login, email As String, code As String)
        f.email_txtbox.Text = email
        f.code_txtbox.Text = code
        f.login_btn.PerformClick()
    End Sub

    <Fact>
    Public Sub StartOpensLoginAndTheRightEmailAndCodeLogIn()
        Ui.Run(Sub()
                   Dim opened As Boolean
                   ' With nobody logged in, Show opens the login dialog modally and blocks. The
                   ' handler therefore has to be queued first, and it checks that the main form is
                   ' still hidden while the dialog is up.
                   Dialogs.OnNext(Of login)(Sub(f)
                                                opened = True
                                                Assert.False(MyProject.Forms.Form1.Visible)
                                                Fill(f, Employee.Email, Employee.Code)
                                            End Sub)
                   Dim main As Form1 = MyProject.Forms.Form1
                   main.Show()
                   ' The handler ran during Show, because Show only returns after the modal dialog
                   ' closes.
                   Assert.True(opened)
                   Assert.Equal(1, LoggedIn())
                   Assert.False(MyProject.Forms.login.Visible)
                   Assert.True(main.Visible)
                   Assert.True(main.logout_btn.Visible)
                   Assert.False(main.login_btn.Visible)
                   ' A successful login must not raise any message box.
                   Assert.Empty(Dialogs.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub StartWithSomebodyLoggedInShowsTheMainFormAndNamesTheEmployee()
        Ui.Run(Sub()
                   Db.LogIn()
                   Dim opened As Boolean
                   Dialogs.OnNext(Of login)(Sub(f) opened = True)
                   Dim main As Form1 = MyProject.Forms.Form1
                   main.Show()
                   ' Pump lets the dialog timer tick. If a login dialog had opened, its handler
                   ' would have run before opened is checked.
                   Ui.Pump()
                   Assert.False(opened)
                   Assert.True(main.Visible)
                   Assert.True(main.logout_btn.Visible)
                   ' The signout form's name label is expected to hold the logged-in employee's
                   ' name as stored in the database.
                   Assert.Equal(Db.Scalar("select empName from employee where empEmail = @p0", Employee.Email),
                                MyProject.Forms.signout.name_label.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AWrongCodeOrUnknownEmailIsRefusedAndTheDialogStays()
        Ui.Run(Sub()
                   Dim stayed As New List(Of Boolean)
                   ' Both refused attempts happen in the same dialog, and it must still be visible
                   ' after each one. The handler closes the dialog itself so that Show can return.
                   Dialogs.OnNext(Of login)(Sub(f)
                                                Fill(f, Employee.Email, "9999")
                                                stayed.Add(f.Visible)
                                                Fill(f, "nobody@cafe.com", Employee.Code)
                                                stayed.Add(f.Visible)
                                                f.Close()
                                            End Sub)
                   MyProject.Forms.Form1.Show()
                   Assert.Equal({True, True}, stayed)
                   ' Each refusal shows a message box. Dialogs records its text and presses its
                   ' first button, because no handler is queued for it.
                   Assert.Equal(2, Dialogs.Messages.Count)
                   Assert.All(Dialogs.Messages, Sub(m) Assert.Contains("Wrong", m))
                   Assert.Equal(0, LoggedIn())
               End Sub)
    End Sub

    <Fact>
    Public Sub TheEyeSwitchesTheCodeBetweenMaskedAndShown()
        Ui.Run(Sub()
                   ' The login form is used without being shown. A PasswordChar of ChrW(0) means
                   ' the code is displayed unmasked.
                   Dim f As login = MyProject.Forms.login
                   Assert.NotEqual(ChrW(0), f.code_txtbox.PasswordChar)
                   Ui.Raise(f.eye_pic, "Click", EventArgs.Empty)
                   Assert.Equal(ChrW(0), f.code_txtbox.PasswordChar)
                   Ui.Raise(f.eye_pic, "Click", EventArgs.Empty)
                   Assert.NotEqual(ChrW(0), f.code_txtbox.PasswordChar)
               End Sub)
    End Sub

    <Fact>
    Public Sub LogOutAnsweredYesClearsTheFlagAndBringsTheLoginDialog()
        Ui.Run(Sub()
                   Db.LogIn()
                   Dim main As Form1 = MyProject.Forms.Form1
                   main.Show()
                   Dim flagWhenOpened As Integer = -1
                   ' Handlers are taken in the order forms open. The logout confirmation opens
                   ' first and gets "Yes", then the login dialog gets the second handler.
                   Dialogs.Answer("Yes")
                   Dialogs.OnNext(Of login)(Sub(f)
                                                flagWhenOpened = LoggedIn()
                                                Assert.False(main.Visible)
                                                Fill(f, Employee.Email, Employee.Code)
                                            End Sub)
                   main.logout_btn.PerformClick()
                   Assert.Equal("Do you want to logout?", Assert.Single(Dialogs.Messages))
                   ' The flag is read when the login dialog opens, so it proves that logout
                   ' cleared the flag first.
                   Assert.Equal(0, flagWhenOpened)
                   Assert.Equal(1, LoggedIn())
                   Assert.True(main.Visible)
                   Assert.Equal(Db.Scalar("select empName from employee where empEmail = @p0", Employee.Email),
                                MyProject.Forms.signout.name_label.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosingTheLoginDialogAfterALogOutShowsTheMainFormLoggedOut()
        Ui.Run(Sub()
                   Db.LogIn()
                   Dim main As Form1 = MyProject.Forms.Form1
                   main.Show()
                   Dialogs.Answer("Yes")
                   ' Clicking this picture box is expected to close the login dialog without
                   ' logging in. The main form should then show again, with its login button
                   ' visible.
                   Dialogs.OnNext(Of login)(Sub(f) Ui.Raise(f.Guna2CirclePictureBox1, "Click", EventArgs.Empty))
                   main.logout_btn.PerformClick()
                   Assert.True(main.Visible)
                   Assert.True(main.login_btn.Visible)
                   Assert.Equal(0, LoggedIn())
               End Sub)
    End Sub

    <Fact>
    Public Sub EmployeeButtonOpensSignoutNamingTheEmployeeAndItsLogOutWorks()
        Ui.Run(Sub()
                   Db.LogIn()
                   Dim main As Form1 = MyProject.Forms.Form1
                   main.Show()
                   Dim name As String = Nothing
                   Dim flagWhenOpened As Integer = -1
                   ' The signout form opens first, and its logout button then opens the login
                   ' dialog, which gets the second handler.
                   Dialogs.OnNext(Of signout)(Sub(f)
                                                  name = f.name_label.Text
                                                  f.logout_btn.PerformClick()
                                              End Sub)
                   Dialogs.OnNext(Of login)(Sub(f)
                                                flagWhenOpened = LoggedIn()
                                                ' By the time the login dialog opens, the signout
                                                ' form has already been hidden.
                                                Assert.False(MyProject.Forms.signout.Visible)
                                                Fill(f, Employee.Email, Employee.Code)
                                            End Sub)
                   main.sign_out_btn.PerformClick()
                   Assert.Equal(Db.Scalar("select empName from employee where empEmail = @p0", Employee.Email), name)
                   Assert.Equal(0, flagWhenOpened)
                   Assert.False(MyProject.Forms.signout.Visible)
                   Assert.True(main.Visible)
                   Assert.Equal(1, LoggedIn())
               End Sub)
    End Sub

    <Fact>
    Public Sub EmployeeButtonWithNobodyLoggedInOpensTheLoginDialog()
        Ui.Run(Sub()
                   Db.LogIn()
                   Dim main As Form1 = MyProject.Forms.Form1
                   main.Show()
                   ' The flag is cleared after the main form is shown. The screen still looks
                   ' logged in, but the database says nobody is, so the employee button is
                   ' expected to open the login dialog instead of signout.
                   Db.Exec("update employee set login = 0")
                   Dim opened As Boolean
                   Dialogs.OnNext(Of login)(Sub(f)
                                                opened = True
                                                f.Close()
                                            End Sub)
                   main.sign_out_btn.PerformClick()
                   Assert.True(opened)
               End Sub)
    End Sub
End Class
