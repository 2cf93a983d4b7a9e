Imports Cafe_Management_System.My

<Collection("cafe")>
Public Class NavigationTests
    ''' <summary>
    ''' This fill colour marks the highlighted menu button.
    ''' </summary>
    Private Shared ReadOnly Light As Color = Color.FromArgb(238, 238, 238)

    ''' <summary>
    ''' The check passes only when mainPanel holds exactly one control, of type T, and the
    ''' highlighted button is the only one of the six with the Light fill.
    ''' </summary>
    Private Shared Sub AssertScreen(Of T As Form)(highlighted As Guna.UI2.WinForms.Guna2Button)
        Dim main As Form1 = MyProject.Forms.Form1
        Assert.IsType(Of T)(Assert.Single(main.mainPanel.Controls.Cast(Of Control)()))
        For Each b In {main.db_btn, main.mc_btn, main.mp_btn, main.mo_btn, main.sb_btn, main.table_btn}
            Assert.Equal(b Is highlighted, b.FillColor = Light)
        Next
    End Sub

    <Fact>
    Public Sub MenuAndDashboardButtonsPutTheirScreenIntoMainPanel()
        Ui.Run(Sub()
                   Db.LogIn()
                   Dim main As Form1 = MyProject.Forms.Form1
                   main.Show()
                   main.mc_btn.PerformClick() : AssertScreen(Of managecategory)(main.mc_btn)
                   main.mp_btn.PerformClick() : AssertScreen(Of ManageProduct)(main.mp_btn)
                   main.mo_btn.PerformClick() : AssertScreen(Of manageorder)(main.mo_btn)
                   main.sb_btn.PerformClick() : AssertScreen(Of showbill)(main.sb_btn)
                   main.table_btn.PerformClick() : AssertScreen(Of table)(main.table_btn)
                   main.db_btn.PerformClick() : AssertScreen(Of dashboard)(main.db_btn)
                   Dim board As dashboard = MyProject.Forms.dashboard
                   ' The dashboard's shortcut buttons are expected to show their screens and
                   ' highlight the matching menu buttons as well.
                   board.Guna2Button1.PerformClick() : AssertScreen(Of managecategory)(main.mc_btn)
                   board.Guna2Button2.PerformClick() : AssertScreen(Of ManageProduct)(main.mp_btn)
                   board.Guna2Button3.PerformClick() : AssertScreen(Of showbill)(main.sb_btn)
               End Sub)
    End Sub
End Class
