' Runs OleDb commands against the database named by ConnectionString and returns a row count, a
' scalar, a DataSet, a DataTable or a live reader. ExecuteNonQuery, ExecuteScalar and
' ExecuteAndReturnDataTable without a connection argument each open their own OleDbConnection,
' hand it to the overload that takes a connection, and close it in Finally. The connection-taking
' overloads build the command, copy parameters through AddParameters and run it, leaving the
' connection open. Failures are logged as the exception text followed by the query, then rethrown
' unchanged. ConnectionString must be set before any call.
Imports System.Data.OleDb

Namespace MSAccessDB
Public Class Database

    Private _connectionstring As String
    Private _databasename As String
    Private _databasetype As String

#Region " Class Properties"
    Public Property ConnectionString() As String
        Get
            Return _connectionstring
        End Get
        Set(ByVal Value As String)
            _connectionstring = Value
        End Set
    End Property

    Public Property DatabaseName() As String
        Get
            Return _databasename
        End Get
        Set(ByVal Value As String)
            _databasename = Value
        End Set
    End Property

    Public Property DatabaseType() As String
        Get
            Return _databasetype
        End Get
        Set(ByVal Value As String)
            _databasetype = Value
        End Set
    End Property
#End Region

#Region " Public Constructors"

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Chains to the parameterless constructor, then stores the connection string that every later
    ''' call uses.
    ''' </summary>
    Public Sub New(ByVal pConnectionString As String)
        Me.New()
        ConnectionString = pConnectionString
    End Sub
#End Region

#Region " ConnectionStatus"
    ''' <summary>
    ''' Returns True when a fresh connection opens, and False after logging an OleDbException; any
    ''' other exception type raised by Open propagates.
    ''' </summary>
    Public Function CheckConnection() As Boolean
        Dim lConn As New OleDbConnection(ConnectionString)
        Try
            lConn.Open()
        Catch objException As OleDbException
            DataAccessErrorLog.LogError(objException.ToString())
            Return False
        Finally
            ' Runs whether or not Open succeeded; closing a connection that never opened does
            ' nothing.
            lConn.Close()
        End Try
        Return True
    End Function
#End Region

#Region " Execute Functions"

#Region " ExecuteNonQuery"

#Region " Note "
    'ExecuteNonQuery()
    'Execute Overload 1
    '1. Create OleDbConnection
    '2. Open Connection
    '3. Use Execute Overload 2 to execute Stored Procedure and store value. Connection is passed to Execute Overload 2
    '4. Close Connection

    'Execute Overload 2
    '1. Add Parameters to Command Object
    '2. Execute Stored Procedure and store return value in local variable

#End Region


    ''' <summary>
    ''' Returns the affected-row count reported by the provider; pParams is only read despite ByRef.
    ''' An OleDbException is logged by the inner overload and again here, so it appears twice.
    ''' </summary>
    Public Function ExecuteNonQuery(ByVal pQuery As String, ByRef pParams As ParameterCollection) As Integer
        Dim lConn As New OleDbConnection(ConnectionString)
        Dim lRows As Integer = 0
        Try
            lConn.Open()
            lRows = ExecuteNonQuery(pQuery, pParams, lConn)
        Catch objException As Exception

            DataAccessErrorLog.LogError(objException.ToString())
            DataAccessErrorLog.LogError("Query: " & pQuery)

            'Throw generic exception
            Throw
        Finally
            lConn.Close()
        End Try
        Return lRows
    End Function

    ''' <summary>
    ''' Expects pConnection to be open already and leaves it open; only OleDbException is logged
    ''' here, other exceptions propagate unlogged.
    ''' </summary>
    Public Function ExecuteNonQuery(ByVal pQuery As String, ByRef pParams As ParameterCollection, ByRef pConnection As OleDbConnection) As Integer
        Dim objCmd As OleDbCommand
        Dim lRows As Integer = 0

        Try
            objCmd = New OleDbCommand(pQuery, pConnection)
            AddParameters(pParams, objCmd.Parameters)
            lRows = objCmd.ExecuteNonQuery
        Catch objException As OleDbException

            DataAccessErrorLog.LogError(objException.ToString())
            DataAccessErrorLog.LogError("Query: " & pQuery)

            'Throw generic exception
            Throw
        End Try
        Return lRows
    End Function

#End Region

