' drabeDexDataSet3: purchase orders, arrival notes, stock-in notes and the stock ledger.
' The plainest working form of the typed DataSet: its tables (with the columns the bindings, grids
' and code name) are created in the constructor; no typed rows, events or schema serialization.
Public Class drabeDexDataSet3
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "drabeDexDataSet3"
        Me.Tables.Add(New CGDDDataTable())
        Me.Tables.Add(New CGDDNRDataTable())
        Me.Tables.Add(New GYSXZDataTable())
        Me.Tables.Add(New YFDDataTable())
        Me.Tables.Add(New DHDDataTable())
        Me.Tables.Add(New DHDNRDataTable())
        Me.Tables.Add(New RKDDataTable())
        Me.Tables.Add(New RKDNRDataTable())
        Me.Tables.Add(New KCZDataTable())
        Me.Tables.Add(New KCZNRDataTable())
        Me.Tables.Add(New DQKCDataTable())
    End Sub

    Public ReadOnly Property CGDD() As CGDDDataTable
        Get
            Return CType(Me.Tables("CGDD"), CGDDDataTable)
        End Get
    End Property

    Public ReadOnly Property CGDDNR() As CGDDNRDataTable
        Get
            Return CType(Me.Tables("CGDDNR"), CGDDNRDataTable)
        End Get
    End Property

    Public ReadOnly Property GYSXZ() As GYSXZDataTable
        Get
            Return CType(Me.Tables("GYSXZ"), GYSXZDataTable)
        End Get
    End Property

    Public ReadOnly Property YFD() As YFDDataTable
        Get
            Return CType(Me.Tables("YFD"), YFDDataTable)
        End Get
    End Property

    Public ReadOnly Property DHD() As DHDDataTable
        Get
            Return CType(Me.Tables("DHD"), DHDDataTable)
        End Get
    End Property

    Public ReadOnly Property DHDNR() As DHDNRDataTable
        Get
            Return CType(Me.Tables("DHDNR"), DHDNRDataTable)
        End Get
    End Property

    Public ReadOnly Property RKD() As RKDDataTable
        Get
            Return CType(Me.Tables("RKD"), RKDDataTable)
        End Get
    End Property

    Public ReadOnly Property RKDNR() As RKDNRDataTable
        Get
            Return CType(Me.Tables("RKDNR"), RKDNRDataTable)
        End Get
    End Property

    Public ReadOnly Property KCZ() As KCZDataTable
        Get
            Return CType(Me.Tables("KCZ"), KCZDataTable)
        End Get
    End Property

    Public ReadOnly Property KCZNR() As KCZNRDataTable
        Get
            Return CType(Me.Tables("KCZNR"), KCZNRDataTable)
        End Get
    End Property

    Public ReadOnly Property DQKC() As DQKCDataTable
        Get
            Return CType(Me.Tables("DQKC"), DQKCDataTable)
        End Get
    End Property

    ''' <summary>Makes the column the table's primary key; new rows get negative numbers until the
    ''' database gives them theirs.</summary>
    Private Shared Sub SetKey(ByVal table As Global.System.Data.DataTable, ByVal column As Global.System.Data.DataColumn)
        column.AutoIncrement = True
        column.AutoIncrementSeed = -1
        column.AutoIncrementStep = -1
        table.PrimaryKey = New Global.System.Data.DataColumn() {column}
    End Sub

    Public Class CGDDDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("CGDD")
            SetKey(Me, Me.Columns.Add("CGDDID", GetType(Integer)))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("DateOn", GetType(DateTime))
            Me.Columns.Add("LX", GetType(String))
            Me.Columns.Add("CK", GetType(String))
            Me.Columns.Add("Employee", GetType(String))
            Me.Columns.Add("BM", GetType(String))
            Me.Columns.Add("Status", GetType(String))
            Me.Columns.Add("GYS", GetType(String))
            Me.Columns.Add("Address", GetType(String))
            Me.Columns.Add("HTBH", GetType(String))
            Me.Columns.Add("Phone", GetType(String))
            Me.Columns.Add("JHFS", GetType(String))
            Me.Columns.Add("JHSJ", GetType(DateTime))
            Me.Columns.Add("JHAddress", GetType(String))
            Me.Columns.Add("FKYD", GetType(String))
            Me.Columns.Add("ZFFS", GetType(String))
            Me.Columns.Add("SFKP", GetType(String))
            Me.Columns.Add("FPLX", GetType(String))
            Me.Columns.Add("JSFS", GetType(String))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("Descri", GetType(String))
            Me.Columns.Add("DYSQDBH", GetType(String))
            Me.Columns.Add("YFDH", GetType(String))
        End Sub
    End Class

    Public Class CGDDNRDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("CGDDNR")
            SetKey(Me, Me.Columns.Add("CGDDNRID", GetType(Integer)))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("BM", GetType(String))
            Me.Columns.Add("MC", GetType(String))
            Me.Columns.Add("SL", GetType(Decimal))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("GuiG", GetType(String))
            Me.Columns.Add("JLDW", GetType(String))
            Me.Columns.Add("Descri", GetType(String))
        End Sub
    End Class

    Public Class GYSXZDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("GYSXZ")
            SetKey(Me, Me.Columns.Add("GYSXZID", GetType(Integer)))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("DateOn", GetType(DateTime))
            Me.Columns.Add("GYS", GetType(String))
            Me.Columns.Add("Address", GetType(String))
            Me.Columns.Add("Phone", GetType(String))
            Me.Columns.Add("BM", GetType(String))
            Me.Columns.Add("MC", GetType(String))
            Me.Columns.Add("SL", GetType(Decimal))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("GuiG", GetType(String))
            Me.Columns.Add("JLDW", GetType(String))
            Me.Columns.Add("Status", GetType(String))
            Me.Columns.Add("XD", GetType(String))
            Me.Columns.Add("Descri", GetType(String))
        End Sub
    End Class

    Public Class YFDDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("YFD")
            SetKey(Me, Me.Columns.Add("YFDID", GetType(Integer)))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("CGDH", GetType(String))
            Me.Columns.Add("LX", GetType(String))
            Me.Columns.Add("DateOn", GetType(DateTime))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("GYS", GetType(String))
            Me.Columns.Add("LXR", GetType(String))
            Me.Columns.Add("Phone", GetType(String))
            Me.Columns.Add("FKFS", GetType(String))
            Me.Columns.Add("FKQX", GetType(DateTime))
            Me.Columns.Add("SFKP", GetType(String))
            Me.Columns.Add("FPLX", GetType(String))
            Me.Columns.Add("JKFS", GetType(String))
            Me.Columns.Add("JBR", GetType(String))
            Me.Columns.Add("BM", GetType(String))
            Me.Columns.Add("Status", GetType(String))
            Me.Columns.Add("Descri", GetType(String))
        End Sub
    End Class

    Public Class DHDDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DHD")
            SetKey(Me, Me.Columns.Add("DHDID", GetType(Integer)))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("DDBH", GetType(String))
            Me.Columns.Add("DaetOn", GetType(DateTime))
            Me.Columns.Add("CGLX", GetType(String))
            Me.Columns.Add("CK", GetType(String))
            Me.Columns.Add("GYS", GetType(String))
            Me.Columns.Add("JHFS", GetType(String))
            Me.Columns.Add("JHSJ", GetType(DateTime))
            Me.Columns.Add("JHR", GetType(String))
            Me.Columns.Add("JHAddress", GetType(String))
            Me.Columns.Add("Phone", GetType(String))
            Me.Columns.Add("FKYD", GetType(String))
            Me.Columns.Add("SFKP", GetType(String))
            Me.Columns.Add("FPLX", GetType(String))
            Me.Columns.Add("JKFS", GetType(String))
            Me.Columns.Add("ZFFS", GetType(String))
            Me.Columns.Add("YFJS", GetType(String))
            Me.Columns.Add("YunFei", GetType(Decimal))
            Me.Columns.Add("WLGS", GetType(String))
            Me.Columns.Add("WLLXR", GetType(String))
            Me.Columns.Add("WLPhone", GetType(String))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("JBR", GetType(String))
            Me.Columns.Add("BM", GetType(String))
            Me.Columns.Add("Status", GetType(String))
            Me.Columns.Add("Descri", GetType(String))
        End Sub
    End Class

    Public Class DHDNRDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DHDNR")
            SetKey(Me, Me.Columns.Add("DHDNRID", GetType(Integer)))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("BM", GetType(String))
            Me.Columns.Add("MC", GetType(String))
            Me.Columns.Add("SL", GetType(Decimal))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("GuiG", GetType(String))
            Me.Columns.Add("JLDW", GetType(String))
            Me.Columns.Add("Descri", GetType(String))
        End Sub
    End Class

    Public Class RKDDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("RKD")
            SetKey(Me, Me.Columns.Add("RKDID", GetType(Integer)))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("DHD", GetType(String))
            Me.Columns.Add("DateOn", GetType(DateTime))
            Me.Columns.Add("LX", GetType(String))
            Me.Columns.Add("CK", GetType(String))
            Me.Columns.Add("GYS", GetType(String))
            Me.Columns.Add("JBR", GetType(String))
            Me.Columns.Add("BM", GetType(String))
            Me.Columns.Add("Descri", GetType(String))
            Me.Columns.Add("Status", GetType(String))
        End Sub
    End Class

    Public Class RKDNRDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("RKDNR")
            SetKey(Me, Me.Columns.Add("RKDNRID", GetType(Integer)))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("BM", GetType(String))
            Me.Columns.Add("MC", GetType(String))
            Me.Columns.Add("SL", GetType(Decimal))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("GuiG", GetType(String))
            Me.Columns.Add("JLDW", GetType(String))
            Me.Columns.Add("Descri", GetType(String))
        End Sub
    End Class

    Public Class KCZDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("KCZ")
            SetKey(Me, Me.Columns.Add("KCZID", GetType(Integer)))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("DateOn", GetType(DateTime))
            Me.Columns.Add("LX", GetType(String))
            Me.Columns.Add("CK", GetType(String))
            Me.Columns.Add("GYS", GetType(String))
            Me.Columns.Add("JBR", GetType(String))
            Me.Columns.Add("BM", GetType(String))
            Me.Columns.Add("Descri", GetType(String))
        End Sub
    End Class

    Public Class KCZNRDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("KCZNR")
            SetKey(Me, Me.Columns.Add("KCZNRID", GetType(Integer)))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("BM", GetType(String))
            Me.Columns.Add("MC", GetType(String))
            Me.Columns.Add("SL", GetType(Decimal))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("GuiG", GetType(String))
            Me.Columns.Add("JLDW", GetType(String))
            Me.Columns.Add("Descri", GetType(String))
        End Sub
    End Class

    Public Class DQKCDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DQKC")
            SetKey(Me, Me.Columns.Add("DQKCID", GetType(Integer)))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("BM", GetType(String))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("SL", GetType(Decimal))
            Me.Columns.Add("JE", GetType(Decimal))
            Me.Columns.Add("DateOn", GetType(DateTime))
            Me.Columns.Add("CK", GetType(String))
        End Sub
    End Class
