' Stand-in for the SQL Server Management Objects (SMO) that the code calls: the served package
' does not restore here. A statement runs over the System.Data.SqlClient connection handed in.

Namespace Microsoft.SqlServer.Management.Common
    Public Class ServerConnection
        Private ReadOnly Connection As SqlConnection

        Public Sub New(ByVal sqlConnection As SqlConnection)
            Connection = sqlConnection
        End Sub

        Public Function ExecuteNonQuery(ByVal sqlCommand As String) As Integer
            Dim WasClosed As Boolean = Connection.State = ConnectionState.Closed
            If WasClosed Then Connection.Open()
            Try
                Using Cmd As New SqlCommand(sqlCommand, Connection)
                    Return Cmd.ExecuteNonQuery()
                End Using
            Finally
                If WasClosed Then Connection.Close()
            End Try
        End Function
    End Class
End Namespace

Namespace Microsoft.SqlServer.Management.Smo
    Public Class Server
        Public ReadOnly Property ConnectionContext As Microsoft.SqlServer.Management.Common.ServerConnection

        Public Sub New(ByVal serverConnection As Microsoft.SqlServer.Management.Common.ServerConnection)
            ConnectionContext = serverConnection
        End Sub
    End Class
End Namespace
