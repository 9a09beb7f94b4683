Imports System.Data.SqlClient

''' <summary>Rows the data tests start from, written straight to the test server's database.</summary>
Public Module TestDatabase

    ''' <summary>
    ''' Mono reads My.Settings from the entry assembly's config, and the test runner's domain has
    ''' none, so the test config's connection string is handed over as FrmConfiguration does.
    ''' </summary>
    Sub New()
        VirtualDesk.My.MySettings.Default("db_VirtualDeskConnectionString") = System.Configuration.ConfigurationManager.ConnectionStrings("VirtualDesk.My.MySettings.db_VirtualDeskConnectionString").ConnectionString
    End Sub

    Public ReadOnly Property ConnectionString As String
        Get
            Return VirtualDesk.My.MySettings.Default.db_VirtualDeskConnectionString
        End Get
    End Property

    Public Function Scalar(ByVal sql As String, ByVal ParamArray values As Object()) As Object
        Using connection As New SqlConnection(ConnectionString), command As New SqlCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            connection.Open()
            Return command.ExecuteScalar()
        End Using
    End Function

    ''' <summary>A new repository with one sub repository; returns their ids.</summary>
    Public Function NewSubRepository(ByVal name As String) As Integer()
        Dim category As Integer = CInt(Scalar("INSERT INTO TBL_DOC_CAT (DOC_CAT_TYPE, DOC_CAT_DESC, DOC_CAT_ACTIVE) VALUES (@p0, @p0, 1); SELECT SCOPE_IDENTITY()", name))
        Dim subCategory As Integer = CInt(Scalar("INSERT INTO TBL_DOC_SUB_CAT (DOC_CAT_ID, DOC_SUB_CAT_TYPE, DOC_SUB_CAT_DESC, DOC_SUB_CAT_ACTIVE) VALUES (@p0, @p1, @p1, 1); SELECT SCOPE_IDENTITY()", category, name & " files"))
        Return {category, subCategory}
    End Function

    ''' <summary>A new document of a few kilobytes in a new sub repository; returns its id.</summary>
    Public Function NewDocument(ByVal name As String, ByVal content As Byte()) As Integer
        Dim ids As Integer() = NewSubRepository(name)
        Dim adapter As New VirtualDesk.DsTempListTableAdapters.TBL_DOCTableAdapter
        adapter.Insert(ids(0), ids(1), content, "Text Document", New Date(2026, 12, 1, 9, 30, 0), 1D, name, ".txt", "Ann", "Subject", "plan, draft", Nothing, False, Nothing)
        Return CInt(Scalar("SELECT DOC_ID FROM TBL_DOC WHERE DOC_NAME = @p0", name))
    End Function

    Public Function Content(ByVal size As Integer) As Byte()
        Dim bytes(size - 1) As Byte
        Call New Random(size).NextBytes(bytes)
        Return bytes
    End Function

End Module
