' Stand-in for SQL-DMO (SQL Distributed Management Objects, a COM library), which can't be had
' here: no COM. Only the members Virtual Desk calls; each job is sent as T-SQL over a
' System.Data.SqlClient connection to the named server.
Imports System.Data.SqlClient

Namespace SQLDMO

    Public Enum SQLDMO_BACKUP_TYPE
        SQLDMOBackup_Database = 0
    End Enum

    Public Enum SQLDMO_RESTORE_TYPE
        SQLDMORestore_Database = 0
    End Enum

    Public Class Application
    End Class

    Public Class NameList
    End Class

    Public Class Database
        Public Property Name As String
    End Class

    Public Class Databases
        Private ReadOnly _server As SQLServer

        Friend Sub New(ByVal server As SQLServer)
            _server = server
        End Sub

        ''' <summary>The named database; fails as the server does when there is none.</summary>
        Public Function ItemByID(ByVal name As String) As Database
            _server.Connection.ChangeDatabase(name)
            _server.Connection.ChangeDatabase("master")
            Return New Database With {.Name = name}
        End Function
    End Class

    Public Class SQLServer
        Friend Connection As SqlConnection

        Public Property LoginSecure As Boolean

        Public ReadOnly Property Databases As Databases
            Get
                Return New Databases(Me)
            End Get
        End Property

        ''' <summary>Logs in to the server's master database; a wrong login fails as it would for real.</summary>
        Public Sub Connect(ByVal ServerName As String, ByVal Login As String, ByVal Password As String)
            Dim builder As New SqlConnectionStringBuilder With {.DataSource = ServerName, .InitialCatalog = "master"}
            If LoginSecure Then
                builder.IntegratedSecurity = True
            Else
                builder.UserID = Login
                builder.Password = Password
            End If
            Connection = New SqlConnection(builder.ConnectionString)
            Connection.Open()
        End Sub

        Public Sub DisConnect()
            Connection.Close()
        End Sub

        Public Sub DetachDB(ByVal DBName As String, ByVal bCheck As Boolean)
            Execute(CommandType.StoredProcedure, "sp_detach_db", New SqlParameter("@dbname", DBName), New SqlParameter("@skipchecks", If(bCheck, "false", "true")))
        End Sub

        Public Sub AttachDBWithSingleFile(ByVal DBName As String, ByVal DataFile As String)
            Execute(CommandType.StoredProcedure, "sp_attach_single_file_db", New SqlParameter("@dbname", DBName), New SqlParameter("@physname", DataFile))
        End Sub

        ''' <summary>Runs a stored procedure, or with CommandType.Text a batch, on the connection.</summary>
        Friend Sub Execute(ByVal commandType As CommandType, ByVal text As String, ByVal ParamArray parameters As SqlParameter())
            Using command As New SqlCommand(text, Connection)
                command.CommandType = commandType
                command.CommandTimeout = 0
                command.Parameters.AddRange(parameters)
                command.ExecuteNonQuery()
            End Using
        End Sub
    End Class

    Public Class Backup
        Public Property Action As SQLDMO_BACKUP_TYPE
        Public Property Database As String
        Public Property Files As String
        Public Property BackupSetDescription As String
        ''' <summary>True overwrites the backup sets already in Files; False appends.</summary>
        Public Property Initialize As Boolean

        Public Sub SQLBackup(ByVal server As SQLServer)
            server.Execute(CommandType.Text, "BACKUP DATABASE @database TO DISK = @file WITH " & If(Initialize, "INIT", "NOINIT") & ", DESCRIPTION = @description",
                                New SqlParameter("@database", Database), New SqlParameter("@file", Files), New SqlParameter("@description", If(BackupSetDescription, "")))
        End Sub
    End Class

    Public Class Restore
        Public Property Action As SQLDMO_RESTORE_TYPE
        Public Property Database As String
        Public Property Files As String
        Public Property FileNumber As Integer = 1

        Public Sub SQLRestore(ByVal server As SQLServer)
            server.Execute(CommandType.Text, "RESTORE DATABASE @database FROM DISK = @file WITH FILE = @number",
                                New SqlParameter("@database", Database), New SqlParameter("@file", Files), New SqlParameter("@number", FileNumber))
        End Sub
    End Class

End Namespace
