' Writes a DataTable's pending changes back to SQL Server without commands made in the designer.
' Update builds the INSERT, UPDATE and DELETE text from the table name, the first primary-key
' column and the other columns. NewCommand binds each column to a parameter by SourceColumn, so
' the SqlDataAdapter fills the parameter from each row, and SqlType picks the parameter type. The
' commands run on the Connection inherited from TableAdapterBase.
Imports System.Data.SqlClient

''' <summary>
''' A TableAdapter whose table a TableAdapterManager saves. Update writes the rows added, changed and
''' deleted in the DataTable to the SQL table of the same name, finding each row by the table's primary
''' key; an added row gets back the key the database gave it.
''' </summary>
Public MustInherit Class UpdatingTableAdapter
    Inherits TableAdapterBase

    Public Function Update(ByVal dataTable As DataTable) As Integer
        ' Only the first primary-key column is used, so the DataTable must have a primary key set;
        ' an empty PrimaryKey array fails here.
        Dim key As String = dataTable.PrimaryKey(0).ColumnName
        Dim columns As New List(Of DataColumn)
        For Each column As DataColumn In dataTable.Columns
            ' The key is left out of the inserted and updated columns because the database gives
            ' its value.
            If column.ColumnName <> key Then
                columns.Add(column)
            End If
        Next
        Dim names As IEnumerable(Of String) = columns.Select(Function(c) c.ColumnName)
        Dim table As String = dataTable.TableName
        Using adapter As New SqlDataAdapter()
            ' For a table CK with key CKID and one other column MC this gives INSERT INTO CK (MC)
            ' VALUES (@MC); SELECT CKID FROM CK WHERE CKID = SCOPE_IDENTITY(), and the adapter
            ' copies the returned CKID into the added row.
            adapter.InsertCommand = NewCommand("INSERT INTO " & table & " (" & String.Join(", ", names) & ") VALUES (@" & String.Join(", @", names) & "); " &
                "SELECT " & key & " FROM " & table & " WHERE " & key & " = SCOPE_IDENTITY()", columns, Nothing)
            adapter.UpdateCommand = NewCommand("UPDATE " & table & " SET " & String.Join(", ", names.Select(Function(n) n & " = @" & n)) &
                " WHERE " & key & " = @Original_" & key, columns, key)
            ' DELETE binds no column values, only the original key.
            adapter.DeleteCommand = NewCommand("DELETE FROM " & table & " WHERE " & key & " = @Original_" & key, New List(Of DataColumn), key)
            Return adapter.Update(dataTable)
        End Using
    End Function

    Private Function NewCommand(ByVal sql As String, ByVal columns As List(Of DataColumn), ByVal key As String) As SqlCommand
        Dim command As New SqlCommand(sql, Me.Connection)
        For Each column As DataColumn In columns
            command.Parameters.Add(New SqlParameter("@" & column.ColumnName, SqlType(column.DataType)) With {.SourceColumn = column.ColumnName})
        Next
        If key IsNot Nothing Then
            ' The key is sent as int and read from the row's Original version, so an integer key
            ' is assumed and a row is found by the key it was loaded with.
            command.Parameters.Add(New SqlParameter("@Original_" & key, SqlDbType.Int) With {.SourceColumn = key, .SourceVersion = DataRowVersion.Original})
        End If
        Return command
    End Function

    Private Shared Function SqlType(ByVal dataType As Type) As SqlDbType
        Select Case Type.GetTypeCode(dataType)
            Case TypeCode.Int32 : Return SqlDbType.Int
            Case TypeCode.Decimal : Return SqlDbType.Decimal
            Case TypeCode.DateTime : Return SqlDbType.DateTime
            Case TypeCode.Boolean : Return SqlDbType.Bit
            ' Any other type, String included, is sent as NVarChar.
            Case Else : Return SqlDbType.NVarChar
        End Select
    End Function
End Class
