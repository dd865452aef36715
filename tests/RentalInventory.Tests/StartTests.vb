' Checks sign-in and rights lookup. Test parallelization is turned off because every test shares
' the application's default form instances and one test database. Running two tests at once would
' let one test's clicks and rows leak into another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub SignInRefusesAWrongPasswordThenShowsTheUserInTheMainWindow()
        Ui.Run(Sub()
                   Dim main As RentalInventory.frmMain = RentalInventory.My.MyProject.Forms.frmMain
                   ' The frmMain instance is shared across tests, so the label is cleared first.
                   ' The final assert then proves this sign-in set it, not an earlier test.
                   main.ToolStripStatusLabel5.Text = ""
                   Ui.WhenShown("frmLogin", Sub(login As RentalInventory.frmLogin)
                                                login.TextBox1.Text = "admin"
                                                login.TextBox2.Text = "wrong"
                                                login.Button1.PerformClick()
                                                ' A refused password leaves the login form visible,
                                                ' ready for the retry.
                                                Assert.True(login.Visible)
                                                login.TextBox2.Text = "admin"
                                                login.Button1.PerformClick()
                                            End Sub)
                   main.Show()
                   ' Only the failed attempt produces a message; the successful one adds none.
                   Assert.Equal({"用户名或密码错误！"}, Ui.Messages)
                   Assert.True(main.Visible)
                   Assert.Equal("admin", main.ToolStripStatusLabel5.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TestPowerAnswersForTheCodesTheUserHolds()
        Ui.Run(Sub()
                   ' @p0 fills both statements, giving the clerk codes 222 and 25 and nothing
                   ' else.
                   TestDb.Query("INSERT INTO UserRight (UserName, RightCode) VALUES (@p0, 222); INSERT INTO UserRight (UserName, RightCode) VALUES (@p0, 25)", "clerk")
                   RentalInventory.GetPo("clerk")
                   Assert.True(RentalInventory.TestPower(222))
                   Assert.True(RentalInventory.TestPower(25))
                   Assert.False(RentalInventory.TestPower(223))
                   RentalInventory.GetPo("admin")
                   ' This test grants admin no rows, yet 223 passes.
                   Assert.True(RentalInventory.TestPower(223))
               End Sub)
    End Sub
End Class