#Region " ExecuteScalar"
    ''' <summary>
    ''' With no declared return type it returns Object holding an Integer. The first column of the
    ''' first row is converted to Integer: no rows gives Nothing, which becomes 0, while DBNull or
    ''' non-numeric text fails the conversion and is logged and rethrown.
    ''' </summary>
    Public Function ExecuteScalar(ByVal pQuery As String, ByRef pParams As ParameterCollection)
        Dim lConn As New OleDbConnection(ConnectionString)
        Dim lValue As Integer = 0
        Try
            lConn.Open()
            lValue = ExecuteScalar(pQuery, pParams, lConn)
        Catch objException As Exception

            DataAccessErrorLog.LogError(objException.ToString())
            DataAccessErrorLog.LogError("Query: " & pQuery)

            'log exception;
            'Throw generic exception
            Throw
        Finally
            lConn.Close()
        End Try
        Return lValue
    End Function

    ''' <summary>
    ''' Catches every exception type, unlike the other connection-taking overloads, so any failure
    ''' reached through the first overload is logged twice.
    ''' </summary>
    Public Function ExecuteScalar(ByVal pQuery As String, ByRef pParams As ParameterCollection, ByRef pConnection As OleDbConnection)
        Dim lcmd As OleDbCommand

        Dim lValue As Integer = 0
        Try
            lcmd = New OleDbCommand(pQuery, pConnection)
            AddParameters(pParams, lcmd.Parameters)
            lValue = lcmd.ExecuteScalar
        Catch objException As Exception

            DataAccessErrorLog.LogError(objException.ToString())
            DataAccessErrorLog.LogError("Query: " & pQuery)

            'Throw generic exception
            Throw
        End Try
        Return lValue

    End Function
#End Region

#End Region

#Region "ExecuteAndReturnDataSet/Table/Reader & ExecuteAndReturnXml"

    ''' <summary>
    ''' The adapter opens and closes the connection itself during Fill, so no Open is needed. Fill
    ''' names its first table "Table"; a non-empty pTableName such as "Orders" replaces that name,
    ''' and an empty one keeps it.
    ''' </summary>
    Public Function ExecuteAndReturnDataSet(ByVal pQuery As String, ByRef pParams As ParameterCollection, ByVal pTableName As String) As DataSet
        Dim lConn As OleDbConnection
        Dim lResult As DataSet = Nothing

        lConn = New OleDbConnection(ConnectionString)
        Try
            Dim objOleDbDataAdapter As OleDbDataAdapter = New OleDbDataAdapter(pQuery, lConn)
            AddParameters(pParams, objOleDbDataAdapter.SelectCommand.Parameters)

            'Create Dataset from method parameters
            lResult = New DataSet()
            'Fill a dataset 
            objOleDbDataAdapter.Fill(lResult)

            If pTableName <> "" Then
                lResult.Tables(0).TableName = pTableName
            End If

        Catch objException As Exception

            DataAccessErrorLog.LogError(objException.ToString())
            DataAccessErrorLog.LogError("Query: " & pQuery)

            'Throw generic exception
            Throw
        Finally
            lConn.Close()
        End Try
        Return lResult
    End Function
    Public Function ExecuteAndReturnDataSet(ByVal pQuery As String, ByRef pParams As ParameterCollection) As DataSet
        Return ExecuteAndReturnDataSet(pQuery, pParams, "")
    End Function
    ''' <summary>
    ''' The returned reader reads through pConnection, so the caller must keep that connection open
    ''' until reading is done; only OleDbException is logged here.
    ''' </summary>
    Public Function ExecuteAndReturnDataReader(ByVal pQuery As String, ByRef pParams As ParameterCollection, ByRef pConnection As OleDbConnection) As OleDb.OleDbDataReader
        Dim objDataReader As OleDbDataReader = Nothing
        Dim objCmd As OleDbCommand
        Try
            objCmd = New OleDbCommand(pQuery, pConnection)
            AddParameters(pParams, objCmd.Parameters)
            objDataReader = objCmd.ExecuteReader
        Catch objException As OleDbException

            DataAccessErrorLog.LogError(objException.ToString())
            DataAccessErrorLog.LogError("Query: " & pQuery)

            'Throw generic exception
            Throw
        End Try
        Return objDataReader
    End Function
    ''' <summary>
    ''' Reads the whole result through ExecuteAndReturnDataReader and copies it into a detached
    ''' DataTable, which stays usable after the connection closes in Finally.
    ''' </summary>
    Public Function ExecuteAndReturnDataTable(ByVal pQuery As String, ByRef pParams As ParameterCollection) As DataTable
        Dim objDataTable As New DataTable()
        Dim lConn As New OleDbConnection(ConnectionString)

        Try
            lConn.Open()

            Dim objDatareader As OleDbDataReader = ExecuteAndReturnDataReader(pQuery, pParams, lConn)
            Dim i As Integer
            'Make DataTable from DataReader
            For i = 0 To objDatareader.FieldCount - 1
                ' Each reader column becomes a table column of the same name and type; the empty
                ' expression makes it an ordinary stored column. Two result columns with the same
                ' name make Add throw, which is logged and rethrown.
                objDataTable.Columns.Add(objDatareader.GetName(i), objDatareader.GetFieldType(i), "")
            Next
            While (objDatareader.Read())
                Dim objDataRow As DataRow = objDataTable.NewRow
                For i = 0 To objDatareader.FieldCount - 1
                    ' Values are copied by ordinal, so DBNull from the database stays DBNull in
                    ' the row.
                    objDataRow.Item(i) = objDatareader.GetValue(i)
                Next
                objDataTable.Rows.Add(objDataRow)
            End While
        Catch objException As Exception
            DataAccessErrorLog.LogError(objException.ToString)
            DataAccessErrorLog.LogError("Query: " & pQuery)
            Throw
        Finally
            lConn.Close()
        End Try
        Return objDataTable
    End Function

    Public Function ExecuteAndReturnDataTable(ByVal pQuery As String, ByRef pParams As ParameterCollection, ByVal pTableName As String) As DataTable
        Dim objDataTable As DataTable
        objDataTable = ExecuteAndReturnDataTable(pQuery, pParams)
        objDataTable.TableName = pTableName

        Return objDataTable
    End Function

#End Region

#Region " AddParameters"

    ''' <summary>
    ''' Copies only the name and value of each source parameter into a new OleDbParameter, so type,
    ''' size and direction are not carried over. New objects are needed because an OleDbParameter
    ''' can belong to only one collection. OleDb binds by position, so the collection order must
    ''' match the order of the ? markers in the query. Always returns True; an empty collection adds
    ''' nothing.
    ''' </summary>
    Public Function AddParameters(ByVal pSourceParameters As ParameterCollection, ByRef pDestinationParameters As OleDbParameterCollection) As Boolean
        Dim i As Integer
        Dim lParam As OleDbParameter
        For i = 0 To pSourceParameters.Count - 1
            lParam = New OleDbParameter(pSourceParameters.Item(i).ParameterName, pSourceParameters.Item(i).Value)
            pDestinationParameters.Add(lParam)
        Next
        Return True
    End Function

#End Region

End Class
End Namespace