End Class

Namespace drabeDexDataSet3TableAdapters

    ''' <summary>采购订单 (CGDD).</summary>
    Public Class CGDDTableAdapter
        Inherits UpdatingTableAdapter

        Private Const SelectSql As String = "SELECT CGDDID, BH, DateOn, LX, CK, Employee, BM, Status, GYS, Address, HTBH, Phone, JHFS, JHSJ, JHAddress, FKYD, ZFFS, SFKP, FPLX, JSFS, Price, Descri, DYSQDBH, YFDH FROM CGDD"

        Public Function Fill(ByVal dataTable As drabeDexDataSet3.CGDDDataTable) As Integer
            Return FillTable(dataTable, SelectSql)
        End Function

        Public Function FillBy(ByVal dataTable As drabeDexDataSet3.CGDDDataTable, ByVal BH As String) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE BH = @BH", "@BH", BH)
        End Function

        Public Function FillByHTBH(ByVal dataTable As drabeDexDataSet3.CGDDDataTable, ByVal HTBH As String) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE HTBH = @HTBH", "@HTBH", HTBH)
        End Function

        ''' <summary>By the number of the supplier selection the order was made from (关联采购申请单号).</summary>
        Public Function FillBySQD(ByVal dataTable As drabeDexDataSet3.CGDDDataTable, ByVal DYSQDBH As String) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE DYSQDBH = @DYSQDBH", "@DYSQDBH", DYSQDBH)
        End Function

        Public Function FillByLX(ByVal dataTable As drabeDexDataSet3.CGDDDataTable, ByVal LX As String) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE LX = @LX", "@LX", LX)
        End Function

        Public Function FillByGYS(ByVal dataTable As drabeDexDataSet3.CGDDDataTable, ByVal GYS As String) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE GYS = @GYS", "@GYS", GYS)
        End Function

        Public Function FillByCK(ByVal dataTable As drabeDexDataSet3.CGDDDataTable, ByVal CK As String) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE CK = @CK", "@CK", CK)
        End Function

        Public Function FillByStatus(ByVal dataTable As drabeDexDataSet3.CGDDDataTable, ByVal Status As String) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE Status = @Status", "@Status", Status)
        End Function

        ''' <summary>By 经办人, which CGDD keeps in Employee.</summary>
        Public Function FillByJBR(ByVal dataTable As drabeDexDataSet3.CGDDDataTable, ByVal Employee As String) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE Employee = @Employee", "@Employee", Employee)
        End Function

        Public Function FillByBM(ByVal dataTable As drabeDexDataSet3.CGDDDataTable, ByVal BM As String) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE BM = @BM", "@BM", BM)
        End Function

        ''' <summary>A new order starts as 未审核.</summary>
        Public Function InsertQuery(ByVal BH As String, ByVal DateOn As Date, ByVal LX As String, ByVal CK As String, ByVal Employee As String, ByVal BM As String, ByVal GYS As String, ByVal Address As String, ByVal HTBH As String, ByVal Phone As String, ByVal JHFS As String, ByVal JHSJ As Date, ByVal JHAddress As String, ByVal FKYD As String, ByVal ZFFS As String, ByVal SFKP As String, ByVal FPLX As String, ByVal JSFS As String, ByVal Price As Decimal, ByVal Descri As String, ByVal DYSQDBH As String, ByVal YFDH As String) As Integer
            Return Execute("INSERT INTO CGDD (BH, DateOn, LX, CK, Employee, BM, Status, GYS, Address, HTBH, Phone, JHFS, JHSJ, JHAddress, FKYD, ZFFS, SFKP, FPLX, JSFS, Price, Descri, DYSQDBH, YFDH) " &
                "VALUES (@BH, @DateOn, @LX, @CK, @Employee, @BM, N'未审核', @GYS, @Address, @HTBH, @Phone, @JHFS, @JHSJ, @JHAddress, @FKYD, @ZFFS, @SFKP, @FPLX, @JSFS, @Price, @Descri, @DYSQDBH, @YFDH)",
                "@BH", BH, "@DateOn", DateOn, "@LX", LX, "@CK", CK, "@Employee", Employee, "@BM", BM, "@GYS", GYS, "@Address", Address, "@HTBH", HTBH, "@Phone", Phone,
                "@JHFS", JHFS, "@JHSJ", JHSJ, "@JHAddress", JHAddress, "@FKYD", FKYD, "@ZFFS", ZFFS, "@SFKP", SFKP, "@FPLX", FPLX, "@JSFS", JSFS, "@Price", Price,
                "@Descri", Descri, "@DYSQDBH", DYSQDBH, "@YFDH", YFDH)
        End Function

        ''' <summary>Everything but the payable number YFDH, which approval relies on.</summary>
        Public Function UpdateQuery(ByVal BH As String, ByVal DateOn As Date, ByVal LX As String, ByVal CK As String, ByVal Employee As String, ByVal BM As String, ByVal Status As String, ByVal GYS As String, ByVal Address As String, ByVal HTBH As String, ByVal Phone As String, ByVal JHFS As String, ByVal JHSJ As Date, ByVal JHAddress As String, ByVal FKYD As String, ByVal ZFFS As String, ByVal SFKP As String, ByVal FPLX As String, ByVal JSFS As String, ByVal Price As Decimal, ByVal Descri As String, ByVal DYSQDBH As String, ByVal Original_CGDDID As Integer) As Integer
            Return Execute("UPDATE CGDD SET BH = @BH, DateOn = @DateOn, LX = @LX, CK = @CK, Employee = @Employee, BM = @BM, Status = @Status, GYS = @GYS, Address = @Address, HTBH = @HTBH, Phone = @Phone, " &
                "JHFS = @JHFS, JHSJ = @JHSJ, JHAddress = @JHAddress, FKYD = @FKYD, ZFFS = @ZFFS, SFKP = @SFKP, FPLX = @FPLX, JSFS = @JSFS, Price = @Price, Descri = @Descri, DYSQDBH = @DYSQDBH " &
                "WHERE CGDDID = @Original_CGDDID",
                "@BH", BH, "@DateOn", DateOn, "@LX", LX, "@CK", CK, "@Employee", Employee, "@BM", BM, "@Status", Status, "@GYS", GYS, "@Address", Address, "@HTBH", HTBH, "@Phone", Phone,
                "@JHFS", JHFS, "@JHSJ", JHSJ, "@JHAddress", JHAddress, "@FKYD", FKYD, "@ZFFS", ZFFS, "@SFKP", SFKP, "@FPLX", FPLX, "@JSFS", JSFS, "@Price", Price,
                "@Descri", Descri, "@DYSQDBH", DYSQDBH, "@Original_CGDDID", Original_CGDDID)
        End Function

        Public Function DeleteQuery(ByVal Original_CGDDID As Integer) As Integer
            Return Execute("DELETE FROM CGDD WHERE CGDDID = @Original_CGDDID", "@Original_CGDDID", Original_CGDDID)
        End Function

        ''' <summary>Sets the order's status (审核 / 未审核).</summary>
        Public Function SH(ByVal Status As String, ByVal Original_CGDDID As Integer) As Integer
            Return Execute("UPDATE CGDD SET Status = @Status WHERE CGDDID = @Original_CGDDID", "@Status", Status, "@Original_CGDDID", Original_CGDDID)
        End Function
    End Class

    ''' <summary>采购订单内容 (CGDDNR): the lines of an order, by order number BH.</summary>
    Public Class CGDDNRTableAdapter
        Inherits UpdatingTableAdapter

        Public Function FillByBH(ByVal dataTable As drabeDexDataSet3.CGDDNRDataTable, ByVal BH As String) As Integer
            Return FillTable(dataTable, "SELECT CGDDNRID, BH, BM, MC, SL, Price, GuiG, JLDW, Descri FROM CGDDNR WHERE BH = @BH", "@BH", BH)
        End Function

        Public Function DeleteQueryBH(ByVal BH As String) As Integer
            Return Execute("DELETE FROM CGDDNR WHERE BH = @BH", "@BH", BH)
        End Function

        ''' <summary>A line of order BH; Descri keeps the GYSXZID of the selection line it came from.</summary>
        Public Function InsertQuery(ByVal BH As String, ByVal BM As String, ByVal MC As String, ByVal SL As Decimal, ByVal Price As Decimal, ByVal GuiG As String, ByVal JLDW As String, ByVal Descri As String) As Integer
            Return Execute("INSERT INTO CGDDNR (BH, BM, MC, SL, Price, GuiG, JLDW, Descri) VALUES (@BH, @BM, @MC, @SL, @Price, @GuiG, @JLDW, @Descri)",
                "@BH", BH, "@BM", BM, "@MC", MC, "@SL", SL, "@Price", Price, "@GuiG", GuiG, "@JLDW", JLDW, "@Descri", Descri)
        End Function
    End Class

    ''' <summary>
    ''' 供应商选择 (GYSXZ): the approved supplier-selection lines orders are made from. BH is the
    ''' selection's number (an order's DYSQDBH), Status the selection's state (审核, 已下单 once its order
    ''' is approved) and XD whether the line was taken into an order (是 / 否); an order line keeps the
    ''' GYSXZID of its selection line in Descri.
    ''' </summary>
    Public Class GYSXZTableAdapter
        Inherits UpdatingTableAdapter

        Public Function Fill(ByVal dataTable As drabeDexDataSet3.GYSXZDataTable) As Integer
            Return FillTable(dataTable, "SELECT GYSXZID, BH, DateOn, GYS, Address, Phone, BM, MC, SL, Price, GuiG, JLDW, Status, XD, Descri FROM GYSXZ")
        End Function

        ''' <summary>The lines of the given status and ordered state (审核 / 否: free to be ordered).</summary>
        Public Function FillByXD(ByVal dataTable As drabeDexDataSet3.GYSXZDataTable, ByVal Status As String, ByVal XD As String) As Integer
            Return FillTable(dataTable, "SELECT GYSXZID, BH, DateOn, GYS, Address, Phone, BM, MC, SL, Price, GuiG, JLDW, Status, XD, Descri FROM GYSXZ WHERE Status = @Status AND XD = @XD",
                "@Status", Status, "@XD", XD)
        End Function

        ''' <summary>Marks a line taken into an order (是) or not (否).</summary>
        Public Function UpdateXD(ByVal XD As String, ByVal GYSXZID As Integer) As Integer
            Return Execute("UPDATE GYSXZ SET XD = @XD WHERE GYSXZID = @GYSXZID", "@XD", XD, "@GYSXZID", GYSXZID)
        End Function

        ''' <summary>
        ''' Gives a selection line back (no longer taken into an order). The line is named by the text an
        ''' order line keeps of its GYSXZID, so it is compared as text.
        ''' </summary>
        Public Function XDFH(ByVal GYSXZID As String) As Integer
            Return Execute("UPDATE GYSXZ SET XD = N'否' WHERE CAST(GYSXZID AS nvarchar(20)) = @GYSXZID", "@GYSXZID", GYSXZID)
        End Function

        ''' <summary>Sets the status of every line of the selection BH.</summary>
        Public Function UpdateQuery1(ByVal Status As String, ByVal BH As String) As Integer
            Return Execute("UPDATE GYSXZ SET Status = @Status WHERE BH = @BH", "@Status", Status, "@BH", BH)
        End Function
    End Class

    ''' <summary>应付单 (YFD): the payable an approved purchase order creates.</summary>
    Public Class YFDTableAdapter
        Inherits UpdatingTableAdapter

        Public Function Fill(ByVal dataTable As drabeDexDataSet3.YFDDataTable) As Integer
            Return FillTable(dataTable, "SELECT YFDID, BH, CGDH, LX, DateOn, Price, GYS, LXR, Phone, FKFS, FKQX, SFKP, FPLX, JKFS, JBR, BM, Status, Descri FROM YFD")
        End Function

        Public Function DeleteQueryBH(ByVal BH As String) As Integer
            Return Execute("DELETE FROM YFD WHERE BH = @BH", "@BH", BH)
        End Function

        ''' <summary>A new payable starts as 未付款.</summary>
        Public Function InsertQuery(ByVal BH As String, ByVal LX As String, ByVal DateOn As Date, ByVal GYS As String, ByVal LXR As String, ByVal Phone As String, ByVal FKFS As String, ByVal FKQX As Date, ByVal SFKP As String, ByVal FPLX As String, ByVal JKFS As String, ByVal JBR As String, ByVal BM As String, ByVal Descri As String, ByVal Price As Decimal, ByVal CGDH As String) As Integer
            Return Execute("INSERT INTO YFD (BH, CGDH, LX, DateOn, Price, GYS, LXR, Phone, FKFS, FKQX, SFKP, FPLX, JKFS, JBR, BM, Status, Descri) " &
                "VALUES (@BH, @CGDH, @LX, @DateOn, @Price, @GYS, @LXR, @Phone, @FKFS, @FKQX, @SFKP, @FPLX, @JKFS, @JBR, @BM, N'未付款', @Descri)",
                "@BH", BH, "@CGDH", CGDH, "@LX", LX, "@DateOn", DateOn, "@Price", Price, "@GYS", GYS, "@LXR", LXR, "@Phone", Phone, "@FKFS", FKFS, "@FKQX", FKQX,
                "@SFKP", SFKP, "@FPLX", FPLX, "@JKFS", JKFS, "@JBR", JBR, "@BM", BM, "@Descri", Descri)
        End Function
    End Class

    ''' <summary>到货单 (DHD).</summary>
    Public Class DHDTableAdapter
        Inherits UpdatingTableAdapter

        Private Const SelectSql As String = "SELECT DHDID, BH, DDBH, DaetOn, CGLX, CK, GYS, JHFS, JHSJ, JHR, JHAddress, Phone, FKYD, SFKP, FPLX, JKFS, ZFFS, YFJS, YunFei, WLGS, WLLXR, WLPhone, Price, JBR, BM, Status, Descri FROM DHD"

        Public Function Fill(ByVal dataTable As drabeDexDataSet3.DHDDataTable) As Integer
            Return FillTable(dataTable, SelectSql)
        End Function

        Public Function FillByStatus(ByVal dataTable As drabeDexDataSet3.DHDDataTable, ByVal Status As String) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE Status = @Status", "@Status", Status)
        End Function

        ''' <summary>Sets the status of the arrival note BH (审核 = free, 入库 = taken by a stock-in note).</summary>
        Public Function FH(ByVal Status As String, ByVal BH As String) As Integer
            Return Execute("UPDATE DHD SET Status = @Status WHERE BH = @BH", "@Status", Status, "@BH", BH)
        End Function
    End Class

    ''' <summary>到货单内容 (DHDNR).</summary>
    Public Class DHDNRTableAdapter
        Inherits UpdatingTableAdapter

        Public Function Fill(ByVal dataTable As drabeDexDataSet3.DHDNRDataTable) As Integer
            Return FillTable(dataTable, "SELECT DHDNRID, BH, BM, MC, SL, Price, GuiG, JLDW, Descri FROM DHDNR")
        End Function
    End Class

    ''' <summary>入库单 (RKD).</summary>
    Public Class RKDTableAdapter
        Inherits UpdatingTableAdapter

        Private Const SelectSql As String = "SELECT RKDID, BH, DHD, DateOn, LX, CK, GYS, JBR, BM, Descri, Status FROM RKD"

        Public Function Fill(ByVal dataTable As drabeDexDataSet3.RKDDataTable) As Integer
            Return FillTable(dataTable, SelectSql)
        End Function

        Public Function FillByBH(ByVal dataTable As drabeDexDataSet3.RKDDataTable, ByVal BH As String) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE BH = @BH", "@BH", BH)
        End Function

        Public Function FillByLX(ByVal dataTable As drabeDexDataSet3.RKDDataTable, ByVal LX As String) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE LX = @LX", "@LX", LX)
        End Function

        Public Function FillByCK(ByVal dataTable As drabeDexDataSet3.RKDDataTable, ByVal CK As String) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE CK = @CK", "@CK", CK)
        End Function

        Public Function FillByGYS(ByVal dataTable As drabeDexDataSet3.RKDDataTable, ByVal GYS As String) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE GYS = @GYS", "@GYS", GYS)
        End Function

        Public Function FillBySTATUS(ByVal dataTable As drabeDexDataSet3.RKDDataTable, ByVal Status As String) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE Status = @Status", "@Status", Status)
        End Function

        Public Function FillByJBR(ByVal dataTable As drabeDexDataSet3.RKDDataTable, ByVal JBR As String) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE JBR = @JBR", "@JBR", JBR)
        End Function

        Public Function FillByBM(ByVal dataTable As drabeDexDataSet3.RKDDataTable, ByVal BM As String) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE BM = @BM", "@BM", BM)
        End Function

        ''' <summary>入库时间 = the date.</summary>
        Public Function FillBySJ(ByVal dataTable As drabeDexDataSet3.RKDDataTable, ByVal DateOn As Date) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE DateOn = @DateOn", "@DateOn", DateOn)
        End Function

        ''' <summary>入库时间 after the date.</summary>
        Public Function FillBySJD(ByVal dataTable As drabeDexDataSet3.RKDDataTable, ByVal DateOn As Date) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE DateOn > @DateOn", "@DateOn", DateOn)
        End Function

        ''' <summary>入库时间 before the date.</summary>
        Public Function FillBySJX(ByVal dataTable As drabeDexDataSet3.RKDDataTable, ByVal DateOn As Date) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE DateOn < @DateOn", "@DateOn", DateOn)
        End Function

        ''' <summary>入库时间 on or before the date.</summary>
        Public Function FillBySJXD(ByVal dataTable As drabeDexDataSet3.RKDDataTable, ByVal DateOn As Date) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE DateOn <= @DateOn", "@DateOn", DateOn)
        End Function

        ''' <summary>入库时间 on or after the date.</summary>
        Public Function FillBySJDD(ByVal dataTable As drabeDexDataSet3.RKDDataTable, ByVal DateOn As Date) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE DateOn >= @DateOn", "@DateOn", DateOn)
        End Function

        ''' <summary>A new stock-in note starts as 未审核.</summary>
        Public Function InsertQuery(ByVal BH As String, ByVal DateOn As Date, ByVal LX As String, ByVal CK As String, ByVal GYS As String, ByVal JBR As String, ByVal BM As String, ByVal Descri As String, ByVal DHD As String) As Integer
            Return Execute("INSERT INTO RKD (BH, DHD, DateOn, LX, CK, GYS, JBR, BM, Descri, Status) VALUES (@BH, @DHD, @DateOn, @LX, @CK, @GYS, @JBR, @BM, @Descri, N'未审核')",
                "@BH", BH, "@DHD", DHD, "@DateOn", DateOn, "@LX", LX, "@CK", CK, "@GYS", GYS, "@JBR", JBR, "@BM", BM, "@Descri", Descri)
        End Function

        ''' <summary>
        ''' Saves the note's fields (not its arrival note DHD). The row is found by Original_RKDID; RKDID is
        ''' the same key, passed again as a designer-made update query takes it.
        ''' </summary>
        Public Function UpdateQuery(ByVal BH As String, ByVal DateOn As Date, ByVal LX As String, ByVal CK As String, ByVal GYS As String, ByVal JBR As String, ByVal BM As String, ByVal Descri As String, ByVal Original_RKDID As Integer, ByVal RKDID As Integer) As Integer
            Return Execute("UPDATE RKD SET BH = @BH, DateOn = @DateOn, LX = @LX, CK = @CK, GYS = @GYS, JBR = @JBR, BM = @BM, Descri = @Descri WHERE RKDID = @Original_RKDID",
                "@BH", BH, "@DateOn", DateOn, "@LX", LX, "@CK", CK, "@GYS", GYS, "@JBR", JBR, "@BM", BM, "@Descri", Descri, "@Original_RKDID", Original_RKDID)
        End Function

        Public Function DeleteQuery(ByVal Original_RKDID As Integer) As Integer
            Return Execute("DELETE FROM RKD WHERE RKDID = @Original_RKDID", "@Original_RKDID", Original_RKDID)
        End Function

        ''' <summary>Sets the note's status (审核 / 未审核); RKDID as in UpdateQuery.</summary>
        Public Function SH(ByVal Status As String, ByVal Original_RKDID As Integer, ByVal RKDID As Integer) As Integer
            Return Execute("UPDATE RKD SET Status = @Status WHERE RKDID = @Original_RKDID", "@Status", Status, "@Original_RKDID", Original_RKDID)
        End Function
    End Class

    ''' <summary>入库单内容 (RKDNR): the lines of a stock-in note, by note number BH.</summary>
    Public Class RKDNRTableAdapter
        Inherits UpdatingTableAdapter

        Private Const SelectSql As String = "SELECT RKDNRID, BH, BM, MC, SL, Price, GuiG, JLDW, Descri FROM RKDNR"

        Public Function FillByBH(ByVal dataTable As drabeDexDataSet3.RKDNRDataTable, ByVal BH As String) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE BH = @BH", "@BH", BH)
        End Function

        ''' <summary>The one line RKDNRID.</summary>
        Public Function FillBy(ByVal dataTable As drabeDexDataSet3.RKDNRDataTable, ByVal RKDNRID As Integer) As Integer
            Return FillTable(dataTable, SelectSql & " WHERE RKDNRID = @RKDNRID", "@RKDNRID", RKDNRID)
        End Function

        Public Function DeleteQuery(ByVal Original_RKDNRID As Integer) As Integer
            Return Execute("DELETE FROM RKDNR WHERE RKDNRID = @Original_RKDNRID", "@Original_RKDNRID", Original_RKDNRID)
        End Function

        Public Function DELETEQUERYBH(ByVal BH As String) As Integer
            Return Execute("DELETE FROM RKDNR WHERE BH = @BH", "@BH", BH)
        End Function

        Public Function InsertQuery(ByVal BH As String, ByVal BM As String, ByVal MC As String, ByVal SL As Decimal, ByVal Price As Decimal, ByVal GuiG As String, ByVal JLDW As String, ByVal Descri As String) As Integer
            Return Execute("INSERT INTO RKDNR (BH, BM, MC, SL, Price, GuiG, JLDW, Descri) VALUES (@BH, @BM, @MC, @SL, @Price, @GuiG, @JLDW, @Descri)",
                "@BH", BH, "@BM", BM, "@MC", MC, "@SL", SL, "@Price", Price, "@GuiG", GuiG, "@JLDW", JLDW, "@Descri", Descri)
        End Function

        Public Function UpdateQuery(ByVal BM As String, ByVal MC As String, ByVal SL As Decimal, ByVal Price As Decimal, ByVal GuiG As String, ByVal JLDW As String, ByVal Descri As String, ByVal Original_RKDNRID As Integer) As Integer
            Return Execute("UPDATE RKDNR SET BM = @BM, MC = @MC, SL = @SL, Price = @Price, GuiG = @GuiG, JLDW = @JLDW, Descri = @Descri WHERE RKDNRID = @Original_RKDNRID",
                "@BM", BM, "@MC", MC, "@SL", SL, "@Price", Price, "@GuiG", GuiG, "@JLDW", JLDW, "@Descri", Descri, "@Original_RKDNRID", Original_RKDNRID)
        End Function
    End Class

    ''' <summary>
    ''' 库存账 (KCZ): one header per stock movement document (a stock-in note, a contract's stock out or
    ''' revoke, a check-in), BH being that document's number and LX the kind of movement.
    ''' </summary>
    Public Class KCZTableAdapter
        Inherits UpdatingTableAdapter

        Public Function Fill(ByVal dataTable As drabeDexDataSet3.KCZDataTable) As Integer
            Return FillTable(dataTable, "SELECT KCZID, BH, DateOn, LX, CK, GYS, JBR, BM, Descri FROM KCZ")
        End Function

        Public Function DeleteQuery(ByVal BH As String) As Integer
            Return Execute("DELETE FROM KCZ WHERE BH = @BH", "@BH", BH)
        End Function

        Public Function InsertQuery(ByVal BH As String, ByVal DateOn As Date, ByVal LX As String, ByVal CK As String, ByVal GYS As String, ByVal JBR As String, ByVal BM As String, ByVal Descri As String) As Integer
            Return Execute("INSERT INTO KCZ (BH, DateOn, LX, CK, GYS, JBR, BM, Descri) VALUES (@BH, @DateOn, @LX, @CK, @GYS, @JBR, @BM, @Descri)",
                "@BH", BH, "@DateOn", DateOn, "@LX", LX, "@CK", CK, "@GYS", GYS, "@JBR", JBR, "@BM", BM, "@Descri", Descri)
        End Function
    End Class

    ''' <summary>库存账内容 (KCZNR): the lines of a stock movement; SL is signed (out negative).</summary>
    Public Class KCZNRTableAdapter
        Inherits UpdatingTableAdapter

        Public Function DeleteQuery(ByVal BH As String) As Integer
            Return Execute("DELETE FROM KCZNR WHERE BH = @BH", "@BH", BH)
        End Function

        Public Function InsertQuery(ByVal BH As String, ByVal BM As String, ByVal MC As String, ByVal SL As Decimal, ByVal Price As Decimal, ByVal GuiG As String, ByVal JLDW As String, ByVal Descri As String) As Integer
            Return Execute("INSERT INTO KCZNR (BH, BM, MC, SL, Price, GuiG, JLDW, Descri) VALUES (@BH, @BM, @MC, @SL, @Price, @GuiG, @JLDW, @Descri)",
                "@BH", BH, "@BM", BM, "@MC", MC, "@SL", SL, "@Price", Price, "@GuiG", GuiG, "@JLDW", JLDW, "@Descri", Descri)
        End Function
    End Class

    ''' <summary>
    ''' 当前库存 (DQKC): one row per product per movement: document BH, product code BM (= HWXX.BH), unit
    ''' price, signed quantity SL, amount JE = Price × SL, date and warehouse. A product's current stock
    ''' is the sum of its SL.
    ''' </summary>
    Public Class DQKCTableAdapter
        Inherits UpdatingTableAdapter

        Public Function Fill(ByVal dataTable As drabeDexDataSet3.DQKCDataTable) As Integer
            Return FillTable(dataTable, "SELECT DQKCID, BH, BM, Price, SL, JE, DateOn, CK FROM DQKC")
        End Function

        Public Function DeleteQuery(ByVal BH As String) As Integer
            Return Execute("DELETE FROM DQKC WHERE BH = @BH", "@BH", BH)
        End Function

        Public Function InsertQuery(ByVal BH As String, ByVal BM As String, ByVal Price As Decimal, ByVal SL As Decimal, ByVal JE As Decimal, ByVal DateOn As Date, ByVal CK As String) As Integer
            Return Execute("INSERT INTO DQKC (BH, BM, Price, SL, JE, DateOn, CK) VALUES (@BH, @BM, @Price, @SL, @JE, @DateOn, @CK)",
                "@BH", BH, "@BM", BM, "@Price", Price, "@SL", SL, "@JE", JE, "@DateOn", DateOn, "@CK", CK)
        End Function
    End Class

    ''' <summary>
    ''' Saves the tables of drabeDexDataSet3 through the adapters it is given. The adapters of tables
    ''' this program never reads are only ever set to Nothing, so they are typed as plain components.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean

        Public Property CGDDTableAdapter As CGDDTableAdapter
        Public Property CGDDNRTableAdapter As CGDDNRTableAdapter
        Public Property GYSXZTableAdapter As GYSXZTableAdapter
        Public Property YFDTableAdapter As YFDTableAdapter
        Public Property DHDTableAdapter As DHDTableAdapter
        Public Property DHDNRTableAdapter As DHDNRTableAdapter
        Public Property RKDTableAdapter As RKDTableAdapter
        Public Property RKDNRTableAdapter As RKDNRTableAdapter
        Public Property KCZTableAdapter As KCZTableAdapter
        Public Property KCZNRTableAdapter As KCZNRTableAdapter
        Public Property DQKCTableAdapter As DQKCTableAdapter

        Public Property CGHTTableAdapter As Global.System.ComponentModel.Component
        Public Property CGSQTableAdapter As Global.System.ComponentModel.Component
        Public Property CGSQNRTableAdapter As Global.System.ComponentModel.Component
        Public Property CGTHTableAdapter As Global.System.ComponentModel.Component
        Public Property CGXJDTableAdapter As Global.System.ComponentModel.Component
        Public Property CGXJNRTableAdapter As Global.System.ComponentModel.Component
        Public Property LSXJNRTableAdapter As Global.System.ComponentModel.Component
        Public Property XJDYDDTableAdapter As Global.System.ComponentModel.Component

        ''' <summary>Writes the inserted, changed and deleted rows of each table that has an adapter here.</summary>
        Public Function UpdateAll(ByVal dataSet As drabeDexDataSet3) As Integer
            Dim count As Integer = 0
            If CGDDTableAdapter IsNot Nothing Then count += CGDDTableAdapter.Update(dataSet.CGDD)
            If CGDDNRTableAdapter IsNot Nothing Then count += CGDDNRTableAdapter.Update(dataSet.CGDDNR)
            If GYSXZTableAdapter IsNot Nothing Then count += GYSXZTableAdapter.Update(dataSet.GYSXZ)
            If YFDTableAdapter IsNot Nothing Then count += YFDTableAdapter.Update(dataSet.YFD)
            If DHDTableAdapter IsNot Nothing Then count += DHDTableAdapter.Update(dataSet.DHD)
            If DHDNRTableAdapter IsNot Nothing Then count += DHDNRTableAdapter.Update(dataSet.DHDNR)
            If RKDTableAdapter IsNot Nothing Then count += RKDTableAdapter.Update(dataSet.RKD)
            If RKDNRTableAdapter IsNot Nothing Then count += RKDNRTableAdapter.Update(dataSet.RKDNR)
            If KCZTableAdapter IsNot Nothing Then count += KCZTableAdapter.Update(dataSet.KCZ)
            If KCZNRTableAdapter IsNot Nothing Then count += KCZNRTableAdapter.Update(dataSet.KCZNR)
            If DQKCTableAdapter IsNot Nothing Then count += DQKCTableAdapter.Update(dataSet.DQKC)
            Return count
        End Function
    End Class

End Namespace
