' drabeDexDataSet4: payment notes (frmFKD) and the accounts they pay from.
' The plainest working form of the typed DataSet: its tables (with the columns the bindings, grids
' and code name) are created in the constructor; no typed rows, events or schema serialization.
Public Class drabeDexDataSet4
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "drabeDexDataSet4"
        Me.Tables.Add(New FKDDataTable())
        Me.Tables.Add(New FKDNRDataTable())
        Me.Tables.Add(New ZHXXDataTable())
        Me.Tables.Add(New ZHMXDataTable())
        Me.Tables.Add(New YUFDDataTable())
        Me.Tables.Add(New DataTable1DataTable())
        Me.Tables.Add(New DataTable2DataTable())
    End Sub

    Public ReadOnly Property FKD() As FKDDataTable
        Get
            Return CType(Me.Tables("FKD"), FKDDataTable)
        End Get
    End Property

    Public ReadOnly Property FKDNR() As FKDNRDataTable
        Get
            Return CType(Me.Tables("FKDNR"), FKDNRDataTable)
        End Get
    End Property

    Public ReadOnly Property ZHXX() As ZHXXDataTable
        Get
            Return CType(Me.Tables("ZHXX"), ZHXXDataTable)
        End Get
    End Property

    Public ReadOnly Property ZHMX() As ZHMXDataTable
        Get
            Return CType(Me.Tables("ZHMX"), ZHMXDataTable)
        End Get
    End Property

    Public ReadOnly Property YUFD() As YUFDDataTable
        Get
            Return CType(Me.Tables("YUFD"), YUFDDataTable)
        End Get
    End Property

    Public ReadOnly Property DataTable1() As DataTable1DataTable
        Get
            Return CType(Me.Tables("DataTable1"), DataTable1DataTable)
        End Get
    End Property

    Public ReadOnly Property DataTable2() As DataTable2DataTable
        Get
            Return CType(Me.Tables("DataTable2"), DataTable2DataTable)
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

    Public Class FKDDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("FKD")
            SetKey(Me, Me.Columns.Add("FKDID", GetType(Integer)))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("GLDD", GetType(String))
            Me.Columns.Add("DateOn", GetType(DateTime))
            Me.Columns.Add("GYS", GetType(String))
            Me.Columns.Add("LXR", GetType(String))
            Me.Columns.Add("Phone", GetType(String))
            Me.Columns.Add("FKFS", GetType(String))
            Me.Columns.Add("JSJE", GetType(Decimal))
            Me.Columns.Add("SFJE", GetType(Decimal))
            Me.Columns.Add("JMJE", GetType(Decimal))
            Me.Columns.Add("ZH", GetType(String))
            Me.Columns.Add("MC", GetType(String))
            Me.Columns.Add("JBR", GetType(String))
            Me.Columns.Add("BM", GetType(String))
            Me.Columns.Add("Status", GetType(String))
            Me.Columns.Add("Descri", GetType(String))
        End Sub
    End Class

    Public Class FKDNRDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("FKDNR")
            SetKey(Me, Me.Columns.Add("FKDNRID", GetType(Integer)))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("DYBH", GetType(String))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("Status", GetType(String))
        End Sub
    End Class

    Public Class ZHXXDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ZHXX")
            SetKey(Me, Me.Columns.Add("ZHXXID", GetType(Integer)))
            Me.Columns.Add("ZH", GetType(String))
            Me.Columns.Add("YE", GetType(Decimal))
            Me.Columns.Add("Descri", GetType(String))
        End Sub
    End Class

    Public Class ZHMXDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ZHMX")
            SetKey(Me, Me.Columns.Add("ZHMXID", GetType(Integer)))
            Me.Columns.Add("ZH", GetType(String))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("DateOn", GetType(DateTime))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("Descri", GetType(String))
        End Sub
    End Class

    Public Class YUFDDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("YUFD")
            SetKey(Me, Me.Columns.Add("YUFDID", GetType(Integer)))
            Me.Columns.Add("BH", GetType(String))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("GYS", GetType(String))
            Me.Columns.Add("DateOn", GetType(DateTime))
        End Sub
    End Class

    Public Class DataTable1DataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DataTable1")
            Me.Columns.Add("Expr1", GetType(Decimal))
        End Sub
    End Class

    Public Class DataTable2DataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DataTable2")
            Me.Columns.Add("Expr1", GetType(Decimal))
        End Sub
    End Class
End Class

