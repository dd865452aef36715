' Each Show method hands Query a SQL text, a function that turns the reader's current row into a
' record, and optional name/value parameter pairs. Query opens its own connection from the Power
' module's myConnection, reads every row and returns the records in a Collection. Text and Number
' turn NULL columns into an empty string or 0, so callers never see DBNull. The record classes
' below hold only the columns these queries read.
Imports System.Data.SqlClient

''' <summary>
''' Reads the lookup lists (warehouses, employees, product types and names, products, purchase
''' types, suppliers, departments, payment methods) for the combo boxes and lists of the screens.
''' Every Show… method returns a Collection of records of one class.
''' </summary>
Public Class eCommDBCall

    Public Function ShowCK() As Collection
        ' Rows come in CKID order though only the name is returned.
        Return Query("SELECT MC FROM CK ORDER BY CKID", Function(dr) New WarehouseRecord With {.MC = Text(dr, "MC")})
    End Function

    Public Function ShowEmployee() As Collection
        Return Query("SELECT EmployeeName FROM Employee ORDER BY EmployeeID", Function(dr) New Employee With {.EmployeeName = Text(dr, "EmployeeName")})
    End Function

    Public Function ShowCPLX() As Collection
        Return Query("SELECT CPLXID, MC FROM CPLX ORDER BY CPLXID", Function(dr) New CPLX With {.ID = CInt(dr("CPLXID")), .MC = Text(dr, "MC")})
    End Function

    ''' <summary>The product type with the given name.</summary>
    Public Function ShowCPLXByMC(ByVal sMC As String) As Collection
        ' A name that matches no row gives an empty Collection; a repeated name gives one record
        ' per match.
        Return Query("SELECT CPLXID, MC FROM CPLX WHERE MC = @MC", Function(dr) New CPLX With {.ID = CInt(dr("CPLXID")), .MC = Text(dr, "MC")}, "@MC", sMC)
    End Function

    ''' <summary>The product names of the product type with the given ID.</summary>
    Public Function ShowCPMCByLX(ByVal sCPLXID As Integer) As Collection
        Return Query("SELECT CPMCID, MC FROM CPMC WHERE CPLXID = @CPLXID ORDER BY CPMCID", Function(dr) New CPMC With {.ID = CInt(dr("CPMCID")), .MC = Text(dr, "MC")}, "@CPLXID", sCPLXID)
    End Function

    Public Function ShowHWXX() As Collection
        ' ReadHWXX reads columns by name, so the table must have every one of them or the reader
        ' throws.
        Return Query("SELECT * FROM HWXX ORDER BY HWXXID", AddressOf ReadHWXX)
    End Function

    ''' <summary>Runs the product query the caller built (a SELECT on HWXX).</summary>
    Public Function ShowHWXXByWN(ByVal sql As String) As Collection
        ' The text is run exactly as given, with no parameters, and must return every column
        ' ReadHWXX reads by name.
        Return Query(sql, AddressOf ReadHWXX)
    End Function

    Public Function ShowCGLX() As Collection
        Return Query("SELECT MC FROM CGLX ORDER BY CGLXID", Function(dr) New CGLX With {.MC = Text(dr, "MC")})
    End Function

    Public Function ShowGYS() As Collection
        Return Query("SELECT MC FROM GYS ORDER BY GYSID", Function(dr) New SupplierRecord With {.MC = Text(dr, "MC")})
    End Function

    Public Function ShowBM() As Collection
        Return Query("SELECT MC FROM BM ORDER BY BMID", Function(dr) New DepartmentRecord With {.MC = Text(dr, "MC")})
    End Function

    Public Function ShowZFFS() As Collection
        Return Query("SELECT MC FROM ZFFS ORDER BY ZFFSID", Function(dr) New ZFFS With {.MC = Text(dr, "MC")})
    End Function

    ''' <summary>
    ''' HWXXID goes through CInt, so it must not be NULL; every other field is NULL-tolerant through
    ''' Text or Number.
    ''' </summary>
    Private Function ReadHWXX(ByVal dr As SqlDataReader) As Object
        Return New HWXX With {.ID = CInt(dr("HWXXID")), .BH = Text(dr, "BH"), .CPLX = Text(dr, "CPLX"), .CPMC = Text(dr, "CPMC"),
            .GuiG = Text(dr, "GuiG"), .TXM = Text(dr, "TXM"), .PP = Text(dr, "PP"), .JLDW = Text(dr, "JLDW"), .JHJ = Number(dr, "JHJ"),
            .Price = Number(dr, "Price"), .DKC = Number(dr, "DKC"), .GKC = Number(dr, "GKC"), .Descri = Text(dr, "Descri")}
    End Function

    Private Shared Function Text(ByVal dr As SqlDataReader, ByVal name As String) As String
        ' DBNull.ToString gives an empty string, so a NULL text column reads as "".
        Return dr(name).ToString()
    End Function

    Private Shared Function Number(ByVal dr As SqlDataReader, ByVal name As String) As Decimal
        ' A NULL amount or quantity reads as 0 instead of failing in CDec.
        If IsDBNull(dr(name)) Then
            Return 0
        End If
        Return CDec(dr(name))
    End Function

    ''' <summary>Runs the query on myConnection and makes one record of each row.</summary>
    Private Function Query(ByVal sql As String, ByVal makeRecord As Func(Of SqlDataReader, Object), ByVal ParamArray params() As Object) As Collection
        ' A VB Collection is indexed from 1, so callers reading by position start at 1.
        Dim records As New Collection
        Using con As New SqlConnection(myConnection)
            Dim cmd As New SqlCommand(sql, con)
            ' Pairs are read two at a time: ("@MC", "x") adds one parameter, and an odd last name
            ' is ignored. Unlike TableAdapterBase, a Nothing value is not replaced with
            ' DBNull.Value here.
            For i As Integer = 0 To params.Length - 2 Step 2
                cmd.Parameters.AddWithValue(CStr(params(i)), params(i + 1))
            Next
            con.Open()
            ' The nested Using closes the reader before its connection.
            Using dr As SqlDataReader = cmd.ExecuteReader()
                While dr.Read()
                    records.Add(makeRecord(dr))
                End While
            End Using
        End Using
        Return records
    End Function
End Class

''' <summary>A warehouse.</summary>
Public Class WarehouseRecord
    Public Property MC As String
End Class

Public Class Employee
    Public Property EmployeeName As String
End Class

''' <summary>A product type.</summary>
Public Class CPLX
    Public Property ID As Integer
    Public Property MC As String
End Class

''' <summary>A product name of a product type.</summary>
Public Class CPMC
    Public Property ID As Integer
    Public Property MC As String
End Class

''' <summary>A product.</summary>
Public Class HWXX
    ''' <summary>
    ''' Filled only by ReadHWXX; JHJ, Price, DKC and GKC hold 0 where the column is NULL.
    ''' </summary>
    Public Property ID As Integer
    Public Property BH As String
    Public Property CPLX As String
    Public Property CPMC As String
    Public Property GuiG As String
    Public Property TXM As String
    Public Property PP As String
    Public Property JLDW As String
    Public Property JHJ As Decimal
    Public Property Price As Decimal
    Public Property DKC As Decimal
    Public Property GKC As Decimal
    Public Property Descri As String
End Class

''' <summary>A purchase type.</summary>
Public Class CGLX
    Public Property MC As String
End Class

Public Class SupplierRecord
    Public Property MC As String
End Class

Public Class DepartmentRecord
    Public Property MC As String
End Class

''' <summary>A payment method.</summary>
Public Class ZFFS
    Public Property MC As String
End Class
