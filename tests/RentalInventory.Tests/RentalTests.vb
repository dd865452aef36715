' Drives the rental screens end to end, the way a user would. Each test runs inside Ui.Run and
' seeds its own contracts through TestDb under numbers starting HT-T-. It opens the screen from
' frmMain's menu, presses buttons with PerformClick, and then checks both the grids and the rows
' left in Hire, HireNR, YS, JSD, QCLBK and the stock tables. A modal dialog is answered by a
' callback registered with Ui.WhenShown before the click that opens it. Ui.Messages is compared
' with the exact, ordered list of message texts that the action should have raised.
Imports System.IO
Imports System.Reflection
Imports RentalInventory

''' <summary>
''' The rental screens as frmMain's 租赁管理 menu opens them: frmHire (with frmCusCX, frmHireNR, frmHireGHNR and the Word
''' contract print), frmHireEnd, ContractInfoForm and its report frmHTPRINT.
''' </summary>
Public Class RentalTests

    ''' <summary>
    ''' Goes through the VB default form instances, so the form that a menu click opens is the same
    ''' object the test reads back. A default instance is created on first access and created again
    ''' after it has been disposed.
    ''' </summary>
    Private ReadOnly Property Forms As Global.RentalInventory.My.MyProject.MyForms
        Get
            Return Global.RentalInventory.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>A contract of customer KH001 with one line per serial (product WJ001, 800 a day), put straight into the database.</summary>
    Private Sub AddContract(ByVal bh As String, ByVal status As String, ByVal ParamArray serials() As String)
        ' The two queries bind bh and status (or bh and serial) as @p0 and @p1 in order. The
        ' status written here decides which actions the screens allow later, for example
        ' approving, revoking or returning.
        TestDb.Query("INSERT INTO Hire (BH, KHBH, KHMC, JBR, SFZ, Phone, GDDZ, DateOn, DateOff, SJDate, JFFS, Descri, Status, YaJin, FKFS, Price) " &
                     "VALUES (@p0, N'KH001', N'北京城建第一工程公司', N'刘明', N'', N'13800138001', N'', '2024-01-01', '2024-07-01', '2069-01-01', N'月租', N'', @p1, 500, N'月付', 0)", bh, status)
        ' With no serials the contract has no HireNR lines, which several tests rely on to start
        ' from an empty contract.
        For Each serial As String In serials
            ' The serial goes into SL, and DJ and ZJ are both 800. So one line is one unit at 800,
            ' which is where the approve test's JE of -800 per line comes from.
            TestDb.Query("INSERT INTO HireNR (BH, BM, LX, MC, GG, DW, SL, DJ, ZJ) VALUES (@p0, N'WJ001', N'挖掘机', N'小型挖掘机', N'SY60C', N'台', @p1, 800, 800)", bh, serial)
        Next
    End Sub

    ''' <summary>Clicks a row of a grid as the user does: the row becomes current, then the grid's Click runs.</summary>
    Private Sub ClickRow(ByVal grid As DataGridView, ByVal column As Integer, ByVal value As String)
        ' First throws if no row holds the value, so a missing seed row fails the test here rather
        ' than at a later assertion.
        Dim row As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(column).Value) = value)
        ' Only a visible cell is used, because a DataGridView refuses a CurrentCell in a hidden
        ' column.
        grid.CurrentCell = row.Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        ' OnClick is protected on Control, so it is reached through reflection. Raising it after
        ' CurrentCell is set lets the screen's Click handler read the row the user would have
        ' chosen.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {EventArgs.Empty})
    End Sub

    ''' <summary>Opens frmHire from the menu and selects the contract bh.</summary>
    Private Function OpenContract(ByVal bh As String) As frmHire
        ' The contract list lives on TabPage2, so that tab is shown while the row is clicked.
        ' TabPage1 is selected again afterwards so that the buttons act on the detail view.
        Forms.frmMain.租赁ToolStripMenuItem.PerformClick()
        Dim hire As frmHire = Forms.frmHire
        hire.TabControl1.SelectedTab = hire.TabPage2
        ClickRow(hire.HireDataGridView, 1, bh)
        hire.TabControl1.SelectedTab = hire.TabPage1
        Return hire
    End Function

    ''' <summary>Starts a new contract (新建) of customer KH001 with its contact and the payment plan.</summary>
    Private Sub NewContract(ByVal hire As frmHire, ByVal plan As String)
        ' ToolStripButton1 is pressed first so that the customer fields are filled after the
        ' screen enters new-contract mode.
        hire.ToolStripButton1.PerformClick()
        hire.TextBox1.Text = "KH001"
        hire.TextBox2.Text = "北京城建第一工程公司"
        hire.TextBox4.Text = "刘明"
        hire.TextBox6.Text = "13800138001"
        hire.CKComboBox.SelectedItem = "月租"
        hire.ComboBox1.SelectedItem = plan
    End Sub

    ''' <summary>
    ''' Reads FormattedValue, so the strings are what the grid displays. A DBNull cell reads as ""
    ''' here, which HireEndReturnsTheChosenLine relies on.
    ''' </summary>
    Private Function Values(ByVal grid As DataGridView, ByVal index As Integer) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(index).FormattedValue)).ToArray()
    End Function

    <Fact>
    Public Sub CustomerPickerWritesTheNumberAndTheNameIsLookedUp()
        Ui.Run(Sub()
                   Forms.frmMain.租赁ToolStripMenuItem.PerformClick()
                   Dim hire As frmHire = Forms.frmHire
                   hire.ToolStripButton1.PerformClick()
                   Dim customers() As String = Nothing
                   ' Must be registered before Button5 is pressed, because the picker is shown as
                   ' a dialog and the click does not return until the callback has chosen row 1
                   ' and confirmed it.
                   Ui.WhenShown("frmCusCX", Sub(f As frmCusCX)
                                                customers = Values(f.DataGridView1, 0)
                                                f.DataGridView1.CurrentCell = f.DataGridView1.Rows(1).Cells(0)
                                                f.Button1.PerformClick()
                                            End Sub)
                   hire.Button5.PerformClick()
                   ' The picker is expected to list exactly KH001 and KH002. Row 1 is therefore
                   ' KH002, and its name must be filled in next to the number with no message
                   ' raised.
                   Assert.Equal({"KH001", "KH002"}, customers)
                   Assert.Equal("KH002", hire.TextBox1.Text)
                   Assert.Equal("上海浦东路桥建设公司", hire.TextBox2.Text)
                   Assert.Empty(Ui.Messages)
                   hire.Button2.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub ContractPrintPutsTheContractIntoAWordDocument()
        Ui.Run(Sub()
                   AddContract("HT-T-WORD", "在租", "9101")
                   Dim hire As frmHire = OpenContract("HT-T-WORD")
                   hire.Button7.PerformClick()
                   ' The contract print is expected to leave exactly one open form named Word. Its
                   ' first control holds the generated text.
                   Dim word As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Name = "Word")
                   Dim text As String = word.Controls(0).Text
                   Assert.Contains("合同编号：HT-T-WORD", text)
                   Assert.Contains("客户名称：北京城建第一工程公司", text)
                   ' Each contract line is expected as tab-separated fields ending in the serial:
                   ' here the single line seeded with serial 9101.
                   Assert.Contains("WJ001" & vbTab & "挖掘机" & vbTab & "小型挖掘机" & vbTab & "SY60C" & vbTab & "台" & vbTab & "9101", text)
                   ' The first word of the Word form's caption names a .txt file in the temp
                   ' folder, whose content must equal the text shown.
                   Assert.Equal(text, File.ReadAllText(Path.Combine(Path.GetTempPath(), word.Text.Split(" "c)(0) & ".txt")))
               End Sub)
    End Sub

    <Fact>
    Public Sub NewContractSavesWithEachPaymentPlan()
        Ui.Run(Sub()
                   Forms.frmMain.租赁ToolStripMenuItem.PerformClick()
                   Dim hire As frmHire = Forms.frmHire
                   ' Both plans are saved from the same frmHire instance. NewContract's
                   ' ToolStripButton1 click resets the screen before each pass.
                   For Each plan As String In {"月付", "短租"}
                       NewContract(hire, plan)
                       hire.BHTextBox.Text = "HT-T-NEW-" & plan
                       hire.TextBox7.Text = "500"
                       hire.TextBox8.Text = "100"
                       hire.DateOnDateTimePicker.Value = New Date(2024, 1, 1)
                       hire.DateTimePicker1.Value = New Date(2024, 7, 1)
                       hire.JBRComboBox.Text = "张伟"
                       hire.Button1.PerformClick()
                       Dim row As DataRow = TestDb.Query("SELECT * FROM Hire WHERE BH = @p0", "HT-T-NEW-" & plan).Rows(0)
                       ' TextBox7 is stored as YaJin and TextBox8 as Price. A new contract is
                       ' saved with status 在租.
                       Assert.Equal({"KH001", "北京城建第一工程公司", "在租", plan, "月租"}, {row("KHBH"), row("KHMC"), row("Status"), row("FKFS"), row("JFFS")})
                       Assert.Equal({500D, 100D}, {CDec(row("YaJin")), CDec(row("Price"))})
                       ' Each plan must produce exactly one deposit receivable, with status 待付,
                       ' the chosen handler, and the deposit amount of 500 as SumFee.
                       Dim deposit As DataRow = TestDb.Query("SELECT * FROM YS WHERE BH = @p0 AND Descri = N'押金'", "HT-T-NEW-" & plan).Rows.Cast(Of DataRow)().Single()
                       Assert.Equal({"押金", "待付", "张伟"}, {deposit("Descri"), deposit("Status"), deposit("Employee")})
                       Assert.Equal(500D, CDec(deposit("SumFee")))
                   Next
                   ' The monthly plan bills the first month's rent now and each later month on its date, with a settlement row for it.
                   Dim rents As DataTable = TestDb.Query("SELECT SumFee, DateOn FROM YS WHERE BH = @p0 AND Descri <> N'押金' ORDER BY DateOn", "HT-T-NEW-月付")
                   ' There are six rent rows of 100 each. Five fall on the first of each later
                   ' month of the contract span, and one is dated the day the test runs, because
                   ' the first month is billed at once.
                   Assert.Equal({100D, 100D, 100D, 100D, 100D, 100D}, rents.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("SumFee"))))
                   Assert.Equal({New Date(2024, 2, 1), New Date(2024, 3, 1), New Date(2024, 4, 1), New Date(2024, 5, 1), New Date(2024, 6, 1), Today},
                                rents.Rows.Cast(Of DataRow)().Select(Function(r) CDate(r("DateOn")).Date))
                   ' Settlement rows exist only for the five later months (ND and YD give year and
                   ' month), not for the month billed at save time.
                   Assert.Equal({"2024-2", "2024-3", "2024-4", "2024-5", "2024-6"},
                                TestDb.Query("SELECT ND, YD FROM JSD WHERE HTBH = @p0 ORDER BY YD", "HT-T-NEW-月付").Rows.Cast(Of DataRow)().Select(Function(r) r("ND") & "-" & r("YD")))
                   ' The short-term plan leaves no receivable other than the deposit.
                   Assert.Equal(0, TestDb.Scalar("SELECT COUNT(*) FROM YS WHERE BH = @p0 AND Descri <> N'押金'", "HT-T-NEW-短租"))
                   ' Each save raises a confirmation followed by a success text, so two saves give
                   ' four messages.
                   Assert.Equal({"您是否确定要提交该项记录", "信息添加成功！", "您是否确定要提交该项记录", "信息添加成功！"}, Ui.Messages)
                   hire.TabControl1.SelectedTab = hire.TabPage2
                   Assert.Contains("HT-T-NEW-月付", Values(hire.HireDataGridView, 1))
                   Assert.Contains("HT-T-NEW-短租", Values(hire.HireDataGridView, 1))
               End Sub)
    End Sub

    <Fact>
    Public Sub PreviewShowsThePaymentPlanWithoutSaving()
        Ui.Run(Sub()
                   Forms.frmMain.租赁ToolStripMenuItem.PerformClick()
                   Dim hire As frmHire = Forms.frmHire
                   hire.ToolStripButton1.PerformClick()
                   hire.ComboBox1.SelectedItem = "月付"
                   hire.TextBox7.Text = "500"
                   hire.TextBox8.Text = "100"
                   hire.DateOnDateTimePicker.Value = New Date(2024, 1, 1)
                   hire.DateTimePicker1.Value = New Date(2024, 4, 1)
                   ' Button6 only computes the plan, and the count query below confirms that
                   ' nothing reached Hire. The expected figures fit plain arithmetic on the
                   ' inputs: a 91-day span times 100 gives 9100, and 500 plus 3000 gives 3500.
                   hire.Button6.PerformClick()
                   Assert.Equal("3", hire.TextBox11.Text)
                   Assert.Equal("3500", hire.TextBox9.Text)
                   Assert.Equal("9100", hire.TextBox12.Text)
                   ' The plan text lists each later month's date followed by its amount, with no
                   ' separator between entries.
                   Assert.Equal(New Date(2024, 2, 1) & "需要付款：3000元" & New Date(2024, 3, 1) & "需要付款：3000元", hire.DescriTextBox.Text)
                   Assert.Equal(0, TestDb.Scalar("SELECT COUNT(*) FROM Hire WHERE BH = @p0", hire.BHTextBox.Text))
                   ' A blank rent must be refused by Button6 with exactly one message and no other
                   ' side effect.
                   hire.TextBox8.Text = ""
                   hire.Button6.PerformClick()
                   Assert.Equal({"租金应为数字！"}, Ui.Messages)
                   hire.Button2.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub EditSavesTheChangedContract()
        Ui.Run(Sub()
                   AddContract("HT-T-EDIT", "在租")
                   Dim hire As frmHire = OpenContract("HT-T-EDIT")
                   ' ToolStripButton2 enters edit mode, and Button3 commits it. After a successful
                   ' save Button3 is hidden again.
                   hire.ToolStripButton2.PerformClick()
                   hire.TextBox4.Text = "周杰"
                   hire.TextBox3.Text = "北京市海淀区"
                   hire.Button3.PerformClick()
                   Assert.Equal({"您是否确定要提交该项记录", "信息修改成功！"}, Ui.Messages)
                   Dim row As DataRow = TestDb.Query("SELECT * FROM Hire WHERE BH = @p0", "HT-T-EDIT").Rows(0)
                   ' Only the edited fields change. KHBH and FKFS keep the values AddContract
                   ' seeded.
                   Assert.Equal({"周杰", "北京市海淀区", "KH001", "月付"}, {row("JBR"), row("GDDZ"), row("KHBH"), row("FKFS")})
                   Assert.False(hire.Button3.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheContractWithItsLinesReceivablesAndSettlements()
        Ui.Run(Sub()
                   AddContract("HT-T-DEL", "在租", "9201")
                   ' A receivable is linked through YS.BH and a settlement through JSD.HTBH.
                   ' Deleting the contract must remove both, as well as the Hire row and its
                   ' HireNR lines.
                   TestDb.Query("INSERT INTO YS (YSBH, BH, Fee, SumFee, Status) VALUES (N'YSBH-T-DEL', @p0, 500, 500, N'待付'); " &
                                "INSERT INTO JSD (BH, HTBH, ZJ, ZF, YKBT, DPF, SJSK) VALUES (N'YSBH-T-DEL-1', @p0, 100, 0, 0, 0, 0)", "HT-T-DEL")
                   Dim hire As frmHire = OpenContract("HT-T-DEL")
                   hire.ToolStripButton8.PerformClick()
                   Assert.Equal({"您是否确定要删除该项记录", "信息删除成功！"}, Ui.Messages)
                   ' The four counts are summed, so a single zero proves that every related table
                   ' was emptied.
                   Assert.Equal(0, TestDb.Scalar("SELECT (SELECT COUNT(*) FROM Hire WHERE BH = @p0) + (SELECT COUNT(*) FROM HireNR WHERE BH = @p0) + " &
                                                 "(SELECT COUNT(*) FROM YS WHERE BH = @p0) + (SELECT COUNT(*) FROM JSD WHERE HTBH = @p0)", "HT-T-DEL"))
                   hire.TabControl1.SelectedTab = hire.TabPage2
                   Assert.DoesNotContain("HT-T-DEL", Values(hire.HireDataGridView, 1))
               End Sub)
    End Sub

    <Fact>
    Public Sub ChangesTheDatabaseRefusesAreNotShownAsDone()
        Ui.Run(Sub()
                   AddContract("HT-T-REFUSED", "在租")
                   Dim hire As frmHire = OpenContract("HT-T-REFUSED")
                   hire.ToolStripButton2.PerformClick()
                   hire.TextBox4.Text = "周杰"
                   ' TestDb.WithoutTable makes the named table unavailable for the duration of the
                   ' action, so the save fails. Button3 must remain visible, meaning the screen
                   ' stays in edit mode.
                   TestDb.WithoutTable("Hire", Sub() hire.Button3.PerformClick())
                   Assert.True(hire.Button3.Visible)
                   TestDb.WithoutTable("Hire", Sub() hire.ToolStripButton8.PerformClick())
                   Dim stillOpen As Boolean = False
                   Ui.WhenShown("frmHireNR", Sub(f As frmHireNR)
                                                 ClickRow(f.HWXX1DataGridView, 0, "FD001")
                                                 ClickRow(f.DataGridView1, 1, "2002")
                                                 ' A failed insert of the line must leave frmHireNR
                                                 ' open. The test records this before Button2 is
                                                 ' pressed.
                                                 TestDb.WithoutTable("HireNR", Sub() f.Button1.PerformClick())
                                                 stillOpen = f.Visible
                                                 f.Button2.PerformClick()
                                             End Sub)
                   hire.ToolStripButton4.PerformClick()
                   Assert.True(stillOpen)
                   ' The refused line must not be added to the contract's rent, which stays at 0.
                   Assert.Equal(0D, CDec(hire.TextBox8.Text))
                   NewContract(hire, "月付")
                   TestDb.WithoutTable("YS", Sub() hire.Button1.PerformClick())
                   Assert.True(hire.Button1.Visible)
                   ' Seven messages in all, and none of them may be a success text, whichever
                   ' screen raised it.
                   Assert.Equal(7, Ui.Messages.Count)
                   Assert.Empty(Ui.Messages.Intersect({"信息修改成功！", "信息删除成功！", "记录已经成功添加", "信息添加成功！"}))
                   ' The database must show the state before the failures: the old contact, no
                   ' lines, and unit 2002 still 待租.
                   Assert.Equal({"刘明", 0}, TestDb.Query("SELECT JBR, (SELECT COUNT(*) FROM HireNR WHERE BH = @p0) FROM Hire WHERE BH = @p0", "HT-T-REFUSED").Rows(0).ItemArray)
                   Assert.Equal("待租", TestDb.Scalar("SELECT Status FROM QCLBK WHERE SerialNumber = '2002'"))
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchListsTheContractsOfTheChosenField()
        Ui.Run(Sub()
                   AddContract("HT-T-FIND", "在租")
                   AddContract("HT-T-FIND2", "在租")
                   ' Moving HT-T-FIND to another customer, contact and phone lets each search
                   ' field tell the two seeded contracts apart.
                   TestDb.Query("UPDATE Hire SET KHBH = N'KH002', JBR = N'联系人FIND', Phone = N'13900009999' WHERE BH = @p0", "HT-T-FIND")
                   Forms.frmMain.租赁ToolStripMenuItem.PerformClick()
                   Dim hire As frmHire = Forms.frmHire
                   hire.TabControl1.SelectedTab = hire.TabPage2
                   hire.ToolStripComboBox1.SelectedItem = "合同单编号"
                   ' The contract-number search must match exactly one contract. HT-T-FIND2 shares
                   ' the prefix but is expected to be absent.
                   hire.ToolStripTextBox1.Text = "HT-T-FIND"
                   hire.ToolStripButton5.PerformClick()
                   Assert.Equal({"HT-T-FIND"}, Values(hire.HireDataGridView, 1))
                   hire.ToolStripComboBox1.SelectedItem = "客户编号"
                   hire.ToolStripTextBox1.Text = "KH002"
                   hire.ToolStripButton5.PerformClick()
                   Assert.Contains("HT-T-FIND", Values(hire.HireDataGridView, 1))
                   ' Every listed row must belong to KH002, not just the one seeded row.
                   Assert.All(Values(hire.HireDataGridView, 2), Sub(c) Assert.Equal("KH002", c))
                   Ui.Choose(hire.ToolStripComboBox1, "联系电话")
                   hire.ToolStripTextBox1.Text = "13800138001"
                   hire.ToolStripButton5.PerformClick()
                   Assert.Contains("HT-T-FIND2", Values(hire.HireDataGridView, 1))
                   Assert.DoesNotContain("HT-T-FIND", Values(hire.HireDataGridView, 1))
                   Ui.Choose(hire.ToolStripComboBox1, "联系人")
                   hire.ToolStripTextBox1.Text = "联系人FIND"
                   hire.ToolStripButton5.PerformClick()
                   Assert.Equal({"HT-T-FIND"}, Values(hire.HireDataGridView, 1))
                   hire.ToolStripComboBox1.SelectedItem = "显示全部"
                   hire.ToolStripButton5.PerformClick()
                   ' 显示全部 must list every Hire row, so the grid's row count equals the table's
                   ' count.
                   Assert.Equal(TestDb.Scalar("SELECT COUNT(*) FROM Hire"), hire.HireDataGridView.Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub AddLineRentsTheUnitAndAddsItsRent()
        Ui.Run(Sub()
                   AddContract("HT-T-ADD", "在租")
                   Dim hire As frmHire = OpenContract("HT-T-ADD")
                   Ui.WhenShown("frmHireNR", Sub(f As frmHireNR)
                                                 ' Choosing product FD001 and then unit 2001 in the
                                                 ' dialog adds one line.
                                                 ClickRow(f.HWXX1DataGridView, 0, "FD001")
                                                 ClickRow(f.DataGridView1, 1, "2001")
                                                 f.Button1.PerformClick()
                                             End Sub)
                   hire.ToolStripButton4.PerformClick()
                   Assert.Equal({"记录已经成功添加"}, Ui.Messages)
                   Assert.Equal({"FD001"}, Values(hire.HireNRDataGridView, 1))
                   Assert.Equal({"2001"}, Values(hire.HireNRDataGridView, 6))
                   ' AddContract stores Price 0, so the expected 300 is the contract's rent after
                   ' this single added line.
                   Assert.Equal(300D, CDec(TestDb.Scalar("SELECT Price FROM Hire WHERE BH = @p0", "HT-T-ADD")))
                   ' The rented unit is marked 租出 in QCLBK.
                   Assert.Equal("租出", TestDb.Scalar("SELECT Status FROM QCLBK WHERE SerialNumber = '2001'"))
                   Assert.Equal(300D, CDec(hire.TextBox8.Text))
               End Sub)
    End Sub

    <Fact>
    Public Sub RemoveLineDeletesItAndFreesTheUnit()
        Ui.Run(Sub()
                   ' The unit is seeded as 租出 so that removing its line can be seen to set it back
                   ' to 待租.
                   TestDb.Query("INSERT INTO QCLBK (BH, SerialNumber, CK, Status, Descri) VALUES (N'WJ001', N'9251', N'一号仓库', N'租出', N'')")
                   AddContract("HT-T-REMOVE", "在租", "9251")
                   Dim hire As frmHire = OpenContract("HT-T-REMOVE")
                   hire.ToolStripButton14.PerformClick()
                   ' Removing a line from a contract that is not yet approved raises no message at
                   ' all.
                   Assert.Empty(Ui.Messages)
                   Assert.Equal(0, hire.HireNRDataGridView.Rows.Count)
                   Assert.Equal(0, TestDb.Scalar("SELECT COUNT(*) FROM HireNR WHERE BH = @p0", "HT-T-REMOVE"))
                   Assert.Equal("待租", TestDb.Scalar("SELECT Status FROM QCLBK WHERE SerialNumber = '9251'"))
               End Sub)
    End Sub

    <Fact>
    Public Sub ApproveTakesTheLinesOutOfStock()
        Ui.Run(Sub()
                   AddContract("HT-T-APPROVE", "在租", "9301", "9302")
                   Dim hire As frmHire = OpenContract("HT-T-APPROVE")
                   ' The warehouse and the handler must be set before approving, because they are
                   ' expected in the KCZ header.
                   hire.ComboBox2.Text = "一号仓库"
                   hire.JBRComboBox.Text = "张伟"
                   hire.ToolStripButton6.PerformClick()
                   Assert.Equal({"您是否确定要审核该项记录"}, Ui.Messages)
                   Assert.Equal("审核", TestDb.Scalar("SELECT Status FROM Hire WHERE BH = @p0", "HT-T-APPROVE"))
                   Dim header As DataRow = TestDb.Query("SELECT * FROM KCZ WHERE BH = @p0", "HT-T-APPROVE").Rows.Cast(Of DataRow)().Single()
                   Assert.Equal({"租赁出库", "一号仓库", "张伟"}, {header("LX"), header("CK"), header("JBR")})
                   ' One DQKC row per line, each taking one unit out at its price: two serials
                   ' give two rows of SL -1 and JE -800.
                   Assert.Equal(2, TestDb.Scalar("SELECT COUNT(*) FROM DQKC WHERE BH = @p0 AND BM = N'WJ001' AND SL = -1 AND JE = -800 AND CK = N'一号仓库'", "HT-T-APPROVE"))
                   Assert.Equal(2, TestDb.Scalar("SELECT COUNT(*) FROM KCZNR WHERE BH = @p0 AND BM = N'WJ001' AND SL = -1", "HT-T-APPROVE"))
               End Sub)
    End Sub

    <Fact>
    Public Sub RevokePutsTheLinesBackIntoStock()
        Ui.Run(Sub()
                   ' The contract is seeded as already approved, so revoking it writes an inbound
                   ' movement.
                   AddContract("HT-T-REVOKE", "审核", "9401")
                   Dim hire As frmHire = OpenContract("HT-T-REVOKE")
                   hire.ComboBox2.Text = "一号仓库"
                   hire.ToolStripButton7.PerformClick()
                   Assert.Equal({"您是否确定要撤销审核该项记录"}, Ui.Messages)
                   Assert.Equal("未审核", TestDb.Scalar("SELECT Status FROM Hire WHERE BH = @p0", "HT-T-REVOKE"))
                   Assert.Equal("租赁撤销入库", TestDb.Scalar("SELECT LX FROM KCZ WHERE BH = @p0", "HT-T-REVOKE"))
                   Dim stock As DataRow = TestDb.Query("SELECT BM, SL, JE, CK FROM DQKC WHERE BH = @p0", "HT-T-REVOKE").Rows.Cast(Of DataRow)().Single()
                   Assert.Equal({"WJ001", "一号仓库"}, {stock("BM"), stock("CK")})
                   ' The single line comes back as SL 1 and JE 800, mirroring the approve test's
                   ' -1 and -800.
                   Assert.Equal({1D, 800D}, {CDec(stock("SL")), CDec(stock("JE"))})
               End Sub)
    End Sub

    <Fact>
    Public Sub ReturnMarksTheOpenedLineReturned()
        Ui.Run(Sub()
                   AddContract("HT-T-RETURN", "审核", "9501", "9502")
                   Dim hire As frmHire = OpenContract("HT-T-RETURN")
                   ' Row 1 is made current, so the return dialog opens on the second line, serial
                   ' 9502.
                   hire.HireNRDataGridView.CurrentCell = hire.HireNRDataGridView.Rows(1).Cells(1)
                   Dim serial As String = Nothing
                   Ui.WhenShown("frmHireGHNR", Sub(f As frmHireGHNR)
                                                   serial = f.SLTextBox.Text
                                                   f.DateOnDateTimePicker.Value = New Date(2024, 6, 15)
                                                   f.Button1.PerformClick()
                                                   f.Button2.PerformClick()
                                               End Sub)
                   hire.ToolStripButton10.PerformClick()
                   Assert.Equal("9502", serial)
                   Assert.Equal({"归还完成！"}, Ui.Messages)
                   Dim lines As DataTable = TestDb.Query("SELECT SL, Status, GHSJ FROM HireNR WHERE BH = @p0 ORDER BY SL", "HT-T-RETURN")
                   ' The line that was not opened keeps a null Status and a null GHSJ.
                   Assert.Equal({"9501", DBNull.Value, DBNull.Value}, lines.Rows(0).ItemArray)
                   ' GHSJ is compared by date only, because the stored value may carry a time of
                   ' day.
                   Assert.Equal({"9502", "归还", New Date(2024, 6, 15)}, lines.Rows(1).ItemArray.Select(Function(v) If(TypeOf v Is Date, CDate(v).Date, v)))
               End Sub)
    End Sub

    <Fact>
    Public Sub HireEndReturnsTheChosenLine()
        Ui.Run(Sub()
                   AddContract("HT-T-END", "审核", "9601", "9602")
                   Forms.frmMain.归还ToolStripMenuItem.PerformClick()
                   Dim hireEnd As frmHireEnd = Forms.frmHireEnd
                   ' Clicking a contract fills DataGridView2 with its lines: serials in column 4
                   ' and status in column 6.
                   ClickRow(hireEnd.DataGridView1, 1, "HT-T-END")
                   Assert.Equal({"9601", "9602"}, Values(hireEnd.DataGridView2, 4))
                   ClickRow(hireEnd.DataGridView2, 4, "9602")
                   hireEnd.Button1.PerformClick()
                   Assert.Equal({"归还完成！"}, Ui.Messages)
                   ' The grid is refreshed after the return, so the unreturned line shows "" (its
                   ' null status) and the returned one shows 归还.
                   Assert.Equal({"", "归还"}, Values(hireEnd.DataGridView2, 6))
                   Assert.Equal("归还", TestDb.Scalar("SELECT Status FROM HireNR WHERE BH = @p0 AND SL = '9602'", "HT-T-END"))
                   Assert.IsType(Of DBNull)(TestDb.Scalar("SELECT Status FROM HireNR WHERE BH = @p0 AND SL = '9601'", "HT-T-END"))
               End Sub)
    End Sub

    <Fact>
    Public Sub HireEndFinishesAndUndoesTheFinish()
        Ui.Run(Sub()
                   AddContract("HT-T-FINISH", "审核")
                   Forms.frmMain.归还ToolStripMenuItem.PerformClick()
                   Dim hireEnd As frmHireEnd = Forms.frmHireEnd
                   ClickRow(hireEnd.DataGridView1, 1, "HT-T-FINISH")
                   ' ToolStripButton6 finishes the contract and ToolStripButton7 undoes that. The
                   ' row is clicked again in between so that column 12 shows the refreshed status.
                   hireEnd.ToolStripButton6.PerformClick()
                   Assert.Equal("完成", TestDb.Scalar("SELECT Status FROM Hire WHERE BH = @p0", "HT-T-FINISH"))
                   ClickRow(hireEnd.DataGridView1, 1, "HT-T-FINISH")
                   Assert.Equal("完成", hireEnd.DataGridView1.CurrentRow.Cells(12).Value)
                   hireEnd.ToolStripButton7.PerformClick()
                   Assert.Equal("审核", TestDb.Scalar("SELECT Status FROM Hire WHERE BH = @p0", "HT-T-FINISH"))
               End Sub)
    End Sub

    <Fact>
    Public Sub HireEndPrintsTheLinesOfTheContract()
        Ui.Run(Sub()
                   AddContract("HT-T-END-PRINT", "审核", "9651")
                   Forms.frmMain.归还ToolStripMenuItem.PerformClick()
                   Dim hireEnd As frmHireEnd = Forms.frmHireEnd
                   ClickRow(hireEnd.DataGridView1, 1, "HT-T-END-PRINT")
                   Dim pages As Integer = 0
                   Ui.WhenShown("PrintPreviewDialog", Sub(f As PrintPreviewDialog)
                                                          Dim controller As New System.Drawing.Printing.PreviewPrintController
                                                          ' A PreviewPrintController renders the pages into
                                                          ' memory, so the pages can be counted without a
                                                          ' printer.
                                                          f.Document.PrintController = controller
                                                          f.Document.Print()
                                                          pages = controller.GetPreviewPageInfo().Length
                                                          f.Close()
                                                      End Sub)
                   hireEnd.ToolStripButton3.PerformClick()
                   ' pages is read only after Ui.Pump, so the preview callback must have run by
                   ' then.
                   Ui.Pump()
                   Assert.Equal(1, pages)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub ContractListShowsApprovedContractsAndSearches()
        Ui.Run(Sub()
                   AddContract("HT-T-INFO-A", "审核")
                   AddContract("HT-T-INFO-F", "完成")
                   ' The finished contract's DateOff is pushed far ahead, so it cannot also count
                   ' as overdue.
                   TestDb.Query("UPDATE Hire SET KHMC = N'天津港务工程公司', DateOff = '2999-01-01' WHERE BH = @p0", "HT-T-INFO-F")
                   Forms.frmMain.合同信息ToolStripMenuItem.PerformClick()
                   Dim info As ContractInfoForm = Forms.ContractInfoForm
                   Dim search = Function(field As String, text As String) As String()
                                    info.ToolStripComboBox1.SelectedItem = field
                                    info.ToolStripTextBox1.Text = text
                                    info.ToolStripButton5.PerformClick()
                                    Return Values(info.DataGridView1, 1)
                                End Function
                   Assert.Contains("HT-T-INFO-A", Values(info.DataGridView1, 1))
                   ' The list is expected to open on approved contracts and leave out the finished
                   ' one.
                   Assert.DoesNotContain("HT-T-INFO-F", Values(info.DataGridView1, 1))
                   Assert.Equal({"HT-T-INFO-F"}, search("合同编号", "HT-T-INFO-F"))
                   Assert.Equal({"HT-T-INFO-F"}, search("客户名称", "天津港务工程公司"))
                   Assert.Contains("HT-T-INFO-F", search("完成", ""))
                   Assert.DoesNotContain("HT-T-INFO-A", search("完成", ""))
                   Assert.Contains("HT-T-INFO-A", search("在租", ""))
                   ' HT-T-INFO-A keeps the past DateOff from AddContract, so the 逾期 search is
                   ' expected to include it.
                   Assert.Contains("HT-T-INFO-A", search("逾期", ""))
                   Assert.Equal(TestDb.Scalar("SELECT COUNT(*) FROM Hire"), search("显示全部", "").Length)
               End Sub)
    End Sub

    <Fact>
    Public Sub ContractDetailTabsShowTheChosenContract()
        Ui.Run(Sub()
                   AddContract("HT-T-DETAIL", "审核", "9701")
                   TestDb.Query("INSERT INTO CLBTNR (BH, MC, SL1, TS, DJ, ZJ) VALUES (@p0, N'小型挖掘机', N'9701', 2, 800, 1600); " &
                                "INSERT INTO DSPCNR (BH, MC, SL, DJ, ZJ) VALUES (@p0, N'小型挖掘机', N'9701', 800, 5000); " &
                                "INSERT INTO JSD (BH, HTBH, ZJ, ZF, YKBT, DPF, SJSK, QFJE) VALUES (N'YSBH-T-DETAIL-1', @p0, 1000, 50, 100, 30, 900, 0); " &
                                "INSERT INTO YS (YSBH, BH, SumFee, Status) VALUES (N'YSBH-T-DETAIL', @p0, 500, N'完成'); " &
                                "INSERT INTO YS (YSBH, BH, SumFee, Status) VALUES (N'YSBH-T-DETAIL', @p0, 300, N'待付')", "HT-T-DETAIL")
                   Forms.frmMain.合同信息ToolStripMenuItem.PerformClick()
                   Dim info As ContractInfoForm = Forms.ContractInfoForm
                   ' Every tab page is shown once, so that the grid on each tab has been displayed
                   ' before the contract row is clicked.
                   For Each page As TabPage In info.TabControl1.TabPages
                       info.TabControl1.SelectedTab = page
                   Next
                   ClickRow(info.DataGridView1, 1, "HT-T-DETAIL")
                   Assert.Equal({"9701"}, Values(info.DataGridView2, 6))
                   Assert.Equal({"1600"}, Values(info.DataGridView4, 9).Select(Function(v) CDec(v).ToString("0")))
                   Assert.Equal({"5000"}, Values(info.DataGridView5, 7).Select(Function(v) CDec(v).ToString("0")))
                   ' JSD holds 1000, 50, 100, 30 and 900. The expected values fit 1000 + 50 + 30 −
                   ' 100 = 980 in column 15, and 900 − 980 = −80 in column 11.
                   Assert.Equal(-80D, CDec(info.DataGridView6.Rows(0).Cells(11).Value))
                   Assert.Equal(980D, CDec(info.DataGridView6.Rows(0).Cells(15).Value))
                   ' DataGridView7 and DataGridView8 split the receivables by status: 500 for the
                   ' 完成 one and 300 for the 待付 one.
                   Assert.Equal({"500"}, Values(info.DataGridView7, 1).Select(Function(v) CDec(v).ToString("0")))
                   Assert.Equal({"300"}, Values(info.DataGridView8, 1).Select(Function(v) CDec(v).ToString("0")))
               End Sub)
    End Sub

    <Fact>
    Public Sub ContractReportShowsTheContractAndItsLines()
        Ui.Run(Sub()
                   AddContract("HT-T-REPORT", "审核", "9801", "9802")
                   Forms.frmMain.合同信息ToolStripMenuItem.PerformClick()
                   Dim info As ContractInfoForm = Forms.ContractInfoForm
                   ClickRow(info.DataGridView1, 1, "HT-T-REPORT")
                   Dim rows As New List(Of Integer)
                   Ui.WhenShown("frmHTPRINT", Sub(f As frmHTPRINT)
                                                  ' The report's grids sit two container levels down.
                                                  ' Their row counts are taken in the order those
                                                  ' controls appear.
                                                  For Each grid As DataGridView In f.Controls(0).Controls(0).Controls.OfType(Of DataGridView)()
                                                      rows.Add(grid.Rows.Count)
                                                  Next
                                                  f.Close()
                                              End Sub)
                   info.ToolStripButton3.PerformClick()
                   ' One header row, the two lines of the contract, and six empty grids.
                   Assert.Equal({1, 2, 0, 0, 0, 0, 0, 0}, rows)
               End Sub)
    End Sub

    <Fact>
    Public Sub RentalScreensRefuseWhatTheirChecksForbid()
        Ui.Run(Sub()
                   AddContract("HT-T-ERR", "审核", "9901")
                   ' Unit 9902 is seeded as already 租出, so the dialog must refuse to rent it.
                   TestDb.Query("INSERT INTO QCLBK (BH, SerialNumber, CK, Status, Descri) VALUES (N'JS001', N'9902', N'二号仓库', N'租出', N'')")
                   Forms.frmMain.租赁ToolStripMenuItem.PerformClick()
                   Dim hire As frmHire = Forms.frmHire
                   hire.ToolStripButton1.PerformClick()
                   ' Saving a blank new contract, then one with a non-numeric deposit, then one
                   ' with the dates reversed, must each be refused. The count check below confirms
                   ' that nothing was stored.
                   hire.Button1.PerformClick()
                   hire.TextBox1.Text = "KH001"
                   hire.TextBox2.Text = "北京城建第一工程公司"
                   hire.TextBox4.Text = "刘明"
                   hire.TextBox6.Text = "13800138001"
                   hire.CKComboBox.SelectedItem = "月租"
                   hire.ComboBox1.SelectedItem = "短租"
                   hire.TextBox7.Text = "押金"
                   hire.Button1.PerformClick()
                   hire.TextBox7.Text = "500"
                   hire.DateOnDateTimePicker.Value = New Date(2024, 7, 1)
                   hire.DateTimePicker1.Value = New Date(2024, 1, 1)
                   hire.Button1.PerformClick()
                   Assert.Equal(0, TestDb.Scalar("SELECT COUNT(*) FROM Hire WHERE BH = @p0", hire.BHTextBox.Text))
                   hire = OpenContract("HT-T-ERR")
                   hire.ComboBox2.Text = "一号仓库"
                   hire.ToolStripButton6.PerformClick()
                   hire.ToolStripButton2.PerformClick()
                   ' The expected list has no entry between the edit refusal and the delete
                   ' refusal, so pressing Button3 here is expected to show nothing.
                   hire.Button3.PerformClick()
                   hire.ToolStripButton8.PerformClick()
                   hire.ToolStripButton14.PerformClick()
                   Ui.WhenShown("frmHireNR", Sub(f As frmHireNR)
                                                 ClickRow(f.HWXX1DataGridView, 0, "JS001")
                                                 ClickRow(f.DataGridView1, 1, "9902")
                                                 f.Button1.PerformClick()
                                                 f.Button2.PerformClick()
                                             End Sub)
                   hire.ToolStripButton4.PerformClick()
                   ' A product with no units in QCLBK, so the dialog must refuse it even when no
                   ' unit row is chosen.
                   TestDb.Query("INSERT INTO HWXX (BH, CPLX, CPMC, GuiG, JLDW, Price) VALUES (N'KB-T-NONE', N'空压机', N'移动空压机', N'10m3', N'台', 50)")
                   Ui.WhenShown("frmHireNR", Sub(f As frmHireNR)
                                                 ClickRow(f.HWXX1DataGridView, 0, "KB-T-NONE")
                                                 f.Button1.PerformClick()
                                                 f.Button2.PerformClick()
                                             End Sub)
                   hire.ToolStripButton4.PerformClick()
                   Assert.Equal({"客户编号不能为空！", "押金应为数字！", "租赁时间不能晚于归还时间！", "该单已经审核。", "该单已经审核，无法修改。",
                                 "该单已经审核，无法删除。", "该合同已经审核，不能直接删除，请点击归还！", "所选择器材当前不可租！", "所选择器材当前不可租！"}, Ui.Messages)
                   ' After all ten actions the contract is unchanged: still 审核, with its one line,
                   ' and no stock movement written.
                   Assert.Equal({"审核", 1}, TestDb.Query("SELECT Status, (SELECT COUNT(*) FROM HireNR WHERE BH = @p0) FROM Hire WHERE BH = @p0", "HT-T-ERR").Rows(0).ItemArray)
                   Assert.Equal(0, TestDb.Scalar("SELECT COUNT(*) FROM KCZ WHERE BH = @p0", "HT-T-ERR"))
               End Sub)
    End Sub

    <Fact>
    Public Sub HireEndRefusesWhatItsChecksForbid()
        Ui.Run(Sub()
                   AddContract("HT-T-END-ERR", "审核", "9951")
                   AddContract("HT-T-END-EMPTY", "审核")
                   ' Marking the only line 归还 beforehand makes a second return of it a refused
                   ' action.
                   TestDb.Query("UPDATE HireNR SET Status = N'归还' WHERE BH = @p0", "HT-T-END-ERR")
                   Forms.frmMain.归还ToolStripMenuItem.PerformClick()
                   Dim hireEnd As frmHireEnd = Forms.frmHireEnd
                   ' Three refusals in turn: no contract chosen, a contract with no lines, and a
                   ' line already returned.
                   hireEnd.Button1.PerformClick()
                   ClickRow(hireEnd.DataGridView1, 1, "HT-T-END-EMPTY")
                   hireEnd.Button1.PerformClick()
                   ClickRow(hireEnd.DataGridView1, 1, "HT-T-END-ERR")
                   ClickRow(hireEnd.DataGridView2, 4, "9951")
                   hireEnd.Button1.PerformClick()
                   ' Only the text is set, with no button pressed, yet the message appears and the
                   ' box reads 0. The check therefore runs as the text changes and puts 0 back.
                   hireEnd.TextBox5.Text = "一"
                   Assert.Equal({"合同编号不能为空！", "内容不能为空！", "该器材已经归还！", "数量应为数字！"}, Ui.Messages)
                   Assert.Equal("0", hireEnd.TextBox5.Text)
               End Sub)
    End Sub
End Class