Namespace drabeDexDataSet4TableAdapters

    ''' <summary>付款单 (FKD).</summary>
    Public Class FKDTableAdapter
        Inherits UpdatingTableAdapter

        Public Function Fill(ByVal dataTable As drabeDexDataSet4.FKDDataTable) As Integer
            Return FillTable(dataTable, "SELECT FKDID, BH, GLDD, DateOn, GYS, LXR, Phone, FKFS, JSJE, SFJE, JMJE, ZH, MC, JBR, BM, Status, Descri FROM FKD")
        End Function
    End Class

    ''' <summary>付款单内容 (FKDNR): the payables (DYBH = YFD.BH) a payment note pays.</summary>
    Public Class FKDNRTableAdapter
        Inherits UpdatingTableAdapter

        Public Function Fill(ByVal dataTable As drabeDexDataSet4.FKDNRDataTable) As Integer
            Return FillTable(dataTable, "SELECT FKDNRID, BH, DYBH, Price, Status FROM FKDNR")
        End Function
    End Class

    ''' <summary>账户信息 (ZHXX): the accounts payments are made from, with their balance YE.</summary>
    Public Class ZHXXTableAdapter
        Inherits UpdatingTableAdapter

        Public Function Fill(ByVal dataTable As drabeDexDataSet4.ZHXXDataTable) As Integer
            Return FillTable(dataTable, "SELECT ZHXXID, ZH, YE, Descri FROM ZHXX")
        End Function
    End Class

    ''' <summary>账户明细 (ZHMX): the movements of an account.</summary>
    Public Class ZHMXTableAdapter
        Inherits UpdatingTableAdapter

        Public Function Fill(ByVal dataTable As drabeDexDataSet4.ZHMXDataTable) As Integer
            Return FillTable(dataTable, "SELECT ZHMXID, ZH, BH, DateOn, Price, Descri FROM ZHMX")
        End Function
    End Class

    ''' <summary>预付单 (YUFD).</summary>
    Public Class YUFDTableAdapter
        Inherits UpdatingTableAdapter

        Public Function Fill(ByVal dataTable As drabeDexDataSet4.YUFDDataTable) As Integer
            Return FillTable(dataTable, "SELECT YUFDID, BH, Price, GYS, DateOn FROM YUFD")
        End Function
    End Class

    ''' <summary>The 预付 sum shown on frmFKD (Expr1).</summary>
    Public Class DataTable1TableAdapter
        Inherits TableAdapterBase

        Public Function Fill(ByVal dataTable As drabeDexDataSet4.DataTable1DataTable) As Integer
            Return FillTable(dataTable, "SELECT SUM(Price) AS Expr1 FROM YUFD")
        End Function
    End Class

    ''' <summary>The 已付 sum shown on frmFKD (Expr1).</summary>
    Public Class DataTable2TableAdapter
        Inherits TableAdapterBase

        Public Function Fill(ByVal dataTable As drabeDexDataSet4.DataTable2DataTable) As Integer
            Return FillTable(dataTable, "SELECT SUM(SFJE) AS Expr1 FROM FKD")
        End Function
    End Class

    ''' <summary>
    ''' Saves the tables of drabeDexDataSet4 through the adapters it is given. The adapters of tables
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

        Public Property FKDTableAdapter As FKDTableAdapter
        Public Property FKDNRTableAdapter As FKDNRTableAdapter
        Public Property ZHXXTableAdapter As ZHXXTableAdapter
        Public Property ZHMXTableAdapter As ZHMXTableAdapter
        Public Property YUFDTableAdapter As YUFDTableAdapter

        Public Property CGTHTableAdapter As Global.System.ComponentModel.Component
        Public Property CKDTableAdapter As Global.System.ComponentModel.Component
        Public Property CKDNRTableAdapter As Global.System.ComponentModel.Component
        Public Property LSDDTableAdapter As Global.System.ComponentModel.Component
        Public Property LSNRTableAdapter As Global.System.ComponentModel.Component
        Public Property THNRTableAdapter As Global.System.ComponentModel.Component
        Public Property TKDTableAdapter As Global.System.ComponentModel.Component
        Public Property ZJRZTableAdapter As Global.System.ComponentModel.Component

        ''' <summary>Writes the inserted, changed and deleted rows of each table that has an adapter here.</summary>
        Public Function UpdateAll(ByVal dataSet As drabeDexDataSet4) As Integer
            Dim count As Integer = 0
            If FKDTableAdapter IsNot Nothing Then count += FKDTableAdapter.Update(dataSet.FKD)
            If FKDNRTableAdapter IsNot Nothing Then count += FKDNRTableAdapter.Update(dataSet.FKDNR)
            If ZHXXTableAdapter IsNot Nothing Then count += ZHXXTableAdapter.Update(dataSet.ZHXX)
            If ZHMXTableAdapter IsNot Nothing Then count += ZHMXTableAdapter.Update(dataSet.ZHMX)
            If YUFDTableAdapter IsNot Nothing Then count += YUFDTableAdapter.Update(dataSet.YUFD)
            Return count
        End Function
    End Class

End Namespace
