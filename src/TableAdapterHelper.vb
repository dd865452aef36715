Imports System.Data.SqlClient

''' <summary>
''' What every TableAdapter of the typed DataSets shares: ClearBeforeFill, the connection made from
''' the setting drabeDexConnectionString, and the code that fills a table or runs an action query.
''' Parameters are given as name/value pairs ("@BH", value, …); a value of Nothing is sent as NULL.
''' </summary>
Public MustInherit Class TableAdapterBase
    Inherits System.ComponentModel.Component

    Private _connection As SqlConnection

    Public Sub New()
        Me.ClearBeforeFill = True
    End Sub

    Public Property ClearBeforeFill As Boolean

    Friend ReadOnly Property Connection As SqlConnection
        Get
            If _connection Is Nothing Then
                _connection = New SqlConnection(My.MySettings.Default.drabeDexConnectionString)
            End If
            Return _connection
        End Get
    End Property

    ''' <summary>Runs the SELECT into the table (cleared first when ClearBeforeFill) and returns the row count.</summary>
    Protected Function FillTable(ByVal table As DataTable, ByVal sql As String, ByVal ParamArray params() As Object) As Integer
        If Me.ClearBeforeFill Then
            table.Clear()
        End If
        Using adapter As New SqlDataAdapter(NewCommand(sql, params))
            Return adapter.Fill(table)
        End Using
    End Function

    ''' <summary>Runs an INSERT, UPDATE or DELETE and returns the number of rows it touched.</summary>
    Protected Function Execute(ByVal sql As String, ByVal ParamArray params() As Object) As Integer
        Dim command As SqlCommand = NewCommand(sql, params)
        Dim wasClosed As Boolean = (Connection.State = ConnectionState.Closed)
        If wasClosed Then
            Connection.Open()
        End If
        Try
            Return command.ExecuteNonQuery()
        Finally
            If wasClosed Then
                Connection.Close()
            End If
        End Try
    End Function

    Private Function NewCommand(ByVal sql As String, ByVal params() As Object) As SqlCommand
        Dim command As New SqlCommand(sql, Connection)
        For i As Integer = 0 To params.Length - 2 Step 2
            Dim value As Object = params(i + 1)
            If value Is Nothing Then
                value = DBNull.Value
            End If
            command.Parameters.AddWithValue(CStr(params(i)), value)
        Next
        Return command
    End Function
End Class
