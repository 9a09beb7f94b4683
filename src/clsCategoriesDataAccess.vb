' Runs stored procedures against a document category table and turns the rows they return into
' clsCategories objects through each object's Fill method. All methods share one SqlConnection:
' each call opens it if needed and closes it in its Finally block. No method lets an exception
' escape. Each wraps the failure, appends it to Errors and returns a fallback, so callers must
' inspect Errors to know whether a call worked. Select and SelectAll only build the procedure name
' and parameters, then hand off to SelectSingle or SelectList.
Imports System.Data.SqlClient

Public Class clsCategoriesDataAccess

    Private m_DBConn As SqlConnection
    ''' <summary>
    ''' Failures from every call pile up here for the life of the instance, because nothing shown
    ''' ever clears the list.
    ''' </summary>
    Private m_Errors As List(Of Exception)

    ''' <summary>
    ''' Only stores the connection string in a new connection; nothing is opened until a query
    ''' method runs.
    ''' </summary>
    Public Sub New(ByVal dbConn As String)
        m_DBConn = New SqlConnection(dbConn)
        m_Errors = New List(Of Exception)
    End Sub

    Public ReadOnly Property Errors() As List(Of Exception)
        Get
            Return m_Errors
        End Get
    End Property




    ''' <summary>
    ''' Returns whatever rows were filled before a failure. For example, if Fill throws on the third
    ''' row, the caller gets a two-item list and one entry in Errors.
    ''' </summary>
    Public Function SelectList(ByVal sql As String, _
  ByVal commandType As System.Data.CommandType, _
  ByVal parameters() As System.Data.SqlClient.SqlParameter) _
  As List(Of clsCategories)

        Dim obj As New List(Of clsCategories)
        Dim cmd As New SqlClient.SqlCommand(sql, m_DBConn)
        cmd.CommandType = commandType
        ' A Nothing or empty array is allowed, and SelectAll relies on this by passing Nothing.
        If Not parameters Is Nothing AndAlso parameters.Length > 0 Then
            cmd.Parameters.AddRange(parameters)
        End If
        Try
            If m_DBConn.State <> ConnectionState.Open Then
                m_DBConn.Open()
            End If
            Dim dr As SqlDataReader = cmd.ExecuteReader
            Do While dr.Read
                Dim item As New clsCategories
                item.Fill(dr)
                obj.Add(item)
            Loop
            dr.Close()
        Catch ex As Exception
            Dim e As New Exception("From SelectList. See inner exception.", ex)
            Me.Errors.Add(e)
        Finally
            ' Closing here puts the connection back in its closed state even when Open,
            ' ExecuteReader or Fill failed, so the next call starts clean.
            If m_DBConn.State <> ConnectionState.Closed Then
                m_DBConn.Close()
            End If
            cmd.Dispose()
        End Try
        Return obj
    End Function


    ''' <summary>
    ''' With no rows, or on failure, this returns a new default clsCategories rather than Nothing.
    ''' Callers therefore cannot detect "not found" by a null check, unlike with Save.
    ''' </summary>
    Public Function SelectSingle(ByVal sql As String, _
 ByVal commandType As System.Data.CommandType, _
 ByVal parameters() As System.Data.SqlClient.SqlParameter) _
 As clsCategories

        Dim obj As New clsCategories
        Dim cmd As New SqlClient.SqlCommand(sql, m_DBConn)
        cmd.CommandType = commandType
        If Not parameters Is Nothing AndAlso parameters.Length > 0 Then
            cmd.Parameters.AddRange(parameters)
        End If
        Try
            If m_DBConn.State <> ConnectionState.Open Then
                m_DBConn.Open()
            End If
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                obj.Fill(dr)
            End If
            dr.Close()
        Catch ex As Exception
            Dim e As New Exception("From SelectSingle. See inner exception.", ex)
            Me.Errors.Add(e)
        Finally
            If m_DBConn.State <> ConnectionState.Closed Then
                m_DBConn.Close()
            End If
            cmd.Dispose()
        End Try
        Return obj
    End Function


    ''' <summary>
    ''' Sends all four fields to the delete procedure and returns the count that ExecuteNonQuery
    ''' reports.
    ''' </summary>
    Public Function Delete(ByVal obj As clsCategories) As Integer

        Dim SQL As String = "[dbo].[TBL_DOC_CAT_Delete]"
        Dim cmd As New SqlClient.SqlCommand(SQL, m_DBConn)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.AddWithValue("@DOC_CAT_ID", obj.DOC_CAT_ID)
        cmd.Parameters.AddWithValue("@DOC_CAT_TYPE", obj.DOC_CAT_TYPE)
        cmd.Parameters.AddWithValue("@DOC_CAT_DESC", obj.DOC_CAT_DESC)
        cmd.Parameters.AddWithValue("@DOC_CAT_ACTIVE", obj.DOC_CAT_ACTIVE)

        Dim numRows As Integer

        Try
            If m_DBConn.State <> ConnectionState.Open Then
                m_DBConn.Open()
            End If
            numRows = cmd.ExecuteNonQuery
        Catch ex As Exception
            ' Zero is also the result when no row matched, so only Errors tells a failure apart
            ' from a miss.
            numRows = 0
            Dim e As New Exception("From Delete. See inner exception.", ex)
            Me.Errors.Add(e)
        Finally
            If m_DBConn.State <> ConnectionState.Closed Then
                m_DBConn.Close()
            End If
            cmd.Dispose()
        End Try
        Return numRows

    End Function

    ''' <summary>
    ''' Wraps the four values as parameters and lets SelectSingle run the select procedure and do
    ''' the connection and error handling.
    ''' </summary>
    Public Function [Select](ByVal DOC_CAT_ID As Integer, ByVal DOC_CAT_TYPE As String, ByVal DOC_CAT_DESC As String, ByVal DOC_CAT_ACTIVE As Boolean) As clsCategories

        Dim sql As String = "[dbo].[TBL_DOC_CAT_Select]"
        Dim commandType As CommandType = System.Data.CommandType.StoredProcedure
        Dim parameters As New List(Of SqlParameter)
        parameters.Add(New SqlParameter("@DOC_CAT_ID", DOC_CAT_ID))
        parameters.Add(New SqlParameter("@DOC_CAT_TYPE", DOC_CAT_TYPE))
        parameters.Add(New SqlParameter("@DOC_CAT_DESC", DOC_CAT_DESC))
        parameters.Add(New SqlParameter("@DOC_CAT_ACTIVE", DOC_CAT_ACTIVE))

        Return SelectSingle(sql, commandType, parameters.ToArray)

    End Function


    ''' <summary>
    ''' Returns the first row the save procedure sends back. It returns Nothing when the procedure
    ''' returns no row or the call fails.
    ''' </summary>
    Public Function Save(ByVal obj As clsCategories) As clsCategories

        Dim returnObject As clsCategories = Nothing
        Dim SQL As String = "[dbo].[TBL_DOC_CAT_Save]"
        Dim cmd As New SqlClient.SqlCommand(SQL, m_DBConn)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.AddWithValue("@DOC_CAT_ID", obj.DOC_CAT_ID)
        cmd.Parameters.AddWithValue("@DOC_CAT_TYPE", obj.DOC_CAT_TYPE)
        cmd.Parameters.AddWithValue("@DOC_CAT_DESC", obj.DOC_CAT_DESC)
        cmd.Parameters.AddWithValue("@DOC_CAT_ACTIVE", obj.DOC_CAT_ACTIVE)

        Try
            If m_DBConn.State <> ConnectionState.Open Then
                m_DBConn.Open()
            End If
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                returnObject = New clsCategories
                returnObject.Fill(dr)
            End If
            dr.Close()
        Catch ex As Exception
            Dim e As New Exception("From Save. See inner exception.", ex)
            Me.Errors.Add(e)
        Finally
            If m_DBConn.State <> ConnectionState.Closed Then
                m_DBConn.Close()
            End If
            cmd.Dispose()
        End Try
        Return returnObject

    End Function


    ''' <summary>
    ''' Passes no parameters, so the full result of the select-all procedure becomes the list.
    ''' </summary>
    Public Function SelectAll() As List(Of clsCategories)
        Dim sql As String = "[dbo].[TBL_DOC_CAT_SelectAll]"
        Dim commandType As CommandType = System.Data.CommandType.StoredProcedure
        Return SelectList(sql, commandType, Nothing)
    End Function

End Class
