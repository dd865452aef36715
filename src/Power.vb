Imports System.Data.SqlClient

''' <summary>
''' The signed-in user's rights: GetPo loads the user's right codes, TestPower asks for one of them.
''' </summary>
Public Module Power
    Private Rights As New List(Of Integer)

    ''' <summary>The connection string of the setting drabeDexConnectionString.</summary>
    Public ReadOnly Property myConnection() As String
        Get
            Return My.Settings.drabeDexConnectionString
        End Get
    End Property

    Public Sub GetPo(ByVal UserName As String)
        Rights.Clear()
        Using con As New SqlConnection(myConnection)
            Dim cmd As New SqlCommand("SELECT RightCode FROM UserRight WHERE UserName = @UserName", con)
            cmd.Parameters.AddWithValue("@UserName", UserName)
            con.Open()
            Using dr As SqlDataReader = cmd.ExecuteReader()
                While dr.Read()
                    Rights.Add(CInt(dr(0)))
                End While
            End Using
        End Using
    End Sub

    Public Function TestPower(ByVal RightCode As Integer) As Boolean
        Return Rights.Contains(RightCode)
    End Function
End Module
