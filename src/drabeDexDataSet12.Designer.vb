''' <summary>
''' Products with their current stock: HWXX.Expr1 is the sum of the product's stock movements (DQKC.SL).
''' </summary>
Partial Public Class drabeDexDataSet12
    Inherits DataSet

    Public Sub New()
        Me.DataSetName = "drabeDexDataSet12"
        Me.Tables.Add(New HWXXDataTable())
    End Sub

    Public ReadOnly Property HWXX As HWXXDataTable
        Get
            Return CType(Me.Tables("HWXX"), HWXXDataTable)
        End Get
    End Property

    Partial Public Class HWXXDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("HWXX")
            Me.Columns.Add("HWXXID", GetType(Integer))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("CPLX", GetType(String))
            Me.Columns.Add("CPMC", GetType(String))
            Me.Columns.Add("GuiG", GetType(String))
            Me.Columns.Add("TXM", GetType(String))
            Me.Columns.Add("PP", GetType(String))
            Me.Columns.Add("JLDW", GetType(String))
            Me.Columns.Add("DKC", GetType(Decimal))
            Me.Columns.Add("GKC", GetType(Decimal))
            Me.Columns.Add("Expr1", GetType(Decimal))
            Me.PrimaryKey = New DataColumn() {Me.Columns("HWXXID")}
        End Sub
    End Class
End Class

Namespace drabeDexDataSet12TableAdapters

    Public Class HWXXTableAdapter
        Inherits TableAdapterBase

        Private Const SelectStock As String = "SELECT HWXXID, BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, DKC, GKC, " &
            "COALESCE((SELECT SUM(DQKC.SL) FROM DQKC WHERE DQKC.BM = HWXX.BH), 0) AS Expr1 FROM HWXX"

        Public Function Fill(ByVal dataTable As drabeDexDataSet12.HWXXDataTable) As Integer
            Return FillTable(dataTable, SelectStock)
        End Function

        Public Function FillByBH(ByVal dataTable As drabeDexDataSet12.HWXXDataTable, ByVal BH As String) As Integer
            Return FillTable(dataTable, SelectStock & " WHERE BH = @BH", "@BH", BH)
        End Function

        Public Function FillByLX(ByVal dataTable As drabeDexDataSet12.HWXXDataTable, ByVal CPLX As String) As Integer
            Return FillTable(dataTable, SelectStock & " WHERE CPLX = @CPLX", "@CPLX", CPLX)
        End Function

        Public Function FillByMC(ByVal dataTable As drabeDexDataSet12.HWXXDataTable, ByVal CPMC As String) As Integer
            Return FillTable(dataTable, SelectStock & " WHERE CPMC = @CPMC", "@CPMC", CPMC)
        End Function

        Public Function FillByGG(ByVal dataTable As drabeDexDataSet12.HWXXDataTable, ByVal GuiG As String) As Integer
            Return FillTable(dataTable, SelectStock & " WHERE GuiG = @GuiG", "@GuiG", GuiG)
        End Function

        Public Function FillByTXM(ByVal dataTable As drabeDexDataSet12.HWXXDataTable, ByVal TXM As String) As Integer
            Return FillTable(dataTable, SelectStock & " WHERE TXM = @TXM", "@TXM", TXM)
        End Function

        Public Function FillByPP(ByVal dataTable As drabeDexDataSet12.HWXXDataTable, ByVal PP As String) As Integer
            Return FillTable(dataTable, SelectStock & " WHERE PP = @PP", "@PP", PP)
        End Function
    End Class
End Namespace
