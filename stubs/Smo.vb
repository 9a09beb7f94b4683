' Stand-in for the parts of SQL Server Management Objects (SMO) that gFrmSQLServer uses: the
' served package has no Nmo namespace and its SqlClient needs a Windows DLL. EnumAvailableSqlServers
' lists the SQL Servers that answer on this machine's default port.
Imports System.Net.Sockets

Namespace Microsoft.SqlServer.Management.Smo

    Public NotInheritable Class SmoApplication
        Private Sub New()
        End Sub

        ''' <summary>A Name row for each server that answers; no other network is searched.</summary>
        Public Shared Function EnumAvailableSqlServers(ByVal localOnly As Boolean) As DataTable
            Dim servers As New DataTable
            servers.Columns.Add("Name", GetType(String))
            Using client As New TcpClient
                Try
                    client.Connect("localhost", 1433)
                    servers.Rows.Add("localhost")
                Catch ex As SocketException
                End Try
            End Using
            Return servers
        End Function
    End Class

End Namespace

Namespace Microsoft.SqlServer.Management.Nmo

    Public Class Application
    End Class

End Namespace
