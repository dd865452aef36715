''' <summary>
''' Equipment units: DataTable1 is QCLBK (one row per serial number) with the product type and name
''' of its product from HWXX.
''' </summary>
Partial Public Class drabeDexDataSet11
    Inherits DataSet

    Public Sub New()
        Me.DataSetName = "drabeDexDataSet11"
        Me.Tables.Add(New DataTable1DataTable())
    End Sub

    Public ReadOnly Property DataTable1 As DataTable1DataTable
        Get
            Return CType(Me.Tables("DataTable1"), DataTable1DataTable)
        End Get
    End Property

    Partial Public Class DataTable1DataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("DataTable1")
            Me.Columns.Add("QCLBKID", GetType(Integer))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("CPLX", GetType(String))
            Me.Columns.Add("CPMC", GetType(String))
            Me.Columns.Add("SerialNumber", GetType(String))
            Me.Columns.Add("CK", GetType(String))
            Me.Columns.Add("Status", GetType(String))
            Me.Columns.Add("Descri", GetType(String))
            Me.PrimaryKey = New DataColumn() {Me.Columns("QCLBKID")}
        End Sub
    End Class
End Class

Namespace drabeDexDataSet11TableAdapters

    Public Class DataTable1TableAdapter
        Inherits TableAdapterBase

        Private Const SelectUnits As String = "SELECT QCLBK.QCLBKID, QCLBK.BH, HWXX.CPLX, HWXX.CPMC, QCLBK.SerialNumber, QCLBK.CK, QCLBK.Status, QCLBK.Descri FROM QCLBK LEFT JOIN HWXX ON QCLBK.BH = HWXX.BH"

        Public Function Fill(ByVal dataTable As drabeDexDataSet11.DataTable1DataTable) As Integer
            Return FillTable(dataTable, SelectUnits)
        End Function

        ''' <summary>The units of one product (every status; the caller checks for 待租).</summary>
        Public Function FillByBM(ByVal dataTable As drabeDexDataSet11.DataTable1DataTable, ByVal BH As String) As Integer
            Return FillTable(dataTable, SelectUnits & " WHERE QCLBK.BH = @BH", "@BH", BH)
        End Function

        Public Function FillByID(ByVal dataTable As drabeDexDataSet11.DataTable1DataTable, ByVal QCLBKID As Integer) As Integer
            Return FillTable(dataTable, SelectUnits & " WHERE QCLBK.QCLBKID = @QCLBKID", "@QCLBKID", QCLBKID)
        End Function

        Public Function InsertQuery(ByVal SerialNumber As String, ByVal BH As String, ByVal Status As String, ByVal CK As String, ByVal Descri As String) As Integer
            Return Execute("INSERT INTO QCLBK (SerialNumber, BH, Status, CK, Descri) VALUES (@SerialNumber, @BH, @Status, @CK, @Descri)",
                           "@SerialNumber", SerialNumber, "@BH", BH, "@Status", Status, "@CK", CK, "@Descri", Descri)
        End Function

        Public Function UpdateQuery(ByVal SerialNumber As String, ByVal BH As String, ByVal Status As String, ByVal CK As String, ByVal Descri As String, ByVal QCLBKID As Integer) As Integer
            Return Execute("UPDATE QCLBK SET SerialNumber = @SerialNumber, BH = @BH, Status = @Status, CK = @CK, Descri = @Descri WHERE QCLBKID = @QCLBKID",
                           "@SerialNumber", SerialNumber, "@BH", BH, "@Status", Status, "@CK", CK, "@Descri", Descri, "@QCLBKID", QCLBKID)
        End Function

        Public Function DeleteQuery(ByVal QCLBKID As Integer) As Integer
            Return Execute("DELETE FROM QCLBK WHERE QCLBKID = @QCLBKID", "@QCLBKID", QCLBKID)
        End Function

        Public Function UpdateStatus(ByVal Status As String, ByVal QCLBKID As Integer) As Integer
            Return Execute("UPDATE QCLBK SET Status = @Status WHERE QCLBKID = @QCLBKID", "@Status", Status, "@QCLBKID", QCLBKID)
        End Function

        ''' <summary>Sets the status of the unit with the given serial number.</summary>
        Public Function UpdateQuery1(ByVal Status As String, ByVal SerialNumber As String) As Integer
            Return Execute("UPDATE QCLBK SET Status = @Status WHERE SerialNumber = @SerialNumber", "@Status", Status, "@SerialNumber", SerialNumber)
        End Function
    End Class
End Namespace
