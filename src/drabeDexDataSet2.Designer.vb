''' <summary>
''' Rental contracts: Hire, their lines (HireNR, and HireNR2 = the lines of one contract), the
''' products (HWXX1), the settlement schedule (JSD), receivables (YS = paid, YS1 = to be paid),
''' suspension lines (CLBTNR) and loss compensation lines (DSPCNR).
''' </summary>
Partial Public Class drabeDexDataSet2
    Inherits DataSet

    Public Sub New()
        Me.DataSetName = "drabeDexDataSet2"
        Me.Tables.Add(New HireDataTable())
        Me.Tables.Add(New HireNRDataTable("HireNR"))
        Me.Tables.Add(New HireNRDataTable("HireNR2"))
        Me.Tables.Add(New HWXX1DataTable())
        Me.Tables.Add(New JSDDataTable())
        Me.Tables.Add(New YSDataTable("YS"))
        Me.Tables.Add(New YSDataTable("YS1"))
        Me.Tables.Add(New CLBTNRDataTable())
        Me.Tables.Add(New DSPCNRDataTable())
    End Sub

    Public ReadOnly Property Hire As HireDataTable
        Get
            Return CType(Me.Tables("Hire"), HireDataTable)
        End Get
    End Property

    Public ReadOnly Property HireNR As HireNRDataTable
        Get
            Return CType(Me.Tables("HireNR"), HireNRDataTable)
        End Get
    End Property

    Public ReadOnly Property HireNR2 As HireNRDataTable
        Get
            Return CType(Me.Tables("HireNR2"), HireNRDataTable)
        End Get
    End Property

    Public ReadOnly Property HWXX1 As HWXX1DataTable
        Get
            Return CType(Me.Tables("HWXX1"), HWXX1DataTable)
        End Get
    End Property

    Public ReadOnly Property JSD As JSDDataTable
        Get
            Return CType(Me.Tables("JSD"), JSDDataTable)
        End Get
    End Property

    Public ReadOnly Property YS As YSDataTable
        Get
            Return CType(Me.Tables("YS"), YSDataTable)
        End Get
    End Property

    Public ReadOnly Property YS1 As YSDataTable
        Get
            Return CType(Me.Tables("YS1"), YSDataTable)
        End Get
    End Property

    Public ReadOnly Property CLBTNR As CLBTNRDataTable
        Get
            Return CType(Me.Tables("CLBTNR"), CLBTNRDataTable)
        End Get
    End Property

    Public ReadOnly Property DSPCNR As DSPCNRDataTable
        Get
            Return CType(Me.Tables("DSPCNR"), DSPCNRDataTable)
        End Get
    End Property

    Partial Public Class HireDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Hire")
            Me.Columns.Add("HireID", GetType(Integer))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("KHBH", GetType(String))
            Me.Columns.Add("KHMC", GetType(String))
            Me.Columns.Add("JBR", GetType(String))
            Me.Columns.Add("SFZ", GetType(String))
            Me.Columns.Add("Phone", GetType(String))
            Me.Columns.Add("GDDZ", GetType(String))
            Me.Columns.Add("DateOn", GetType(DateTime))
            Me.Columns.Add("DateOff", GetType(DateTime))
            Me.Columns.Add("SJDate", GetType(DateTime))
            Me.Columns.Add("JFFS", GetType(String))
            Me.Columns.Add("Descri", GetType(String))
            Me.Columns.Add("Status", GetType(String))
            Me.Columns.Add("YaJin", GetType(Decimal))
            Me.Columns.Add("FKFS", GetType(String))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.PrimaryKey = New DataColumn() {Me.Columns("HireID")}
        End Sub
    End Class

    ''' <summary>Contract lines; used as HireNR (all lines read) and HireNR2 (the lines of one contract).</summary>
    Partial Public Class HireNRDataTable
        Inherits DataTable

        Public Sub New()
            Me.New("HireNR")
        End Sub

        Public Sub New(ByVal tableName As String)
            MyBase.New(tableName)
            Me.Columns.Add("HireNRID", GetType(Integer))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("BM", GetType(String))
            Me.Columns.Add("LX", GetType(String))
            Me.Columns.Add("MC", GetType(String))
            Me.Columns.Add("GG", GetType(String))
            Me.Columns.Add("DW", GetType(String))
            Me.Columns.Add("SL", GetType(String))
            Me.Columns.Add("DJ", GetType(Decimal))
            Me.Columns.Add("ZJ", GetType(Decimal))
            Me.Columns.Add("Status", GetType(String))
            Me.Columns.Add("GHSJ", GetType(DateTime))
            Me.PrimaryKey = New DataColumn() {Me.Columns("HireNRID")}
        End Sub
    End Class

    Partial Public Class HWXX1DataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("HWXX1")
            Me.Columns.Add("HWXXID", GetType(Integer))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("CPLX", GetType(String))
            Me.Columns.Add("CPMC", GetType(String))
            Me.Columns.Add("GuiG", GetType(String))
            Me.Columns.Add("TXM", GetType(String))
            Me.Columns.Add("PP", GetType(String))
            Me.Columns.Add("JLDW", GetType(String))
            Me.Columns.Add("JHJ", GetType(Decimal))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("Price1", GetType(Decimal))
            Me.Columns.Add("Price2", GetType(Decimal))
            Me.Columns.Add("Price3", GetType(Decimal))
            Me.Columns.Add("Price4", GetType(Decimal))
            Me.Columns.Add("Descri", GetType(String))
            Me.Columns.Add("DKC", GetType(Decimal))
            Me.Columns.Add("GKC", GetType(Decimal))
            Me.PrimaryKey = New DataColumn() {Me.Columns("HWXXID")}
        End Sub
    End Class

    Partial Public Class JSDDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("JSD")
            Me.Columns.Add("JSDID", GetType(Integer))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("KHMC", GetType(String))
            Me.Columns.Add("HTBH", GetType(String))
            Me.Columns.Add("ND", GetType(Integer))
            Me.Columns.Add("YD", GetType(Integer))
            Me.Columns.Add("D1", GetType(DateTime))
            Me.Columns.Add("D2", GetType(DateTime))
            Me.Columns.Add("ZJ", GetType(Decimal))
            Me.Columns.Add("ZF", GetType(Decimal))
            Me.Columns.Add("YKBT", GetType(Decimal))
            Me.Columns.Add("DPF", GetType(Decimal))
            Me.Columns.Add("SJSK", GetType(Decimal))
            Me.Columns.Add("QFJE", GetType(Decimal))
            Me.Columns.Add("JFFS", GetType(String))
            Me.Columns.Add("JSSJ", GetType(DateTime))
            Me.Columns.Add("STATUS", GetType(String))
            Me.PrimaryKey = New DataColumn() {Me.Columns("JSDID")}
        End Sub
    End Class

    ''' <summary>Receivables; used as YS (paid) and YS1 (to be paid).</summary>
    Partial Public Class YSDataTable
        Inherits DataTable

        Public Sub New()
            Me.New("YS")
        End Sub

        Public Sub New(ByVal tableName As String)
            MyBase.New(tableName)
            Me.Columns.Add("YSID", GetType(Integer))
            Me.Columns.Add("YSBH", GetType(String))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("KHBH", GetType(String))
            Me.Columns.Add("Fee", GetType(Decimal))
            Me.Columns.Add("SumFee", GetType(Decimal))
            Me.Columns.Add("Employee", GetType(String))
            Me.Columns.Add("DateOn", GetType(DateTime))
            Me.Columns.Add("Descri", GetType(String))
            Me.Columns.Add("Status", GetType(String))
            Me.PrimaryKey = New DataColumn() {Me.Columns("YSID")}
        End Sub
    End Class

    Partial Public Class CLBTNRDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("CLBTNR")
            Me.Columns.Add("CLBTNRID", GetType(Integer))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("MC", GetType(String))
            Me.Columns.Add("GG", GetType(String))
            Me.Columns.Add("DW", GetType(String))
            Me.Columns.Add("SL1", GetType(String))
            Me.Columns.Add("DateOn", GetType(DateTime))
            Me.Columns.Add("DateOff", GetType(DateTime))
            Me.Columns.Add("TS", GetType(Integer))
            Me.Columns.Add("DJ", GetType(Decimal))
            Me.Columns.Add("ZJ", GetType(Decimal))
            Me.PrimaryKey = New DataColumn() {Me.Columns("CLBTNRID")}
        End Sub
    End Class

    Partial Public Class DSPCNRDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("DSPCNR")
            Me.Columns.Add("DSPCNRID", GetType(Integer))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("MC", GetType(String))
            Me.Columns.Add("GG", GetType(String))
            Me.Columns.Add("DW", GetType(String))
            Me.Columns.Add("DateOn", GetType(DateTime))
            Me.Columns.Add("SL", GetType(String))
            Me.Columns.Add("DJ", GetType(Decimal))
            Me.Columns.Add("ZJ", GetType(Decimal))
            Me.PrimaryKey = New DataColumn() {Me.Columns("DSPCNRID")}
        End Sub
    End Class
End Class

Namespace drabeDexDataSet2TableAdapters

    Public Class HireTableAdapter
        Inherits TableAdapterBase

        Private Const SelectHire As String = "SELECT HireID, BH, KHBH, KHMC, JBR, SFZ, Phone, GDDZ, DateOn, DateOff, SJDate, JFFS, Descri, Status, YaJin, FKFS, Price FROM Hire"

        Public Function Fill(ByVal dataTable As drabeDexDataSet2.HireDataTable) As Integer
            Return FillTable(dataTable, SelectHire)
        End Function

        Public Function FillByBH(ByVal dataTable As drabeDexDataSet2.HireDataTable, ByVal BH As String) As Integer
            Return FillTable(dataTable, SelectHire & " WHERE BH = @BH", "@BH", BH)
        End Function

        Public Function FillByKHBH(ByVal dataTable As drabeDexDataSet2.HireDataTable, ByVal KHBH As String) As Integer
            Return FillTable(dataTable, SelectHire & " WHERE KHBH = @KHBH", "@KHBH", KHBH)
        End Function

        Public Function FillByMC(ByVal dataTable As drabeDexDataSet2.HireDataTable, ByVal KHMC As String) As Integer
            Return FillTable(dataTable, SelectHire & " WHERE KHMC = @KHMC", "@KHMC", KHMC)
        End Function

        Public Function FillByZT(ByVal dataTable As drabeDexDataSet2.HireDataTable, ByVal Status As String) As Integer
            Return FillTable(dataTable, SelectHire & " WHERE Status = @Status", "@Status", Status)
        End Function

        Public Function FillByLXR(ByVal dataTable As drabeDexDataSet2.HireDataTable, ByVal JBR As String) As Integer
            Return FillTable(dataTable, SelectHire & " WHERE JBR = @JBR", "@JBR", JBR)
        End Function

        Public Function FillByPHONE(ByVal dataTable As drabeDexDataSet2.HireDataTable, ByVal Phone As String) As Integer
            Return FillTable(dataTable, SelectHire & " WHERE Phone = @Phone", "@Phone", Phone)
        End Function

        ''' <summary>Approved contracts (status 审核), i.e. the contracts in rent.</summary>
        Public Function FillByshenhe(ByVal dataTable As drabeDexDataSet2.HireDataTable) As Integer
            Return FillTable(dataTable, SelectHire & " WHERE Status = N'审核'")
        End Function

        ''' <summary>Overdue: contracts in rent (status 审核) whose return date is before the given day.</summary>
        Public Function FillByYUQI(ByVal dataTable As drabeDexDataSet2.HireDataTable, ByVal Day As DateTime) As Integer
            Return FillTable(dataTable, SelectHire & " WHERE Status = N'审核' AND DateOff < @Day", "@Day", Day)
        End Function

        Public Function InsertQuery(ByVal BH As String, ByVal KHBH As String, ByVal KHMC As String, ByVal JBR As String, ByVal SFZ As String, ByVal Phone As String, ByVal GDDZ As String, ByVal DateOn As DateTime, ByVal DateOff As DateTime, ByVal SJDate As DateTime, ByVal JFFS As String, ByVal Descri As String, ByVal Status As String, ByVal YaJin As Decimal, ByVal FKFS As String, ByVal Price As Decimal) As Integer
            Return Execute("INSERT INTO Hire (BH, KHBH, KHMC, JBR, SFZ, Phone, GDDZ, DateOn, DateOff, SJDate, JFFS, Descri, Status, YaJin, FKFS, Price) " &
                           "VALUES (@BH, @KHBH, @KHMC, @JBR, @SFZ, @Phone, @GDDZ, @DateOn, @DateOff, @SJDate, @JFFS, @Descri, @Status, @YaJin, @FKFS, @Price)",
                           "@BH", BH, "@KHBH", KHBH, "@KHMC", KHMC, "@JBR", JBR, "@SFZ", SFZ, "@Phone", Phone, "@GDDZ", GDDZ, "@DateOn", DateOn, "@DateOff", DateOff,
                           "@SJDate", SJDate, "@JFFS", JFFS, "@Descri", Descri, "@Status", Status, "@YaJin", YaJin, "@FKFS", FKFS, "@Price", Price)
        End Function

        Public Function UpdateQuery(ByVal BH As String, ByVal KHBH As String, ByVal KHMC As String, ByVal JBR As String, ByVal SFZ As String, ByVal Phone As String, ByVal GDDZ As String, ByVal DateOn As DateTime, ByVal DateOff As DateTime, ByVal SJDate As DateTime, ByVal JFFS As String, ByVal Descri As String, ByVal Status As String, ByVal YaJin As Decimal, ByVal FKFS As String, ByVal Price As Decimal, ByVal HireID As Integer) As Integer
            Return Execute("UPDATE Hire SET BH = @BH, KHBH = @KHBH, KHMC = @KHMC, JBR = @JBR, SFZ = @SFZ, Phone = @Phone, GDDZ = @GDDZ, DateOn = @DateOn, DateOff = @DateOff, " &
                           "SJDate = @SJDate, JFFS = @JFFS, Descri = @Descri, Status = @Status, YaJin = @YaJin, FKFS = @FKFS, Price = @Price WHERE HireID = @HireID",
                           "@BH", BH, "@KHBH", KHBH, "@KHMC", KHMC, "@JBR", JBR, "@SFZ", SFZ, "@Phone", Phone, "@GDDZ", GDDZ, "@DateOn", DateOn, "@DateOff", DateOff,
                           "@SJDate", SJDate, "@JFFS", JFFS, "@Descri", Descri, "@Status", Status, "@YaJin", YaJin, "@FKFS", FKFS, "@Price", Price, "@HireID", HireID)
        End Function

        Public Function DeleteQuery(ByVal HireID As Integer) As Integer
            Return Execute("DELETE FROM Hire WHERE HireID = @HireID", "@HireID", HireID)
        End Function

        Public Function SHENHE(ByVal Status As String, ByVal HireID As Integer) As Integer
            Return Execute("UPDATE Hire SET Status = @Status WHERE HireID = @HireID", "@Status", Status, "@HireID", HireID)
        End Function

        ''' <summary>
        ''' Adds a line's rent to the contract's rent. The caller passes the rent negated, so it is
        ''' subtracted here, which leaves Price equal to the total the contract screen shows.
        ''' </summary>
        Public Function UpdateQueryZuJin(ByVal ZuJin As Decimal, ByVal BH As String) As Integer
            Return Execute("UPDATE Hire SET Price = Price - @ZuJin WHERE BH = @BH", "@ZuJin", ZuJin, "@BH", BH)
        End Function
    End Class

    Public Class HireNRTableAdapter
        Inherits TableAdapterBase

        Public Function FillBYBH(ByVal dataTable As drabeDexDataSet2.HireNRDataTable, ByVal BH As String) As Integer
            Return FillTable(dataTable, "SELECT HireNRID, BH, BM, LX, MC, GG, DW, SL, DJ, ZJ, Status, GHSJ FROM HireNR WHERE BH = @BH", "@BH", BH)
        End Function

        Public Function DeleteQuery(ByVal HireNRID As Integer) As Integer
            Return Execute("DELETE FROM HireNR WHERE HireNRID = @HireNRID", "@HireNRID", HireNRID)
        End Function

        Public Function DeleteQueryBH(ByVal BH As String) As Integer
            Return Execute("DELETE FROM HireNR WHERE BH = @BH", "@BH", BH)
        End Function

        Public Function UpdateStatus(ByVal Status As String, ByVal GHSJ As DateTime, ByVal HireNRID As Integer) As Integer
            Return Execute("UPDATE HireNR SET Status = @Status, GHSJ = @GHSJ WHERE HireNRID = @HireNRID", "@Status", Status, "@GHSJ", GHSJ, "@HireNRID", HireNRID)
        End Function
    End Class

    Public Class HireNR2TableAdapter
        Inherits TableAdapterBase

        Public Function Fill(ByVal dataTable As drabeDexDataSet2.HireNRDataTable, ByVal BH As String) As Integer
            Return FillTable(dataTable, "SELECT HireNRID, BH, BM, LX, MC, GG, DW, SL, DJ, ZJ, Status, GHSJ FROM HireNR WHERE BH = @BH", "@BH", BH)
        End Function

        Public Function InsertQuery(ByVal BM As String, ByVal LX As String, ByVal MC As String, ByVal GG As String, ByVal DW As String, ByVal SL As String, ByVal DJ As Decimal, ByVal ZJ As Decimal, ByVal BH As String) As Integer
            Return Execute("INSERT INTO HireNR (BM, LX, MC, GG, DW, SL, DJ, ZJ, BH) VALUES (@BM, @LX, @MC, @GG, @DW, @SL, @DJ, @ZJ, @BH)",
                           "@BM", BM, "@LX", LX, "@MC", MC, "@GG", GG, "@DW", DW, "@SL", SL, "@DJ", DJ, "@ZJ", ZJ, "@BH", BH)
        End Function
    End Class

    Public Class JSDTableAdapter
        Inherits TableAdapterBase

        Public Function FillByHTBH(ByVal dataTable As drabeDexDataSet2.JSDDataTable, ByVal HTBH As String) As Integer
            Return FillTable(dataTable, "SELECT JSDID, BH, KHMC, HTBH, ND, YD, D1, D2, ZJ, ZF, YKBT, DPF, SJSK, QFJE, JFFS, JSSJ, STATUS FROM JSD WHERE HTBH = @HTBH", "@HTBH", HTBH)
        End Function

        Public Function InsertQuery(ByVal BH As String, ByVal KHMC As String, ByVal HTBH As String, ByVal ND As Integer, ByVal YD As Integer, ByVal D1 As DateTime, ByVal D2 As DateTime, ByVal ZJ As Decimal, ByVal ZF As Decimal, ByVal YKBT As Decimal, ByVal DPF As Decimal, ByVal SJSK As Decimal, ByVal QFJE As Decimal, ByVal JFFS As String, ByVal JSSJ As DateTime, ByVal STATUS As String) As Integer
            Return Execute("INSERT INTO JSD (BH, KHMC, HTBH, ND, YD, D1, D2, ZJ, ZF, YKBT, DPF, SJSK, QFJE, JFFS, JSSJ, STATUS) " &
                           "VALUES (@BH, @KHMC, @HTBH, @ND, @YD, @D1, @D2, @ZJ, @ZF, @YKBT, @DPF, @SJSK, @QFJE, @JFFS, @JSSJ, @STATUS)",
                           "@BH", BH, "@KHMC", KHMC, "@HTBH", HTBH, "@ND", ND, "@YD", YD, "@D1", D1, "@D2", D2, "@ZJ", ZJ, "@ZF", ZF, "@YKBT", YKBT,
                           "@DPF", DPF, "@SJSK", SJSK, "@QFJE", QFJE, "@JFFS", JFFS, "@JSSJ", JSSJ, "@STATUS", STATUS)
        End Function

        Public Function DeleteQueryHTBH(ByVal HTBH As String) As Integer
            Return Execute("DELETE FROM JSD WHERE HTBH = @HTBH", "@HTBH", HTBH)
        End Function
    End Class

    Public Class YSTableAdapter
        Inherits TableAdapterBase

        ''' <summary>The contract's receivables that are paid (status 完成).</summary>
        Public Function FillWANCHENG(ByVal dataTable As drabeDexDataSet2.YSDataTable, ByVal BH As String) As Integer
            Return FillTable(dataTable, "SELECT YSID, YSBH, BH, KHBH, Fee, SumFee, Employee, DateOn, Descri, Status FROM YS WHERE BH = @BH AND Status = N'完成'", "@BH", BH)
        End Function
    End Class

    Public Class YS1TableAdapter
        Inherits TableAdapterBase

        ''' <summary>The contract's receivables still to be paid (status 待付).</summary>
        Public Function FillDAIFU(ByVal dataTable As drabeDexDataSet2.YSDataTable, ByVal BH As String) As Integer
            Return FillTable(dataTable, "SELECT YSID, YSBH, BH, KHBH, Fee, SumFee, Employee, DateOn, Descri, Status FROM YS WHERE BH = @BH AND Status = N'待付'", "@BH", BH)
        End Function
    End Class

    Public Class CLBTNRTableAdapter
        Inherits TableAdapterBase

        Public Function FillByBH(ByVal dataTable As drabeDexDataSet2.CLBTNRDataTable, ByVal BH As String) As Integer
            Return FillTable(dataTable, "SELECT CLBTNRID, BH, MC, GG, DW, SL1, DateOn, DateOff, TS, DJ, ZJ FROM CLBTNR WHERE BH = @BH", "@BH", BH)
        End Function
    End Class

    Public Class DSPCNRTableAdapter
        Inherits TableAdapterBase

        Public Function FillByBH(ByVal dataTable As drabeDexDataSet2.DSPCNRDataTable, ByVal BH As String) As Integer
            Return FillTable(dataTable, "SELECT DSPCNRID, BH, MC, GG, DW, DateOn, SL, DJ, ZJ FROM DSPCNR WHERE BH = @BH", "@BH", BH)
        End Function
    End Class
End Namespace
