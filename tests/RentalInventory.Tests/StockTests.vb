' Tests drive the stock screens through frmMain's menu items and the application's default form
' instances. They seed rows with TestDb.Query, then check the database, the grids and the ordered
' list in Ui.Messages. The helpers find grid rows by the value in one column and raise protected
' event methods by reflection, so a test clicks a cell or list the way a user does. The check-in
' tests call ContractWithReturns, then OpenReturn, then PickLine with the ids the first one
' returned. Each dialog is driven by a callback passed to Ui.WhenShown before the click that opens
' it.
Imports System.Drawing.Printing
Imports System.Reflection

''' <summary>The stock screens as frmMain's 库存管理 menu opens them: equipment units, stock warning, return check-in.</summary>
Public Class StockTests

    ''' <summary>
    ''' Tests read back the form a menu click opened through this property, so the menu must show
    ''' these same default instances.
    ''' </summary>
    Private Shared ReadOnly Property Forms As RentalInventory.My.MyProject.MyForms
        Get
            Return RentalInventory.My.MyProject.Forms
        End Get
    End Property

    Private Shared Function Texts(ByVal row As DataRow) As String()
        ' Convert.ToString turns DBNull into an empty string and keeps a decimal's stored scale,
        ' so a quantity of 1 in a two-decimal column compares as "1.00".
        Return row.ItemArray.Select(Function(v) Convert.ToString(v)).ToArray()
    End Function

    ''' <summary>Raises a control's event as a mouse click would (OnClick, OnCellContentClick).</summary>
    Private Shared Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        ' GetMethod needs the exact parameter type taken from e. So OnClick must get
        ' EventArgs.Empty and OnCellContentClick a DataGridViewCellEventArgs. The non-public flag
        ' is needed because these On methods are Protected.
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    Private Shared Function RowOf(ByVal grid As DataGridView, ByVal column As Integer, ByVal value As Object) As DataGridViewRow
        ' Single fails the test when no row or more than one row holds the value. Object.Equals
        ' also needs the boxed types to match, not just the digits.
        Return grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) Equals(r.Cells(column).Value, value))
    End Function

    Private Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        ' The search is pre-order and recursive: each control comes before all of its descendants.
        ' This finds a grid nested at any depth inside panels or containers.
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Private Shared Function OpenStockDetail(ByVal unitId As Object) As StockDetailForm
        Forms.frmMain.库存器材明细ToolStripMenuItem.PerformClick()
        Dim f As StockDetailForm = Forms.StockDetailForm
        ' Column 0 holds the unit id. Making a cell of that row current selects the unit the edit
        ' and delete buttons act on.
        f.DataGridView1.CurrentCell = RowOf(f.DataGridView1, 0, unitId).Cells(1)
        Return f
    End Function

    ''' <summary>Opens 归还清点 and clicks the contract's number, which lists its returned lines.</summary>
    Private Shared Function OpenReturn(ByVal contract As String) As ReturnInventoryForm
        Forms.frmMain.归还清点ToolStripMenuItem.PerformClick()
        Dim f As ReturnInventoryForm = Forms.ReturnInventoryForm
        ' Column 1 of the contract grid holds the contract number.
        Dim row As DataGridViewRow = RowOf(f.DataGridView1, 1, contract)
        f.DataGridView1.CurrentCell = row.Cells(1)
        ' The current cell is set first, then the content click is raised with the same column and
        ' row index, as a real click on that cell supplies both.
        Raise(f.DataGridView1, "OnCellContentClick", New DataGridViewCellEventArgs(1, row.Index))
        Return f
    End Function

    Private Shared Sub PickLine(ByVal f As ReturnInventoryForm, ByVal lineId As Object)
        f.DataGridView2.CurrentCell = RowOf(f.DataGridView2, 0, lineId).Cells(1)
        ' The click on the line grid fills the detail boxes from the current row, as the assertion
        ' after the first pick shows.
        Raise(f.DataGridView2, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>A contract with two returned lines and one still out; returns the ids of the returned ones.</summary>
    Private Shared Function ContractWithReturns(ByVal contract As String) As Integer()
        ' Seeds the contract header under the given number. Its lines below carry the same number
        ' in BH.
        TestDb.Query("INSERT INTO Hire (BH, KHBH, KHMC, JBR, DateOn, DateOff, Status, YaJin, Price) VALUES (@p0, N'KH001', N'北京城建第一工程公司', N'张伟', '2024-03-01', '2024-06-01', N'审核', 0, 800)", contract)
        ' There are two returned lines and one still out, so every list of returned lines must
        ' leave out JS001.
        For Each line In {New Object() {"WJ001", "挖掘机", "小型挖掘机", "SY60C", "1001", "归还"}, New Object() {"FD001", "发电机", "柴油发电机", "50kW", "2001", "归还"},
                          New Object() {"JS001", "脚手架", "钢管脚手架", "6m", "3001", "租出"}}
            ' Placeholders follow argument position. @p4 carries the fifth tuple value into SL,
            ' @p5 is the status and @p6 the contract, even though the SQL lists BH before Status.
            TestDb.Query("INSERT INTO HireNR (BM, LX, MC, GG, DW, SL, DJ, ZJ, BH, Status, GHSJ) VALUES (@p0, @p1, @p2, @p3, N'台', @p4, 800, 800, @p6, @p5, '2024-05-20')",
                         line(0), line(1), line(2), line(3), line(4), line(5), contract)
        Next
        ' The ids come back ordered by HireNRID, and the check-in grid and the print view are both
        ' expected to list the lines in this order: WJ001, then FD001.
        Return TestDb.Query("SELECT HireNRID FROM HireNR WHERE BH = @p0 AND Status = N'归还' ORDER BY HireNRID", contract).Rows.Cast(Of DataRow)().Select(Function(r) CInt(r(0))).ToArray()
    End Function

    <Fact>
    Public Sub UnitListShowsEachUnitWithItsProduct()
        Ui.Run(Sub()
                   ' QCLBK stores only the product code. The type and name the grid shows must
                   ' therefore come from the product row with that code.
                   TestDb.Query("INSERT INTO QCLBK (BH, SerialNumber, CK, Status, Descri) VALUES (N'JS001', N'7401', N'二号仓库', N'维修', N'')")
                   Forms.frmMain.库存器材明细ToolStripMenuItem.PerformClick()
                   Dim row As DataGridViewRow = RowOf(Forms.StockDetailForm.DataGridView1, 4, "7401")
                   ' Column 4 holds the serial. Cells 1 to 6 run code, type, name, serial,
                   ' warehouse, status.
                   Assert.Equal({"JS001", "脚手架", "钢管脚手架", "7401", "二号仓库", "维修"}, Enumerable.Range(1, 6).Select(Function(i) CStr(row.Cells(i).Value)))
               End Sub)
    End Sub

    <Fact>
    Public Sub AddingAUnitSavesItAndRefreshesTheList()
        Ui.Run(Sub()
                   Forms.frmMain.库存器材明细ToolStripMenuItem.PerformClick()
                   Ui.WhenShown("EquipmentAddForm", Sub(f As EquipmentAddForm)
                                                        f.ItemListView.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = "FD001").Selected = True
                                                        ' Selecting FD001 and raising the list's click fills
                                                        ' type and name from that product, which the next
                                                        ' line checks.
                                                        Raise(f.ItemListView, "OnClick", EventArgs.Empty)
                                                        Assert.Equal({"发电机", "柴油发电机"}, {f.TextBox2.Text, f.TextBox3.Text})
                                                        f.TextBox4.Text = "7001"
                                                        f.ComboBox2.Text = "二号仓库"
                                                        f.TextBox6.Text = "新购"
                                                        f.Button2.PerformClick()
                                                        f.Close()
                                                    End Sub)
                   Forms.StockDetailForm.ToolStripButton1.PerformClick()
                   Assert.Equal({"记录已经成功添加"}, Ui.Messages)
                   Dim row As DataRow = TestDb.Query("SELECT BH, Status, CK, Descri FROM QCLBK WHERE SerialNumber = '7001'").Rows.Cast(Of DataRow)().Single()
                   ' The test never sets a status, so 待租 is the value the add screen stores for a
                   ' new unit.
                   Assert.Equal({"FD001", "待租", "二号仓库", "新购"}, Texts(row))
                   ' The list is reloaded after the add: the new serial's row already shows the
                   ' product name in column 3.
                   Assert.Equal("柴油发电机", RowOf(Forms.StockDetailForm.DataGridView1, 4, "7001").Cells(3).Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub EditingAUnitSavesTheChangedFields()
        Ui.Run(Sub()
                   TestDb.Query("INSERT INTO QCLBK (BH, SerialNumber, CK, Status, Descri) VALUES (N'WJ001', N'7101', N'一号仓库', N'待租', N'')")
                   Dim id As Object = TestDb.Scalar("SELECT QCLBKID FROM QCLBK WHERE SerialNumber = '7101'")
                   Dim f As StockDetailForm = OpenStockDetail(id)
                   ' Edited twice, as a user does in one session: the second opening saves too.
                   For Each change In {({"7101", "7102", "维修", "二号仓库"}), ({"7102", "7103", "待租", "一号仓库"})}
                       ' The row is selected again each round because the list is reloaded after
                       ' every save.
                       f.DataGridView1.CurrentCell = RowOf(f.DataGridView1, 0, id).Cells(1)
                       Ui.WhenShown("frmKCQCMXUpdate", Sub(u As frmKCQCMXUpdate)
                                                           Assert.Equal({"WJ001", change(0)}, {u.TextBox1.Text, u.TextBox4.Text})
                                                           u.TextBox4.Text = change(1)
                                                           u.ComboBox1.Text = change(2)
                                                           u.ComboBox2.Text = change(3)
                                                           u.Button2.PerformClick()
                                                           u.Close()
                                                       End Sub)
                       f.ToolStripButton2.PerformClick()
                       ' Skip(1) drops the expected old serial, leaving the three saved values in
                       ' the query's column order.
                       Assert.Equal(change.Skip(1), Texts(TestDb.Query("SELECT SerialNumber, Status, CK FROM QCLBK WHERE QCLBKID = @p0", id).Rows(0)))
                       Assert.Equal(change(1), RowOf(f.DataGridView1, 0, id).Cells(4).Value)
                   Next
                   Assert.Equal({"记录已经成功修改", "记录已经成功修改"}, Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub EditingAUnitKeepsTheStatusItHas()
        Ui.Run(Sub()
                   ' Both units start in statuses other than the add default. The edit only
                   ' changes the description, so each status must survive the save.
                   TestDb.Query("INSERT INTO QCLBK (BH, SerialNumber, CK, Status, Descri) VALUES (N'WJ001', N'7501', N'一号仓库', N'维修', N''), (N'FD001', N'7502', N'一号仓库', N'租出', N'')")
                   Dim f As StockDetailForm = Nothing
                   For Each unit In {({"7501", "维修"}), ({"7502", "租出"})}
                       Dim id As Object = TestDb.Scalar("SELECT QCLBKID FROM QCLBK WHERE SerialNumber = @p0", unit(0))
                       ' The screen is opened once and reused; later rounds only move the
                       ' selection to the next unit.
                       If f Is Nothing Then f = OpenStockDetail(id) Else f.DataGridView1.CurrentCell = RowOf(f.DataGridView1, 0, id).Cells(1)
                       Ui.WhenShown("frmKCQCMXUpdate", Sub(u As frmKCQCMXUpdate)
                                                           u.TextBox6.Text = "已检查"
                                                           u.Button2.PerformClick()
                                                           u.Close()
                                                       End Sub)
                       f.ToolStripButton2.PerformClick()
                       Assert.Equal({unit(1), "已检查"}, Texts(TestDb.Query("SELECT Status, Descri FROM QCLBK WHERE QCLBKID = @p0", id).Rows(0)))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub DeletingAUnitAsksThenRemovesIt()
        Ui.Run(Sub()
                   TestDb.Query("INSERT INTO QCLBK (BH, SerialNumber, CK, Status, Descri) VALUES (N'JS001', N'7201', N'二号仓库', N'待租', N'')")
                   Dim id As Object = TestDb.Scalar("SELECT QCLBKID FROM QCLBK WHERE SerialNumber = '7201'")
                   Dim f As StockDetailForm = OpenStockDetail(id)
                   ' The first delete confirmation is answered No, and the row must still exist
                   ' afterwards.
                   Ui.Answer(DialogResult.No)
                   f.ToolStripButton8.PerformClick()
                   Assert.Equal(1, TestDb.Query("SELECT * FROM QCLBK WHERE QCLBKID = @p0", id).Rows.Count)
                   f.ToolStripButton8.PerformClick()
                   ' The second click is confirmed, giving two prompts and then the success
                   ' message.
                   Assert.Equal({"您是否确定要删除该项记录", "您是否确定要删除该项记录", "记录已经成功删除"}, Ui.Messages)
                   Assert.Equal(0, TestDb.Query("SELECT * FROM QCLBK WHERE QCLBKID = @p0", id).Rows.Count)
                   ' The grid is reloaded, so the deleted id no longer appears in column 0.
                   Assert.DoesNotContain(f.DataGridView1.Rows.Cast(Of DataGridViewRow)(), Function(r) Equals(r.Cells(0).Value, id))
               End Sub)
    End Sub

    <Fact>
    Public Sub AddAndEditRefuseAnEmptyCodeSerialOrWarehouse()
        Ui.Run(Sub()
                   TestDb.Query("INSERT INTO QCLBK (BH, SerialNumber, CK, Status, Descri) VALUES (N'WJ001', N'7300', N'一号仓库', N'待租', N'')")
                   Dim f As StockDetailForm = OpenStockDetail(TestDb.Scalar("SELECT QCLBKID FROM QCLBK WHERE SerialNumber = '7300'"))
                   Ui.WhenShown("EquipmentAddForm", Sub(a As EquipmentAddForm)
                                                        ' Picking the first product fills the code. The
                                                        ' serial and warehouse stay empty.
                                                        a.ItemListView.Items(0).Selected = True
                                                        Raise(a.ItemListView, "OnClick", EventArgs.Empty)
                                                        a.TextBox1.Text = ""
                                                        ' Code, serial and warehouse are all empty here, yet
                                                        ' only the code message appears. The checks
                                                        ' therefore run code, serial, warehouse and stop at
                                                        ' the first empty field.
                                                        a.Button2.PerformClick()
                                                        a.TextBox1.Text = "WJ001"
                                                        a.Button2.PerformClick()
                                                        a.TextBox4.Text = "7301"
                                                        ' With code and serial set, the still-empty
                                                        ' warehouse is reported and nothing is saved.
                                                        a.Button2.PerformClick()
                                                        a.Close()
                                                    End Sub)
                   f.ToolStripButton1.PerformClick()
                   Ui.WhenShown("frmKCQCMXUpdate", Sub(u As frmKCQCMXUpdate)
                                                       u.TextBox4.Text = ""
                                                       u.Button2.PerformClick()
                                                       u.TextBox4.Text = "7302"
                                                       u.ComboBox2.Text = ""
                                                       u.Button2.PerformClick()
                                                       u.Close()
                                                   End Sub)
                   f.ToolStripButton2.PerformClick()
                   ' Three messages come from the add form and two from the update form, matching
                   ' each empty field in the order it was tried.
                   Assert.Equal({"物品编码不能为空", "序列号不能为空", "仓库不能为空", "序列号不能为空", "仓库不能为空"}, Ui.Messages)
                   Assert.Equal(0, TestDb.Query("SELECT * FROM QCLBK WHERE SerialNumber IN ('7301', '7302')").Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub StockWarningSearchesByEachFieldAndShowsTheCurrentStock()
        Ui.Run(Sub()
                   ' Seeds a product with its own code so the searches below match exactly one
                   ' row.
                   TestDb.Query("INSERT INTO HWXX (BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, DKC, GKC) VALUES (N'YJ901', N'压路机', N'双钢轮压路机', N'XS123', N'SGLYLJ', N'徐工', N'台', 1, 5)")
                   ' The two stock rows are 4 and -1 for the same code, so the current stock the
                   ' screen must show is 4 + (-1) = 3.
                   TestDb.Query("INSERT INTO DQKC (BH, BM, Price, SL, JE, DateOn, CK) VALUES (N'RKD901', N'YJ901', 0, 4, 0, '2024-01-01', N'一号仓库'), (N'HT901', N'YJ901', 0, -1, 0, '2024-02-01', N'一号仓库')")
                   Forms.frmMain.库存警告ToolStripMenuItem.PerformClick()
                   Dim f As InventoryWarningForm = Forms.InventoryWarningForm
                   Assert.Equal(3D, CDec(RowOf(f.HWXXDataGridView, 0, "YJ901").Cells(9).Value))
                   Assert.True(f.ToolStripTextBox1.Width >= 60, "the search box has room to type in")
                   ' Each pair is a search field and the value seeded in that field. Every search
                   ' must narrow the grid to YJ901 alone.
                   For Each search In {({"编码", "YJ901"}), ({"货品类型", "压路机"}), ({"货品名称", "双钢轮压路机"}), ({"规格", "XS123"}), ({"条形码", "SGLYLJ"}), ({"品牌", "徐工"})}
                       f.ToolStripComboBox1.Text = search(0)
                       f.ToolStripTextBox1.Text = search(1)
                       f.ToolStripButton5.PerformClick()
                       Assert.Equal({"YJ901"}, f.HWXXDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value))
                   Next
                   ' 显示全部 clears the filter, so the grid holds more than the single searched row.
                   f.ToolStripComboBox1.Text = "显示全部"
                   f.ToolStripButton5.PerformClick()
                   Assert.True(f.HWXXDataGridView.Rows.Count >= 4)
               End Sub)
    End Sub

    <Fact>
    Public Sub StockWarningShowsWhyItCannotLoad()
        Ui.Run(Sub()
                   TestDb.WithoutTable("HWXX", Sub() Forms.frmMain.库存警告ToolStripMenuItem.PerformClick())
                   ' The one message shown must name the table that could not be read.
                   Assert.Contains("HWXX", Ui.Messages.Single())
               End Sub)
    End Sub

    <Fact>
    Public Sub CheckInPutsTheReturnedLineIntoStockOnce()
        Ui.Run(Sub()
                   Dim lines() As Integer = ContractWithReturns("HT-S7-01")
                   Dim f As ReturnInventoryForm = OpenReturn("HT-S7-01")
                   ' Only the two returned lines are listed, in id order; the JS001 line still out
                   ' is absent.
                   Assert.Equal(lines, f.DataGridView2.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CInt(r.Cells(0).Value)))
                   PickLine(f, lines(0))
                   ' SLTextBox shows 1001, the value the seed put into that line's SL.
                   Assert.Equal({"WJ001", "挖掘机", "小型挖掘机", "1001"}, {f.BMTextBox.Text, f.TextBox1.Text, f.MCTextBox.Text, f.SLTextBox.Text})
                   f.CKComboBox.Text = "一号仓库"
                   f.JBRComboBox.Text = "李娜"
                   f.Button1.PerformClick()
                   Assert.Empty(Ui.Messages)
                   ' The stock row carries the contract number in BH. Its quantity is 1.00, not
                   ' the 1001 shown in SLTextBox.
                   Assert.Equal({"1.00", "一号仓库"}, Texts(TestDb.Query("SELECT SL, CK FROM DQKC WHERE BH = 'HT-S7-01' AND BM = 'WJ001'").Rows.Cast(Of DataRow)().Single()))
                   ' One stock movement header records the check-in type and the handler picked in
                   ' JBRComboBox.
                   Assert.Equal({"归还入库", "李娜"}, Texts(TestDb.Query("SELECT LX, JBR FROM KCZ WHERE BH = 'HT-S7-01'").Rows.Cast(Of DataRow)().Single()))
                   Assert.Equal({"1.00"}, Texts(TestDb.Query("SELECT SL FROM KCZNR WHERE BH = 'HT-S7-01' AND BM = 'WJ001'").Rows.Cast(Of DataRow)().Single()))
                   ' QDSL becomes 1 and RKSJ is filled; this marks the line as checked in.
                   Assert.Equal({"1"}, Texts(TestDb.Query("SELECT QDSL FROM HireNR WHERE HireNRID = @p0 AND RKSJ IS NOT NULL", lines(0)).Rows(0)))
                   PickLine(f, lines(0))
                   f.Button1.PerformClick()
                   ' Picking the same line again is refused by that mark, and no second stock row
                   ' is written.
                   Assert.Equal({"该记录已经清点入库，不能重复操作！"}, Ui.Messages)
                   Assert.Equal(1, TestDb.Query("SELECT * FROM DQKC WHERE BH = 'HT-S7-01'").Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub CheckInRefusesNoLineNoWarehouseOrNoHandler()
        Ui.Run(Sub()
                   Dim lines() As Integer = ContractWithReturns("HT-S7-02")
                   Dim f As ReturnInventoryForm = OpenReturn("HT-S7-02")
                   ' With no line picked, the content message comes first.
                   f.Button1.PerformClick()
                   PickLine(f, lines(1))
                   ' With a line picked but no warehouse, the warehouse message follows.
                   f.Button1.PerformClick()
                   f.CKComboBox.Text = "二号仓库"
                   ' With the warehouse set but no handler, the handler message follows.
                   f.Button1.PerformClick()
                   Assert.Equal({"归还内容不能为空！", "归还仓库不能为空！", "经办人不能为空！"}, Ui.Messages)
                   ' None of the three refusals writes a movement header.
                   Assert.Equal(0, TestDb.Query("SELECT * FROM KCZ WHERE BH = 'HT-S7-02'").Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub CheckInListPrintViewShowsTheContractsReturnedLines()
        Ui.Run(Sub()
                   ContractWithReturns("HT-S7-03")
                   Dim f As ReturnInventoryForm = OpenReturn("HT-S7-03")
                   Dim shown() As String = Nothing
                   Ui.WhenShown("frmGHQDP", Sub(p As frmGHQDP)
                                                ' The print view's grid sits somewhere in its
                                                ' control tree, so it is found by searching all
                                                ' descendants.
                                                Dim grid As DataGridView = AllControls(p).OfType(Of DataGridView)().Single()
                                                shown = grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("BM").Value)).ToArray()
                                                p.Close()
                                            End Sub)
                   f.Button4.PerformClick()
                   ' The print view lists the contract's returned lines in order and leaves out
                   ' the line still out.
                   Assert.Equal({"WJ001", "FD001"}, shown)
               End Sub)
    End Sub

    <Fact>
    Public Sub EachStockReportPrintsTheGridOnPages()
        Ui.Run(Sub()
                   ContractWithReturns("HT-S7-04")
                   ' All three screens are opened first, so each ToolStripButton3 belongs to a
                   ' loaded form.
                   Forms.frmMain.库存器材明细ToolStripMenuItem.PerformClick()
                   Forms.frmMain.库存警告ToolStripMenuItem.PerformClick()
                   OpenReturn("HT-S7-04")
                   For Each button In {Forms.StockDetailForm.ToolStripButton3, Forms.InventoryWarningForm.ToolStripButton3, Forms.ReturnInventoryForm.ToolStripButton3}
                       Dim pages As Integer = 0
                       Ui.WhenShown("PrintPreviewDialog", Sub(d As PrintPreviewDialog)
                                                              ' PreviewPrintController renders pages in memory
                                                              ' instead of sending them to a printer.
                                                              ' GetPreviewPageInfo then returns one entry for each
                                                              ' page drawn.
                                                              Dim controller As New PreviewPrintController()
                                                              d.Document.PrintController = controller
                                                              d.Document.Print()
                                                              pages = controller.GetPreviewPageInfo().Length
                                                              d.Close()
                                                          End Sub)
                       button.PerformClick()
                       ' At least one page means the report's print handler drew the grid.
                       Assert.True(pages > 0)
                   Next
                   ' No report raised an error message while printing.
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub
End Class
