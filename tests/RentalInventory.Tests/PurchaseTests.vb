' Drives the purchasing screens end to end, opening each one from the main menu, clicking its
' buttons and filling its boxes, then checks both the rows in the database and what the forms
' show. Every test seeds its own rows under numbers built with NewTag, so tests never depend on
' each other's data. The helpers chain. NewSelection feeds NewOrder through PickSelection, and
' NewArrivalNote feeds NewNote, which feeds AddLine. NewSecond runs before each new order or note
' because those numbers are built from the clock to the second.
Imports System.Drawing.Printing
Imports System.Reflection
Imports RentalInventory

''' <summary>
''' The purchasing screens as a user runs them from the main menu: purchase orders (frmCGDD with the
''' supplier-selection picker frmGYSXD), stock-in notes (frmRKD with the arrival-note picker frmDHDXZ and the
''' line forms frmRKDNRA / frmRKDNRM), arrival notes (frmDHD) and payment notes (frmFKD).
''' </summary>
Public Class PurchaseTests

    ''' <summary>
    ''' Supplier written into every selection and payable these tests seed; saved orders, picked
    ''' lines and payables are checked to carry it back.
    ''' </summary>
    Private Const Supplier As String = "北京华建机械设备有限公司"

    ''' <summary>
    ''' Default form instances: while a form stays open, each read of Forms.frmCGDD and the like
    ''' returns the same object the menu click opened. After a form is closed, the next read makes a
    ''' new one, which the check tests rely on after f.Close().
    ''' </summary>
    Private Shared ReadOnly Property Forms As Global.RentalInventory.My.MyProject.MyForms
        Get
            Return Global.RentalInventory.My.MyProject.Forms
        End Get
    End Property

    ' ---- purchase orders (采购订单) ----

    <Fact>
    Public Sub NewPurchaseOrderIsSavedUnapproved()
        Ui.Run(Sub()
                ' NewOrder saves the order with the price typed in as 660000, which is the sum of
                ' the two selection lines (2 × 300000 + 1 × 60000).
                Dim f As frmCGDD = NewOrder(NewSelection())
                Assert.Equal({"记录已经成功添加"}, Ui.Messages)
                ' The order is found by the number the form generated and left in BHTextBox.
                Dim order As DataRow = TestDb.Query("SELECT * FROM CGDD WHERE BH = @p0", f.BHTextBox.Text).Rows(0)
                Assert.Equal("未审核", order("Status"))
                Assert.Equal("设备采购", order("LX"))
                Assert.Equal(Supplier, order("GYS"))
                Assert.Equal(660000D, CDec(order("Price")))
                Assert.Equal(1, f.CGDDDataGridView.RowCount)
            End Sub)
    End Sub

    <Fact>
    Public Sub PickingSupplierLinesMakesTheOrderLines()
        ' Walks the steps of NewOrder without saving, so the lines written by the pick alone can
        ' be examined.
        Ui.Run(Sub()
                Dim xz As String = NewSelection()
                Forms.frmMain.采购订单ToolStripMenuItem.PerformClick()
                Dim f As frmCGDD = Forms.frmCGDD
                ' Without a new second, this order could get the same time-based number as one
                ' made a moment earlier.
                NewSecond()
                f.ToolStripButton1.PerformClick()
                PickSelection(f, xz)
                ' Ordered by GYSXZID so the order of the ids matches the order of the CGDDNR lines
                ' read below.
                Dim ids = TestDb.Query("SELECT GYSXZID, XD FROM GYSXZ WHERE BH = @p0 ORDER BY GYSXZID", xz).Rows.Cast(Of DataRow)()
                Assert.All(ids, Sub(r) Assert.Equal("是", r("XD")))
                ' Each order line keeps the GYSXZID of the selection line it came from in its
                ' Descri column, one order line per picked line, in the same order.
                Assert.Equal(ids.Select(Function(r) r("GYSXZID").ToString()),
                             TestDb.Query("SELECT Descri FROM CGDDNR WHERE BH = @p0 ORDER BY CGDDNRID", f.BHTextBox.Text).Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString()))
                Assert.Equal(xz, f.DYSQDBHTextBox.Text)
                Assert.Equal(Supplier, f.GYSComboBox.Text)
                ' Cell 2 holds the item code; WJ001 comes before FD001 because NewSelection
                ' inserts them in that order.
                Assert.Equal({"WJ001", "FD001"}, f.CGDDNRDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(2).Value.ToString()))
            End Sub)
    End Sub

    <Fact>
    Public Sub CancellingANewOrderDropsItsLinesAndGivesThemBack()
        Ui.Run(Sub()
                Dim xz As String = NewSelection()
                Forms.frmMain.采购订单ToolStripMenuItem.PerformClick()
                Dim f As frmCGDD = Forms.frmCGDD
                NewSecond()
                f.ToolStripButton1.PerformClick()
                ' The number is captured before cancelling, because it is the only key left to
                ' prove that both the order and its lines are gone.
                Dim bh As String = f.BHTextBox.Text
                PickSelection(f, xz)
                ' Cancel must delete the lines the pick already wrote, delete the order row and
                ' set the selection lines' XD flag back from 是.
                f.Button2.PerformClick()
                Assert.Equal(0, Count("CGDDNR WHERE BH = @p0", bh))
                Assert.Equal(0, Count("CGDD WHERE BH = @p0", bh))
                Assert.Equal(0, Count("GYSXZ WHERE BH = @p0 AND XD = N'是'", xz))
                ' After a cancel the save button is hidden again.
                Assert.False(f.Button1.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditingAPurchaseOrderSavesIt()
        Ui.Run(Sub()
                Dim f As frmCGDD = NewOrder(NewSelection())
                ' Edit mode shows Button4, which saves changes to the existing order instead of
                ' adding a new one.
                f.ToolStripButton2.PerformClick()
                Assert.True(f.Button4.Visible)
                f.HTBHTextBox.Text = "HT-2024-88"
                f.PriceTextBox.Text = "650000"
                f.Button4.PerformClick()
                Assert.Equal("记录已经成功修改", Ui.Messages.Last())
                Dim order As DataRow = TestDb.Query("SELECT HTBH, Price FROM CGDD WHERE BH = @p0", f.BHTextBox.Text).Rows(0)
                Assert.Equal("HT-2024-88", order("HTBH"))
                Assert.Equal(650000D, CDec(order("Price")))
            End Sub)
    End Sub

    <Fact>
    Public Sub DeletingAPurchaseOrderGivesItsSelectionLinesBack()
        Ui.Run(Sub()
                Dim xz As String = NewSelection()
                Dim f As frmCGDD = NewOrder(xz)
                Dim bh As String = f.BHTextBox.Text
                ' Deleting asks for confirmation first; the test expects that question as the last
                ' text, then checks the order and its lines are gone.
                f.ToolStripButton8.PerformClick()
                Assert.Equal("您是否确定要删除该项记录", Ui.Messages.Last())
                Assert.Equal(0, Count("CGDD WHERE BH = @p0", bh))
                Assert.Equal(0, Count("CGDDNR WHERE BH = @p0", bh))
                ' Both selection lines come back as not ordered (XD 否) and keep their 审核 status,
                ' so they can be picked again.
                Assert.Equal(2, Count("GYSXZ WHERE BH = @p0 AND XD = N'否' AND Status = N'审核'", xz))
            End Sub)
    End Sub

    <Fact>
    Public Sub ApprovingAPurchaseOrderCreatesItsPayable()
        Ui.Run(Sub()
                Dim xz As String = NewSelection()
                Dim f As frmCGDD = NewOrder(xz)
                ' Approval creates a payable (YFD) under the number shown in YFDHTextBox, carrying
                ' the order number, price and supplier.
                f.ToolStripButton6.PerformClick()
                Assert.Equal("审核", TestDb.Scalar("SELECT Status FROM CGDD WHERE BH = @p0", f.BHTextBox.Text))
                Assert.Equal("审核", f.StatusTextBox.Text)
                Dim payable As DataRow = TestDb.Query("SELECT * FROM YFD WHERE BH = @p0", f.YFDHTextBox.Text).Rows(0)
                Assert.Equal(f.BHTextBox.Text, payable("CGDH"))
                Assert.Equal(660000D, CDec(payable("Price")))
                Assert.Equal(Supplier, payable("GYS"))
                ' Approving also moves both selection lines from 审核 to 已下单.
                Assert.Equal(2, Count("GYSXZ WHERE BH = @p0 AND Status = N'已下单'", xz))
            End Sub)
    End Sub

    <Fact>
    Public Sub RevokingAPurchaseOrderRemovesItsPayable()
        Ui.Run(Sub()
                Dim xz As String = NewSelection()
                Dim f As frmCGDD = NewOrder(xz)
                f.ToolStripButton6.PerformClick()
                ' Revoking asks for confirmation, turns the order back to 未审核, removes its payable
                ' and returns the selection lines to 审核.
                f.ToolStripButton7.PerformClick()
                Assert.Equal("您是否确定要撤销审核该项记录", Ui.Messages.Last())
                Assert.Equal("未审核", TestDb.Scalar("SELECT Status FROM CGDD WHERE BH = @p0", f.BHTextBox.Text))
                Assert.Equal(0, Count("YFD WHERE CGDH = @p0", f.BHTextBox.Text))
                Assert.Equal(2, Count("GYSXZ WHERE BH = @p0 AND Status = N'审核'", xz))
            End Sub)
    End Sub

    <Fact>
    Public Sub SearchingPurchaseOrdersByTypeShowsOnlyThatType()
        Ui.Run(Sub()
                ' Three unique values: a type and a department that match only the first seeded
                ' order, and a second order number to search for directly.
                Dim lx As String = "类型" & NewTag(), bh As String = "CGDD" & NewTag(), other As String = "CGDD" & NewTag()
                TestDb.Query("INSERT INTO CGDD (BH, DateOn, JHSJ, LX, BM, Status, Price) VALUES (@p0, GETDATE(), GETDATE(), @p1, @p2, N'未审核', 1), " &
                             "(@p3, GETDATE(), GETDATE(), N'设备采购', N'工程部', N'未审核', 1)", bh, lx, "采购部" & lx, other)
                Forms.frmMain.采购订单ToolStripMenuItem.PerformClick()
                Dim f As frmCGDD = Forms.frmCGDD
                f.TabControl1.SelectedTab = f.TabPage2
                ' Opening the list tab shows every CGDD row, so the grid count equals the table
                ' count.
                Assert.Equal(Count("CGDD"), f.CGDDDataGridView.RowCount)
                f.ToolStripComboBox1.SelectedItem = "采购类型"
                f.ToolStripTextBox1.Text = lx
                f.ToolStripButton5.PerformClick()
                Ui.Pump()
                Assert.Equal(1, f.CGDDDataGridView.RowCount)
                ' Cell 2 of the list grid is the purchase type column.
                Assert.Equal(lx, f.CGDDDataGridView.Rows(0).Cells(2).Value)
                Ui.Choose(f.ToolStripComboBox1, "采购订单号")
                f.ToolStripTextBox1.Text = other
                f.ToolStripButton5.PerformClick()
                ' Column reads cell 0, the order number, from every row, so exactly one row
                ' matching other is expected.
                Assert.Equal({other}, Column(f.CGDDDataGridView, 0))
                Ui.Choose(f.ToolStripComboBox1, "部门")
                f.ToolStripTextBox1.Text = "采购部" & lx
                f.ToolStripButton5.PerformClick()
                ' The department search matches only the first seeded order, whose department is
                ' built from the same tag.
                Assert.Equal({bh}, Column(f.CGDDDataGridView, 0))
                Ui.Choose(f.ToolStripComboBox1, "订购时间")
                f.ToolStripTextBox1.Text = "昨天"
                f.ToolStripButton5.PerformClick()
                ' A text that does not parse as a date gives this message, trailing space
                ' included, and it is the only text expected from the whole test.
                Assert.Equal({"时间格式错误 "}, Ui.Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub PrintingPurchaseOrdersShowsThemInAPreview()
        Ui.Run(Sub()
                ' At least one order row is seeded so the printed grid is not empty.
                TestDb.Query("INSERT INTO CGDD (BH, DateOn, JHSJ, LX, Status, Price) VALUES (@p0, GETDATE(), GETDATE(), N'设备采购', N'未审核', 1)", "CGDD" & NewTag())
                Forms.frmMain.采购订单ToolStripMenuItem.PerformClick()
                ' The name checked is the PrintDocument's DocumentName as set by the toolbar print
                ' button.
                Assert.Equal("采购订单明细表", Preview(Sub() Forms.frmCGDD.ToolStripButton3.PerformClick()))
            End Sub)
    End Sub

    <Fact>
    Public Sub PurchaseOrderChecks()
        Ui.Run(Sub()
                Forms.frmMain.采购订单ToolStripMenuItem.PerformClick()
                Dim f As frmCGDD = Forms.frmCGDD
                f.ToolStripButton1.PerformClick()
                ' An empty number is refused first with 订单编号不能为空; a new order is then started so
                ' the next save has a number again.
                f.BHTextBox.Text = ""
                f.Button1.PerformClick()
                f.ToolStripButton1.PerformClick()
                f.Button1.PerformClick()
                f.LXComboBox.Text = "设备采购"
                f.GYSComboBox.Text = Supplier
                f.EmployeeComboBox.Text = "张伟"
                f.BMComboBox.Text = "采购部"
                ' Typing "abc" and leaving the box sets the error provider text. The save after it
                ' gives 类型错误 as the third message.
                TypeAndLeave(f.PriceTextBox, "abc")
                f.Button1.PerformClick()
                Assert.Equal("请输入数字", f.ErrorProvider1.GetError(f.PriceTextBox))
                f.Close()
                Ui.Pump()
                ' From here on the messages follow in this order: revoke on an unapproved order
                ' (该单未审核。), the approval question, a second approval (该单已经审核。), then delete and
                ' edit on an approved order, which are both refused.
                f = NewOrder(NewSelection())
                f.ToolStripButton7.PerformClick()
                f.ToolStripButton6.PerformClick()
                f.ToolStripButton6.PerformClick()
                f.ToolStripButton8.PerformClick()
                f.ToolStripButton2.PerformClick()
                Assert.Equal({"订单编号不能为空", "采购类型不能为空", "类型错误", "记录已经成功添加", "该单未审核。", "您是否确定要审核该项记录",
                              "该单已经审核。", "该单已经审核，删除无法进行。", "该单已经审核，修改无法进行。"}, Ui.Messages)
                ' Only the one order from NewOrder exists under that number, so none of the
                ' refused actions added or removed a row.
                Assert.Equal(1, Count("CGDD WHERE BH = @p0", f.BHTextBox.Text))
            End Sub)
    End Sub

    <Fact>
    Public Sub AnOrderTheDatabaseRefusesIsNotShownAsSaved()
        Ui.Run(Sub()
                Forms.frmMain.采购订单ToolStripMenuItem.PerformClick()
                Dim f As frmCGDD = Forms.frmCGDD
                NewSecond()
                f.ToolStripButton1.PerformClick()
                f.LXComboBox.Text = "设备采购"
                f.GYSComboBox.Text = Supplier
                f.EmployeeComboBox.Text = "张伟"
                f.BMComboBox.Text = "采购部"
                f.PriceTextBox.Text = "660000"
                ' With CGDD renamed away the insert fails. The single message is the error, and
                ' Button1 stays visible so the user can save again.
                TestDb.WithoutTable("CGDD", Sub() f.Button1.PerformClick())
                Assert.Equal(1, Ui.Messages.Count)
                Assert.True(f.Button1.Visible)
                ' Saving once more with the table back in place succeeds, which is why the second
                ' message is 记录已经成功添加.
                f.Button1.PerformClick()
                f.ToolStripButton2.PerformClick()
                f.PriceTextBox.Text = "650000"
                ' The edit save fails the same way: a third message, Button4 still visible, and
                ' the stored price still 660000, not 650000.
                TestDb.WithoutTable("CGDD", Sub() f.Button4.PerformClick())
                Assert.Equal("记录已经成功添加", Ui.Messages(1))
                Assert.Equal(3, Ui.Messages.Count)
                Assert.True(f.Button4.Visible)
                Assert.Equal(660000D, CDec(TestDb.Scalar("SELECT Price FROM CGDD WHERE BH = @p0", f.BHTextBox.Text)))
            End Sub)
    End Sub

    ''' <summary>In the small hours (05:mm:ss) the hour has one digit: the numbers still read as yyyyMMddHHmmss.</summary>
    <Fact>
    Public Sub NewOrderAndNoteNumbersAreTheTimeToTheSecond()
        Ui.Run(Sub()
                AtFiveInTheMorning(Sub()
                                       Forms.frmMain.采购订单ToolStripMenuItem.PerformClick()
                                       Forms.frmMain.入库单ToolStripMenuItem.PerformClick()
                                       ' One second back, because the numbers are cut to whole
                                       ' seconds. A number made in the same second as this Now
                                       ' parses to a time at or after it; for example, Now
                                       ' 05:12:30.700 gives a lower bound of 05:12:29.700, while
                                       ' the number reads 05:12:30.
                                       Dim before As Date = Now.AddSeconds(-1)
                                       Forms.frmCGDD.ToolStripButton1.PerformClick()
                                       Forms.frmRKD.ToolStripButton1.PerformClick()
                                       Dim bh As String = Forms.frmCGDD.BHTextBox.Text
                                       ' Both numbers share their digits; the order number has a
                                       ' four-letter prefix (CGDD) and the payable number has YFD
                                       ' in its place.
                                       Assert.Equal("YFD" & bh.Substring(4), Forms.frmCGDD.YFDHTextBox.Text)
                                       ' The stock-in number has a three-letter prefix (RKD),
                                       ' hence Substring(3).
                                       For Each number In {bh.Substring(4), Forms.frmRKD.BHTextBox.Text.Substring(3)}
                                           Assert.InRange(Date.ParseExact(number, "yyyyMMddHHmmss", Globalization.CultureInfo.InvariantCulture), before, Now)
                                       Next
                                   End Sub)
            End Sub)
    End Sub

    ' ---- stock-in notes (入库单) ----

    <Fact>
    Public Sub NewStockInNoteIsSavedAndTakesItsArrivalNote()
        Ui.Run(Sub()
                Dim dhd As String = NewArrivalNote()
                ' NewNote picks this arrival note and saves, so the note takes the arrival note's
                ' warehouse and the arrival note's status becomes 入库.
                Dim f As frmRKD = NewNote(dhd)
                Assert.Equal({"记录已经成功添加"}, Ui.Messages)
                Dim note As DataRow = TestDb.Query("SELECT * FROM RKD WHERE BH = @p0", f.BHTextBox.Text).Rows(0)
                Assert.Equal(dhd, note("DHD"))
                Assert.Equal("未审核", note("Status"))
                Assert.Equal("二号仓库", note("CK"))
                Assert.Equal("入库", TestDb.Scalar("SELECT Status FROM DHD WHERE BH = @p0", dhd))
                Assert.Equal(1, f.RKDDataGridView.RowCount)
            End Sub)
    End Sub

    <Fact>
    Public Sub PickingAnArrivalNoteFillsTheNote()
        Ui.Run(Sub()
                Dim dhd As String = NewArrivalNote()
                Dim taken As String = NewArrivalNote()
                ' An arrival note already used (status 入库) must not appear in the picker.
                TestDb.Query("UPDATE DHD SET Status = N'入库' WHERE BH = @p0", taken)
                Forms.frmMain.入库单ToolStripMenuItem.PerformClick()
                Dim f As frmRKD = Forms.frmRKD
                f.ToolStripButton1.PerformClick()
                Dim listed As New List(Of String)
                ' Registered before the Button5 click that opens frmDHDXZ; it records every listed
                ' number, then picks dhd and confirms.
                Ui.WhenShown("frmDHDXZ", Sub(x As frmDHDXZ)
                                             listed.AddRange(x.DHDDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value.ToString()))
                                             SelectRow(x.DHDDataGridView, dhd)
                                             x.Button1.PerformClick()
                                         End Sub)
                f.Button5.PerformClick()
                Assert.Contains(dhd, listed)
                Assert.DoesNotContain(taken, listed)
                Assert.Equal(dhd, f.DHDTextBox.Text)
                ' Supplier and warehouse are copied from the picked arrival note, which is a copy
                ' of the seeded DHD2024002.
                Assert.Equal("上海恒通工程机械有限公司", f.GYSComboBox.Text)
                Assert.Equal("二号仓库", f.CKComboBox.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub CancellingANewStockInNoteDropsItsLines()
        Ui.Run(Sub()
                Forms.frmMain.入库单ToolStripMenuItem.PerformClick()
                Dim f As frmRKD = Forms.frmRKD
                NewSecond()
                f.ToolStripButton1.PerformClick()
                Dim bh As String = f.BHTextBox.Text
                ' A line is written to RKDNR as soon as it is added, even before the note itself
                ' is saved.
                AddLine(f, "2", "300000")
                Assert.Equal(1, Count("RKDNR WHERE BH = @p0", bh))
                ' Cancel must remove that line as well as the note row.
                f.Button2.PerformClick()
                Assert.Equal(0, Count("RKDNR WHERE BH = @p0", bh))
                Assert.Equal(0, Count("RKD WHERE BH = @p0", bh))
            End Sub)
    End Sub

    <Fact>
    Public Sub AddingALineShowsItInTheNote()
        Ui.Run(Sub()
                Dim f As frmRKD = NewNote(NewArrivalNote())
                ' AddLine always takes the first product in the line form, WJ001, so code, name,
                ' spec and unit come from that product.
                AddLine(f, "2", "300000")
                Assert.Equal("记录已经成功添加", Ui.Messages.Last())
                Dim line As DataRow = TestDb.Query("SELECT * FROM RKDNR WHERE BH = @p0", f.BHTextBox.Text).Rows(0)
                Assert.Equal({"WJ001", "小型挖掘机", "SY60C", "台", "到货完好"}, {line("BM"), line("MC"), line("GuiG"), line("JLDW"), line("Descri")})
                Assert.Equal(2D, CDec(line("SL")))
                Assert.Equal(300000D, CDec(line("Price")))
                Assert.Equal(1, f.RKDNRDataGridView.RowCount)
                Assert.Equal("WJ001", f.RKDNRDataGridView.Rows(0).Cells(2).Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditingALineSavesIt()
        Ui.Run(Sub()
                Dim f As frmRKD = NewNote(NewArrivalNote())
                AddLine(f, "2", "300000")
                ' The current cell picks which line the edit button opens in frmRKDNRM.
                f.RKDNRDataGridView.CurrentCell = f.RKDNRDataGridView.Rows(0).Cells(1)
                f.ToolStripButton10.PerformClick()
                Dim m As frmRKDNRM = Forms.frmRKDNRM
                Assert.Equal("WJ001", m.BMTextBox.Text)
                Assert.Equal(2D, CDec(m.SLTextBox.Text))
                ' Clicking row 1 switches the line to the second product, FD001, before the
                ' quantity is changed to 3.
                ClickRow(m.HWXX1DataGridView, 1)
                m.SLTextBox.Text = "3"
                m.Button1.PerformClick()
                Assert.Equal("记录已经成功修改", Ui.Messages.Last())
                Dim line As DataRow = TestDb.Query("SELECT BM, SL FROM RKDNR WHERE BH = @p0", f.BHTextBox.Text).Rows(0)
                Assert.Equal("FD001", line("BM"))
                Assert.Equal(3D, CDec(line("SL")))
                Assert.Equal("FD001", f.RKDNRDataGridView.Rows(0).Cells(2).Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeletingALineRemovesIt()
        Ui.Run(Sub()
                Dim f As frmRKD = NewNote(NewArrivalNote())
                AddLine(f, "2", "300000")
                AddLine(f, "1", "300000")
                f.RKDNRDataGridView.CurrentCell = f.RKDNRDataGridView.Rows(1).Cells(1)
                ' RKDNRID of the first line, the one that must survive deleting the current second
                ' line.
                Dim kept As Integer = CInt(f.RKDNRDataGridView.Rows(0).Cells(0).Value)
                f.ToolStripButton14.PerformClick()
                Assert.Equal("您是否确定要删除该项记录", Ui.Messages.Last())
                Assert.Equal(kept, CInt(TestDb.Scalar("SELECT RKDNRID FROM RKDNR WHERE BH = @p0", f.BHTextBox.Text)))
                Assert.Equal(1, Count("RKDNR WHERE BH = @p0", f.BHTextBox.Text))
                Assert.Equal(1, f.RKDNRDataGridView.RowCount)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditingAStockInNoteSavesIt()
        Ui.Run(Sub()
                Dim f As frmRKD = NewNote(NewArrivalNote())
                ' Edit mode; Button3 saves the changes to the note.
                f.ToolStripButton2.PerformClick()
                f.LXComboBox.Text = "直接入库"
                f.DescriTextBox.Text = "分两次入库"
                f.Button3.PerformClick()
                Assert.Equal("记录已经成功修改", Ui.Messages.Last())
                Dim note As DataRow = TestDb.Query("SELECT LX, Descri FROM RKD WHERE BH = @p0", f.BHTextBox.Text).Rows(0)
                Assert.Equal({"直接入库", "分两次入库"}, {note("LX"), note("Descri")})
            End Sub)
    End Sub

    <Fact>
    Public Sub DeletingAStockInNoteFreesItsArrivalNote()
        Ui.Run(Sub()
                Dim dhd As String = NewArrivalNote()
                Dim f As frmRKD = NewNote(dhd)
                Dim bh As String = f.BHTextBox.Text
                AddLine(f, "2", "300000")
                ' Deleting the note removes its lines and sets its arrival note back from 入库 to
                ' 审核, so the arrival note can be picked again.
                f.ToolStripButton8.PerformClick()
                Assert.Equal(0, Count("RKD WHERE BH = @p0", bh))
                Assert.Equal(0, Count("RKDNR WHERE BH = @p0", bh))
                Assert.Equal("审核", TestDb.Scalar("SELECT Status FROM DHD WHERE BH = @p0", dhd))
            End Sub)
    End Sub

    <Fact>
    Public Sub ApprovingAStockInNotePutsItsLinesInStock()
        Ui.Run(Sub()
                Dim f As frmRKD = NewNote(NewArrivalNote())
                AddLine(f, "2", "300000")
                f.ToolStripButton6.PerformClick()
                Dim bh As String = f.BHTextBox.Text
                Assert.Equal("审核", TestDb.Scalar("SELECT Status FROM RKD WHERE BH = @p0", bh))
                Assert.Equal("审核", f.StatusTextBox.Text)
                ' The stock row is keyed by the note number; JE is quantity × price, 2 × 300000 =
                ' 600000.
                Dim stock As DataRow = TestDb.Query("SELECT BM, SL, Price, JE, CK FROM DQKC WHERE BH = @p0", bh).Rows(0)
                Assert.Equal({"WJ001", "二号仓库"}, {stock("BM"), stock("CK")})
                Assert.Equal(2D, CDec(stock("SL")))
                Assert.Equal(600000D, CDec(stock("JE")))
                ' Approval also writes a stock record (KCZ) of type 采购入库 with a KCZNR line per
                ' item.
                Assert.Equal("采购入库", TestDb.Scalar("SELECT LX FROM KCZ WHERE BH = @p0", bh))
                Assert.Equal(2D, CDec(TestDb.Scalar("SELECT SL FROM KCZNR WHERE BH = @p0 AND BM = N'WJ001'", bh)))
            End Sub)
    End Sub

    <Fact>
    Public Sub RevokingAStockInNoteTakesItsLinesOutOfStock()
        Ui.Run(Sub()
                Dim dhd As String = NewArrivalNote()
                Dim f As frmRKD = NewNote(dhd)
                AddLine(f, "2", "300000")
                f.ToolStripButton6.PerformClick()
                f.ToolStripButton7.PerformClick()
                Dim bh As String = f.BHTextBox.Text
                Assert.Equal("未审核", TestDb.Scalar("SELECT Status FROM RKD WHERE BH = @p0", bh))
                Assert.Equal("审核", TestDb.Scalar("SELECT Status FROM DHD WHERE BH = @p0", dhd))
                ' All three stock tables must lose their rows for this note, so their summed count
                ' is 0, while the note's own line stays.
                Assert.Equal(0, TestDb.Scalar("SELECT (SELECT COUNT(*) FROM DQKC WHERE BH = @p0) + (SELECT COUNT(*) FROM KCZ WHERE BH = @p0) + (SELECT COUNT(*) FROM KCZNR WHERE BH = @p0)", bh))
                Assert.Equal(1, Count("RKDNR WHERE BH = @p0", bh))
            End Sub)
    End Sub

    <Fact>
    Public Sub SearchingStockInNotesByNumberShowsThatNote()
        Ui.Run(Sub()
                Dim bh As String = "RKD" & NewTag(), other As String = "RKD" & NewTag(), bm As String = "部门" & NewTag()
                TestDb.Query("INSERT INTO RKD (BH, DateOn, LX, BM, Status) VALUES (@p0, GETDATE(), N'直接入库', N'工程部', N'未审核'), (@p1, GETDATE(), N'直接入库', @p2, N'未审核')", bh, other, bm)
                Forms.frmMain.入库单ToolStripMenuItem.PerformClick()
                Dim f As frmRKD = Forms.frmRKD
                f.TabControl1.SelectedTab = f.TabPage2
                ' The list tab first shows every RKD row.
                Assert.Equal(Count("RKD"), f.RKDDataGridView.RowCount)
                f.ToolStripComboBox1.SelectedItem = "入库单编号"
                f.ToolStripTextBox1.Text = bh
                f.ToolStripButton5.PerformClick()
                Assert.Equal(1, f.RKDDataGridView.RowCount)
                ' A search by number also fills the detail boxes with the note it found.
                Assert.Equal(bh, f.BHTextBox.Text)
                Ui.Choose(f.ToolStripComboBox1, "申请部门")
                f.ToolStripTextBox1.Text = bm
                f.ToolStripButton5.PerformClick()
                ' Cell 1 of this grid is the note number, unlike cell 0 in the order grid.
                Assert.Equal({other}, Column(f.RKDDataGridView, 1))
            End Sub)
    End Sub

    <Fact>
    Public Sub PrintingStockInNotesShowsThemInAPreview()
        Ui.Run(Sub()
                TestDb.Query("INSERT INTO RKD (BH, DateOn, LX, Status) VALUES (@p0, GETDATE(), N'直接入库', N'未审核')", "RKD" & NewTag())
                Forms.frmMain.入库单ToolStripMenuItem.PerformClick()
                ' The preview's document name is the title of the stock-in list.
                Assert.Equal("入库单明细表", Preview(Sub() Forms.frmRKD.ToolStripButton3.PerformClick()))
            End Sub)
    End Sub

    <Fact>
    Public Sub StockInNoteChecks()
        Ui.Run(Sub()
                Forms.frmMain.入库单ToolStripMenuItem.PerformClick()
                Dim f As frmRKD = Forms.frmRKD
                f.ToolStripButton1.PerformClick()
                ' A save with no type gives 入库类型不能为空, and the form is closed so NewNote starts on
                ' a new instance.
                f.Button1.PerformClick()
                f.Close()
                Ui.Pump()
                f = NewNote(NewArrivalNote())
                ' With no lines yet, editing and deleting a line are refused (内容为空！ and
                ' 内容为空！删除无法进行。).
                f.ToolStripButton10.PerformClick()
                f.ToolStripButton14.PerformClick()
                f.ToolStripButton4.PerformClick()
                Dim a As frmRKDNRA = Forms.frmRKDNRA
                ' Saving a line with no product picked gives 编码不能为空！, and a non-numeric quantity
                ' gives 类型错误, so no line is stored.
                a.Button1.PerformClick()
                ClickRow(a.HWXX1DataGridView, 0)
                a.SLTextBox.Text = "两台"
                a.PriceTextBox.Text = "300000"
                a.Button1.PerformClick()
                a.Close()
                ' Revoke before approval, approve, approve again, then delete and add-line on the
                ' approved note; the last two give the same refusal.
                f.ToolStripButton7.PerformClick()
                f.ToolStripButton6.PerformClick()
                f.ToolStripButton6.PerformClick()
                f.ToolStripButton8.PerformClick()
                f.ToolStripButton4.PerformClick()
                Assert.Equal({"入库类型不能为空", "记录已经成功添加", "内容为空！", "内容为空！删除无法进行。", "编码不能为空！", "类型错误", "该单未审核。",
                              "您是否确定要审核该项记录", "该单已经审核。", "该单已经审核，如需修改请先撤销审核。", "该单已经审核，如需修改请先撤销审核。"}, Ui.Messages)
                Assert.Equal(1, Count("RKD WHERE BH = @p0", f.BHTextBox.Text))
                ' The refused line never reached RKDNR.
                Assert.Equal(0, Count("RKDNR WHERE BH = @p0", f.BHTextBox.Text))
            End Sub)
    End Sub

    <Fact>
    Public Sub ANoteTheDatabaseRefusesIsNotShownAsSavedAndLeavesItsArrivalNoteFree()
        Ui.Run(Sub()
                Dim dhd As String = NewArrivalNote()
                ' The note's save runs with RKD renamed away, so it fails after the arrival note
                ' was picked.
                Dim f As frmRKD = NewNote(dhd, "RKD")
                Assert.Equal(1, Ui.Messages.Count)
                Assert.True(f.Button1.Visible)
                ' A failed save must leave the arrival note at 审核, not 入库.
                Assert.Equal("审核", TestDb.Scalar("SELECT Status FROM DHD WHERE BH = @p0", dhd))
                f.Button1.PerformClick()
                f.ToolStripButton2.PerformClick()
                f.LXComboBox.Text = "直接入库"
                ' The edit's save fails too, so the stored type stays 采购入库, not 直接入库.
                TestDb.WithoutTable("RKD", Sub() f.Button3.PerformClick())
                Assert.Equal("记录已经成功添加", Ui.Messages(1))
                Assert.Equal(3, Ui.Messages.Count)
                Assert.True(f.Button3.Visible)
                Assert.Equal("采购入库", TestDb.Scalar("SELECT LX FROM RKD WHERE BH = @p0", f.BHTextBox.Text))
            End Sub)
    End Sub

    <Fact>
    Public Sub ApprovingANoteWhoseLineHasNoSpecUnitOrRemark()
        Ui.Run(Sub()
                Dim f As frmRKD = NewNote(NewArrivalNote())
                AddLine(f, "2", "300000")
                ' The columns are cleared straight in the table to check that approval copes with
                ' NULL spec, unit and remark.
                TestDb.Query("UPDATE RKDNR SET GuiG = NULL, JLDW = NULL, Descri = NULL WHERE BH = @p0", f.BHTextBox.Text)
                f.Button5.Focus()
                Ui.Pump()
                f.ToolStripButton6.PerformClick()
                Assert.Equal("审核", TestDb.Scalar("SELECT Status FROM RKD WHERE BH = @p0", f.BHTextBox.Text))
                ' Approval still goes through and puts the quantity of 2 into KCZNR.
                Assert.Equal(2D, CDec(TestDb.Scalar("SELECT SL FROM KCZNR WHERE BH = @p0", f.BHTextBox.Text)))
            End Sub)
    End Sub

    ' ---- arrival notes (到货单) and payment notes (付款单) ----

    <Fact>
    Public Sub ArrivalNotesShowTheirDataAndTheSaveItemSavesThem()
        Ui.Run(Sub()
                Dim dhd As String = NewArrivalNote()
                Forms.frmMain.到货单ToolStripMenuItem.PerformClick()
                Dim f As frmDHD = Forms.frmDHD
                f.TabControl1.SelectedTab = f.TabPage2
                ' Both grids of the form list every row of their tables.
                Assert.Equal(Count("DHD"), f.DHDDataGridView.RowCount)
                Assert.Equal(Count("DHDNR"), f.DHDNRDataGridView.RowCount)
                SelectRow(f.DHDDataGridView, dhd)
                f.TabControl1.SelectedTab = f.TabPage1
                ' Selecting the row on the list tab drives the detail boxes on the first tab.
                Assert.Equal({dhd, "上海恒通工程机械有限公司", "审核"}, {f.BHTextBox.Text, f.GYSComboBox.Text, f.StatusTextBox.Text})
                ' The value has to pass validation before the navigator's save item writes it
                ' back.
                TypeAndLeave(f.JHRTextBox, "钱亮")
                f.DHDBindingNavigatorSaveItem.PerformClick()
                Assert.Equal("钱亮", TestDb.Scalar("SELECT JHR FROM DHD WHERE BH = @p0", dhd))
            End Sub)
    End Sub

    <Fact>
    Public Sub PaymentNotesShowThePayablesAndTheNotes()
        Ui.Run(Sub()
                Dim tag As String = NewTag()
                ' One payable plus two payment notes under the same tag, one for each supplier,
                ' and a payment line linking the first note to the payable.
                TestDb.Query("INSERT INTO YFD (BH, CGDH, DateOn, Price, GYS, Status) VALUES (@p0, @p1, GETDATE(), 5000, @p2, N'未付款')", "YFD" & tag, "CGDD" & tag, Supplier)
                TestDb.Query("INSERT INTO FKD (BH, GLDD, DateOn, GYS, SFJE, Status) VALUES (@p0, @p1, '2026-03-05', @p2, 5000, N'未审核'), " &
                             "(@p3, @p1, '2026-04-06', N'上海恒通工程机械有限公司', 1200, N'审核')", "FKD" & tag, "CGDD" & tag, Supplier, "FKD2" & tag)
                TestDb.Query("INSERT INTO FKDNR (BH, DYBH, Price, Status) VALUES (@p0, @p1, 5000, N'未审核')", "FKD" & tag, "YFD" & tag)
                Forms.frmMain.付款单ToolStripMenuItem.PerformClick()
                Dim f As frmFKD = Forms.frmFKD
                f.TabControl1.SelectedTab = f.TabPage2
                ' Column returns a list, so Contains sees the whole grid as it was when read.
                Assert.Contains("YFD" & tag, Column(f.YFDDataGridView, 0))
                Assert.Contains("FKD" & tag, Column(f.FKDDataGridView, 0))
                Assert.Contains("YFD" & tag, Column(f.FKDNRDataGridView, 1))
                ' Expr1TextBox shows the total of SFJE over every FKD row, not just the two seeded
                ' here.
                Assert.Equal(CDec(TestDb.Scalar("SELECT SUM(SFJE) FROM FKD")), CDec(f.Expr1TextBox.Text))
                f.TabControl1.SelectedTab = f.TabPage1
                ' The first shown note is checked field by field; the amount is rounded to a whole
                ' number and the date written as yyyy-MM-dd so the comparison does not depend on
                ' culture.
                Assert.Equal({"FKD" & tag, Supplier, "未审核", "5000", "2026-03-05"}, {f.BHTextBox.Text, f.GYSComboBox.Text, f.StatusTextBox.Text, CDec(f.SFJETextBox.Text).ToString("0"), f.DateOnDateTimePicker.Value.ToString("yyyy-MM-dd")})
                f.BindingNavigatorMoveNextItem.PerformClick()
                ' Moving to the next record is expected to show the second seeded note.
                Assert.Equal({"FKD2" & tag, "上海恒通工程机械有限公司", "审核", "1200", "2026-04-06"}, {f.BHTextBox.Text, f.GYSComboBox.Text, f.StatusTextBox.Text, CDec(f.SFJETextBox.Text).ToString("0"), f.DateOnDateTimePicker.Value.ToString("yyyy-MM-dd")})
            End Sub)
    End Sub

    ' ---- helpers ----

    Private Shared Function NewTag() As String
        ' Ten hexadecimal characters of a new GUID keep each test's numbers apart from every other
        ' row.
        Return Guid.NewGuid().ToString("N").Substring(0, 10)
    End Function

    ''' <summary>Waits for the next second: order and note numbers are made from the time to the second.</summary>
    Private Shared Sub NewSecond()
        ' Polls until the clock's second changes; a call at 12:00:07.950 returns once the second
        ' reads 8.
        Dim second As Integer = Now.Second
        While Now.Second = second
            Ui.Pump(20)
        End While
    End Sub

    ''' <summary>Runs action with the clock's time zone set so that the local time is between 05:00 and 06:00.</summary>
    Private Shared Sub AtFiveInTheMorning(ByVal action As Action)
        Dim zone As String = Environment.GetEnvironmentVariable("TZ")
        ' Offset in hours that puts local time at 05. At UTC 20 it is (29 − 20) Mod 24 = 9, giving
        ' 29 → 05. At UTC 3 it is 26 Mod 24 = 2.
        Dim offset As Integer = (29 - Date.UtcNow.Hour) Mod 24
        ' Values above 14 are turned negative so the zone exists: at UTC 10, 19 becomes −5 and 10
        ' − 5 = 05. Offsets therefore range from −9 to 14.
        If offset > 14 Then offset -= 24
        ' Etc/GMT names carry the opposite sign, so an offset of +9 is written Etc/GMT-9 and −5 is
        ' written Etc/GMT+5.
        Environment.SetEnvironmentVariable("TZ", "Etc/GMT" & If(offset > 0, "-", "+") & Math.Abs(offset))
        ' The cached local zone is dropped so the next use of Now reads the new TZ; the Finally
        ' block restores the old value and clears the cache again.
        TimeZoneInfo.ClearCachedData()
        Try
            action()
        Finally
            Environment.SetEnvironmentVariable("TZ", zone)
            TimeZoneInfo.ClearCachedData()
        End Try
    End Sub

    ''' <summary>A new approved supplier selection with two lines not yet ordered; returns its number.</summary>
    Private Shared Function NewSelection() As String
        Dim xz As String = "XZ" & NewTag()
        ' Both lines share the number xz and are approved and not yet ordered (XD 否); their totals
        ' 600000 and 60000 add up to the 660000 used for orders.
        TestDb.Query("INSERT INTO GYSXZ (BH, DateOn, GYS, Address, Phone, BM, MC, SL, Price, GuiG, JLDW, Status, XD, Descri) VALUES " &
                     "(@p0, GETDATE(), @p1, N'北京市丰台区', N'010-63701234', N'WJ001', N'小型挖掘机', 2, 300000, N'SY60C', N'台', N'审核', N'否', N''), " &
                     "(@p0, GETDATE(), @p1, N'北京市丰台区', N'010-63701234', N'FD001', N'柴油发电机', 1, 60000, N'50kW', N'台', N'审核', N'否', N'')", xz, Supplier)
        Return xz
    End Function

    ''' <summary>Chooses the lines of selection xz in frmGYSXD (opened by 选择).</summary>
    Private Shared Sub PickSelection(ByVal f As frmCGDD, ByVal xz As String)
        ' Button5 opens the picker frmGYSXD.
        f.Button5.PerformClick()
        Dim picker As frmGYSXD = Forms.frmGYSXD
        picker.GYSXZDataGridView.ClearSelection()
        For Each row As DataGridViewRow In picker.GYSXZDataGridView.Rows
            ' Only rows whose cell 1 equals xz stay selected, so exactly the two lines of this
            ' selection are confirmed.
            row.Selected = row.Cells(1).Value.ToString() = xz
        Next
        picker.Button1.PerformClick()
        ' Back on frmCGDD the focus returns to Button5, which reloads the lines (no window manager here to do it).
        f.Button5.Focus()
        Ui.Pump()
    End Sub

    ''' <summary>Opens 采购订单 from the main menu and saves a new order of the lines of selection xz.</summary>
    Private Shared Function NewOrder(ByVal xz As String) As frmCGDD
        Forms.frmMain.采购订单ToolStripMenuItem.PerformClick()
        Dim f As frmCGDD = Forms.frmCGDD
        ' A new second keeps this order's time-based number apart from any order made just before.
        NewSecond()
        f.ToolStripButton1.PerformClick()
        PickSelection(f, xz)
        f.LXComboBox.Text = "设备采购"
        f.CKComboBox.Text = "一号仓库"
        f.EmployeeComboBox.Text = "张伟"
        f.BMComboBox.Text = "采购部"
        f.ZFFSComboBox.Text = "银行转账"
        f.PriceTextBox.Text = "660000"
        ' Button1 is the save; the order is saved with both picked lines.
        f.Button1.PerformClick()
        Return f
    End Function

    ''' <summary>A new approved arrival note (a copy of the seeded DHD2024002), free for a stock-in note; returns its number.</summary>
    Private Shared Function NewArrivalNote() As String
        Dim dhd As String = "DHD" & NewTag()
        ' The new row gets its own number and status 审核 but otherwise copies the seeded note, so
        ' it carries the same supplier and warehouse.
        TestDb.Query("INSERT INTO DHD (BH, DDBH, DaetOn, CGLX, CK, GYS, JHFS, JHSJ, JHR, JHAddress, Phone, FKYD, SFKP, FPLX, JKFS, ZFFS, YFJS, YunFei, WLGS, WLLXR, WLPhone, Price, JBR, BM, Status, Descri) " &
                     "SELECT @p0, DDBH, DaetOn, CGLX, CK, GYS, JHFS, JHSJ, JHR, JHAddress, Phone, FKYD, SFKP, FPLX, JKFS, ZFFS, YFJS, YunFei, WLGS, WLLXR, WLPhone, Price, JBR, BM, N'审核', Descri FROM DHD WHERE BH = N'DHD2024002'", dhd)
        Return dhd
    End Function

    ''' <summary>Opens 入库单 from the main menu and saves a new note of arrival note dhd (picked with 选择),
    ''' with the table refusedBy, when given, renamed away while it saves.</summary>
    Private Shared Function NewNote(ByVal dhd As String, Optional ByVal refusedBy As String = Nothing) As frmRKD
        Forms.frmMain.入库单ToolStripMenuItem.PerformClick()
        Dim f As frmRKD = Forms.frmRKD
        NewSecond()
        f.ToolStripButton1.PerformClick()
        ' The handler is set up before the Button5 click so it can pick dhd as soon as frmDHDXZ
        ' appears.
        Ui.WhenShown("frmDHDXZ", Sub(x As frmDHDXZ)
                                     SelectRow(x.DHDDataGridView, dhd)
                                     x.Button1.PerformClick()
                                 End Sub)
        f.Button5.PerformClick()
        f.LXComboBox.Text = "采购入库"
        f.JBRComboBox.Text = "李娜"
        f.BMComboBox.Text = "仓储部"
        ' With refusedBy given, the save runs while that table is renamed away, which makes it
        ' fail.
        If refusedBy Is Nothing Then
            f.Button1.PerformClick()
        Else
            TestDb.WithoutTable(refusedBy, Sub() f.Button1.PerformClick())
        End If
        Return f
    End Function

    ''' <summary>Adds a line of the first product (WJ001) through the line form frmRKDNRA.</summary>
    Private Shared Sub AddLine(ByVal f As frmRKD, ByVal sl As String, ByVal price As String)
        f.ToolStripButton4.PerformClick()
        Dim a As frmRKDNRA = Forms.frmRKDNRA
        ' Row 0 of the product grid is WJ001; the click lets the form take that product.
        ClickRow(a.HWXX1DataGridView, 0)
        a.SLTextBox.Text = sl
        a.PriceTextBox.Text = price
        a.DescriTextBox.Text = "到货完好"
        a.Button1.PerformClick()
        Ui.Pump()
    End Sub

    ''' <summary>The user types text into box and leaves it, which validates it (raised here: the X focus is not reliable).</summary>
    Private Shared Sub TypeAndLeave(ByVal box As Control, ByVal text As String)
        box.Text = text
        ' Validating runs before Validated, as it does when focus leaves a control.
        Raise(box, "OnValidating", New ComponentModel.CancelEventArgs())
        Raise(box, "OnValidated", EventArgs.Empty)
    End Sub

    Private Shared Sub Raise(ByVal control As Control, ByVal method As String, ByVal e As EventArgs)
        ' These are protected members of Control, so they can only be reached through reflection.
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {e})
    End Sub

    ''' <summary>Makes the row whose first cell is value the current row, as a click on it does.</summary>
    Private Shared Sub SelectRow(ByVal grid As DataGridView, ByVal value As String)
        ' First throws if no row has that value in its first cell, failing the test early.
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(0).Value.ToString() = value).Cells(0)
    End Sub

    ''' <summary>Clicks a row of the grid (the forms handle the grid's Click).</summary>
    Private Shared Sub ClickRow(ByVal grid As DataGridView, ByVal index As Integer)
        grid.CurrentCell = grid.Rows(index).Cells(0)
        ' Setting CurrentCell alone does not raise Click, so OnClick is raised here.
        Raise(grid, "OnClick", EventArgs.Empty)
    End Sub

    Private Shared Function Column(ByVal grid As DataGridView, ByVal index As Integer) As IEnumerable(Of String)
        ' Materialised into a list so later changes to the grid do not affect the result.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(index).Value.ToString()).ToList()
    End Function

    Private Shared Function Count(ByVal fromWhere As String, ByVal ParamArray values() As Object) As Integer
        ' fromWhere is pasted after FROM, so it holds the table and any WHERE clause; its @p0, @p1
        ' … take values in the order they are passed.
        Return CInt(TestDb.Scalar("SELECT COUNT(*) FROM " & fromWhere, values))
    End Function

    ''' <summary>
    ''' Runs print, which shows the print preview; lays its document's pages out (at least one) and returns
    ''' the document's name.
    ''' </summary>
    Private Shared Function Preview(ByVal print As Action) As String
        Dim name As String = Nothing
        Dim pages As Integer = 0
        Ui.WhenShown("PrintPreviewDialog", Sub(dialog As PrintPreviewDialog)
                                               name = dialog.Document.DocumentName
                                               ' PreviewPrintController lays the pages out in
                                               ' memory without a printer; GetPreviewPageInfo then
                                               ' has one entry per page.
                                               Dim controller As New PreviewPrintController()
                                               dialog.Document.PrintController = controller
                                               dialog.Document.Print()
                                               pages = controller.GetPreviewPageInfo().Length
                                               ' Closing the dialog from its handler lets print
                                               ' return.
                                               dialog.Close()
                                           End Sub)
        print()
        ' A print that raised an error message would fail here even when pages were laid out.
        Assert.Empty(Ui.Messages)
        Assert.True(pages >= 1)
        Return name
    End Function
End Class
