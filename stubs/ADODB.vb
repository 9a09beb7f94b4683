' Stand-in for the ADODB COM library (ActiveX Data Objects), which can't be had here: no COM.
' Only the members Data.vb calls, handing the work on to System.Data.SqlClient.
Imports System.Data.Common
Imports System.Data.SqlClient

Namespace ADODB

    Public Class Connection
        Private _connection As SqlConnection

        ''' <summary>1 when open, 0 when closed, as adStateOpen and adStateClosed.</summary>
        Public ReadOnly Property State As Integer
            Get
                Return If(_connection IsNot Nothing AndAlso _connection.State = ConnectionState.Open, 1, 0)
            End Get
        End Property

        ''' <summary>
        ''' Opens the connection; the OLE DB Provider= part is dropped, SqlClient needs none. A string
        ''' without one fails: ADO would take the ODBC provider then, which this stand-in does not have.
        ''' </summary>
        Public Sub Open(ByVal ConnectionString As String)
            Dim builder As New DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            If Not builder.Remove("Provider") Then Throw New InvalidOperationException("No Provider in the connection string: the ODBC provider that ADO takes then is not in this stand-in.")
            _connection = New SqlConnection(builder.ConnectionString)
            _connection.Open()
        End Sub

        Public Sub Close()
            _connection.Close()
        End Sub

        Friend ReadOnly Property SqlConnection As SqlConnection
            Get
                Return _connection
            End Get
        End Property
    End Class

    Public Class Recordset
        Private ReadOnly _rows As New DataTable

        ''' <summary>Runs Source on the open connection and keeps its rows; the cursor and lock types are not used.</summary>
        Public Sub Open(ByVal Source As String, ByVal ActiveConnection As Connection, ByVal CursorType As Integer, ByVal LockType As Integer)
            _rows.Clear()
            Using adapter As New SqlDataAdapter(Source, ActiveConnection.SqlConnection)
                adapter.Fill(_rows)
            End Using
        End Sub
    End Class

End Namespace
