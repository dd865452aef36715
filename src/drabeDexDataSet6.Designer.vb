''' <summary>
''' Returned contract lines (HireghNR: the HireNR lines whose status is 归还, with the check-in
''' columns) and the receivables (YS) that a new contract creates.
''' </summary>
Partial Public Class drabeDexDataSet6
    Inherits DataSet

    Public Sub New()
        Me.DataSetName = "drabeDexDataSet6"
        Me.Tables.Add(New HireghNRDataTable())
        Me.Tables.Add(New YSDataTable())
    End Sub

    Public ReadOnly Property HireghNR As HireghNRDataTable
        Get
            Return CType(Me.Tables("HireghNR"), HireghNRDataTable)
        End Get
    End Property

    Public ReadOnly Property YS As YSDataTable
        Get
            Return CType(Me.Tables("YS"), YSDataTable)
        End Get
    End Property

    Partial Public Class HireghNRDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("HireghNR")
            Me.Columns.Add("HireghNRID", GetType(Integer))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("BM", GetType(String))
            Me.Columns.Add("LX", GetType(String))
            Me.Columns.Add("MC", GetType(String))
            Me.Columns.Add("GG", GetType(String))
            Me.Columns.Add("DW", GetType(String))
            Me.Columns.Add("GHSJ", GetType(DateTime))
            Me.Columns.Add("SL", GetType(String))
            Me.Columns.Add("RKSJ", GetType(DateTime))
            Me.Columns.Add("Descri", GetType(String))
            Me.Columns.Add("QDSL", GetType(Integer))
            Me.PrimaryKey = New DataColumn() {Me.Columns("HireghNRID")}
        End Sub
    End Class

    Partial Public Class YSDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("YS")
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
End Class

Namespace drabeDexDataSet6TableAdapters

    Public Class HireghNRTableAdapter
        Inherits TableAdapterBase

        Public Function FillByBH(ByVal dataTable As drabeDexDataSet6.HireghNRDataTable, ByVal BH As String) As Integer
            Return FillTable(dataTable, "SELECT HireNRID AS HireghNRID, BH, BM, LX, MC, GG, DW, GHSJ, SL, RKSJ, Descri, QDSL FROM HireNR WHERE BH = @BH AND Status = N'归还'", "@BH", BH)
        End Function

        ''' <summary>Checks a returned line into stock: the checked quantity, the remark and the stock-in time.</summary>
        Public Function UpdateQuery(ByVal QDSL As Integer, ByVal Descri As String, ByVal RKSJ As DateTime, ByVal HireghNRID As Integer) As Integer
            Return Execute("UPDATE HireNR SET QDSL = @QDSL, Descri = @Descri, RKSJ = @RKSJ WHERE HireNRID = @HireghNRID",
                           "@QDSL", QDSL, "@Descri", Descri, "@RKSJ", RKSJ, "@HireghNRID", HireghNRID)
        End Function
    End Class

    Public Class YSTableAdapter
        Inherits TableAdapterBase

        Public Function InsertQuery(ByVal YSBH As String, ByVal BH As String, ByVal KHBH As String, ByVal Fee As Decimal, ByVal SumFee As Decimal, ByVal Employee As String, ByVal DateOn As DateTime, ByVal Descri As String, ByVal SSFee As Decimal, ByVal SKFS As String, ByVal LRSJ As DateTime, ByVal Status As String, ByVal PJH As String, ByVal SL As Integer, ByVal ZQ As Integer, ByVal JMJE As Decimal) As Integer
            Return Execute("INSERT INTO YS (YSBH, BH, KHBH, Fee, SumFee, Employee, DateOn, Descri, SSFee, SKFS, LRSJ, Status, PJH, SL, ZQ, JMJE) " &
                           "VALUES (@YSBH, @BH, @KHBH, @Fee, @SumFee, @Employee, @DateOn, @Descri, @SSFee, @SKFS, @LRSJ, @Status, @PJH, @SL, @ZQ, @JMJE)",
                           "@YSBH", YSBH, "@BH", BH, "@KHBH", KHBH, "@Fee", Fee, "@SumFee", SumFee, "@Employee", Employee, "@DateOn", DateOn, "@Descri", Descri,
                           "@SSFee", SSFee, "@SKFS", SKFS, "@LRSJ", LRSJ, "@Status", Status, "@PJH", PJH, "@SL", SL, "@ZQ", ZQ, "@JMJE", JMJE)
        End Function

        Public Function DeleteQueryBH(ByVal BH As String) As Integer
            Return Execute("DELETE FROM YS WHERE BH = @BH", "@BH", BH)
        End Function
    End Class
End Namespace
