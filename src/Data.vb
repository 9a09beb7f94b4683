Imports ADODB
Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml

''' <summary>
''' Shared state for all the database helpers. The config-derived connection strings, the ADO
''' connections and recordsets, and the latest SqlClient connection, command, adapter and DataSet
''' are public fields that every call overwrites. Callers read results such as DSdata or Rs after a
''' call returns.
''' </summary>
Public Class Data


    'Variables
    Public sqlServer As String
    Public UserName As String
    Public Password As String
    Public databasename As String

    'Conexiones a BD
    Public CN As ADODB.Connection = New ADODB.Connection()
    ''' <summary>
    ''' CN_opts and Rs_opts use their own connection, so a second recordset can be opened through
    ''' Rs_Data_opts while Rs stays open on CN.
    ''' </summary>
    Public CN_opts As ADODB.Connection = New ADODB.Connection()
    Public Rs As ADODB.Recordset = New ADODB.Recordset()
    Public Rs_opts As ADODB.Recordset = New ADODB.Recordset()

    Public SQLADP As SqlClient.SqlDataAdapter
    Public SQLCON As SqlClient.SqlConnection
    Public SQLCMD As SqlClient.SqlCommand
    ''' <summary>
    ''' DSdata is replaced by DS_Read and DS_REPORT, and so by BindingDropDown, DS_FILL_BEFORE,
    ''' DS_FILL_AFTER and AutoGenNumber. A caller must finish with it before the next of these
    ''' calls.
    ''' </summary>
    Public DSdata As DataSet
    Public DVData As DataView
    Public V_opt As String
    Public INBOX As Integer
    Public SEND As Integer
    Public DRData As SqlDataReader


    Public ConnStr As String
    Public UseTrust As Boolean
    Public TrustConnStr As String
    Public StrConn As String 'Por definir y validar con config file
    Private StrConn_opts As String  'Por definir y validar con config file

    Dim node As TreeNode 'Por definir cuando se haga
    Public CurrentProcessName() As String
    Public CurrentProcessID() As String
    Public CurrentProcessWindowTitle() As String
    Public msgstring As String

    Private DSUPDHIST As DataSet
    Private DVAFTER As DataView = New DataView()
    Private DVBefore As DataView = New DataView()

    Private IAFTER As Integer
    Private IBEFORE As Integer
    Private IROWS As Integer

    Public dsbefore_virtual As DataSet
    Public dsafter_virtual As DataSet
    Public ErrorText As String
    ''' <summary>
    ''' Loads the application config file and copies the recognised appSettings keys into the
    ''' fields. Unknown keys are ignored, and a missing key leaves the field's previous value. It
    ''' then builds all four connection strings. It returns True whenever it finishes; a load or
    ''' parse error propagates as an exception.
    ''' </summary>
    Public Function GetConfigData() As Boolean
        ' create a xmldocument object and load the machines config file
        ' Create a new XmlDocument object.
        Dim key As String
        Dim xmlDoc As New XmlDocument()
        Dim mEncrypt As New Encrypt
        ' Load an XML file into the XmlDocument object.
        Dim xmlConfigs As XmlNode
        Dim xmlConfig As XmlNode
        xmlDoc.Load(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile)
        ' load the configs into string varables that will be used to commuicate to the correct database.

        For Each xmlConfigs In xmlDoc.DocumentElement
            If xmlConfigs.Name = "appSettings" Then
                For Each xmlConfig In xmlConfigs.SelectNodes("add")

                    ' Relies on each add element having its key as the first attribute and its
                    ' value as the second, by position and not by attribute name.
                    key = xmlConfig.Attributes.Item(0).Value
                    Select Case key
                        Case "Database"
                            databasename = xmlConfig.Attributes.Item(1).Value
                        Case "DatabaseUser"
                            UserName = xmlConfig.Attributes.Item(1).Value

                        Case "DatabasePassword"
                            Password = mEncrypt.decryption(xmlConfig.Attributes.Item(1).Value)


                        Case "DatabaseServer"
                            sqlServer = xmlConfig.Attributes.Item(1).Value


                        Case "UserTrustedConnection"
                            ' The setting text is converted implicitly to Boolean, so "True" or
                            ' "False" work and other text throws.
                            UseTrust = xmlConfig.Attributes.Item(1).Value


                    End Select
                Next

            End If

        Next xmlConfigs

        ' TrustConnStr uses Windows authentication and ConnStr a SQL login, both for SqlClient.
        ' StrConn and StrConn_opts go through the SQLOLEDB provider for the ADODB connections.
        TrustConnStr = "Data Source=" & sqlServer & ";" & "Initial Catalog=" & databasename & ";" & "Integrated Security=True"
        ConnStr = "user id=" & UserName & ";" & "data source=" & sqlServer & ";" & "persist security info=true;" & "initial catalog=" & databasename & ";" & "password=" & Password

        ' Conexion de los querys
        StrConn = "Provider=SQLOLEDB;" & "Data Source=" & sqlServer & ";" & "database=" & databasename & ";" & "uid=" & UserName & ";" & "pwd=" & Password
        StrConn_opts = "Provider=SQLOLEDB;" & "Data Source=" & sqlServer & ";" & "database=" & databasename & ";" & "uid=" & UserName & ";" & "pwd=" & Password

        Return True
    End Function

    'Conecta la base de datos
    Public Sub ConnectionRS()
        ' The config is reread on every connect, so each connection uses the current file
        ' contents.
        GetConfigData()

        ' State 1 is ADO's adStateOpen. Closing first keeps Open from failing on a connection that
        ' is already open.
        If CN.State = 1 Then
            CN.Close()
        End If

        CN.Open(StrConn)
    End Sub

    Public Sub ConnectionRS_opts()
        ' Call Funcion GetConfigdata - Obtener los nombres para la configuraion de las conexiones
        GetConfigData()

        If CN_opts.State = 1 Then
            CN_opts.Close()
        End If

        CN_opts.Open(StrConn_opts)
    End Sub

    'Captura los datos de la BD
    Public Sub Rs_Data(ByVal ConsultaSQL As String)
        ConnectionRS()
        ' Cursor type 3 is a static cursor and lock type 3 is optimistic locking. The shared Rs
        ' must be closed before the next call, because it is reopened here.
        Rs.Open(ConsultaSQL, CN, 3, 3)
    End Sub
    Public Sub Rs_Data_opts(ByVal ConsultaSQL As String)
        ConnectionRS_opts()
        Rs_opts.Open(ConsultaSQL, CN_opts, 3, 3)
    End Sub

    'Buscar los datos de la BD y los llena en un DataSet
    Public Sub DS_Read(ByVal strsql As String, ByVal DSName As String)

        GetConfigData()

        If UseTrust Then
            SQLCON = New SqlClient.SqlConnection(TrustConnStr)
        Else
            SQLCON = New SqlClient.SqlConnection(ConnStr)
        End If

        ' Open runs before the Try, so a failed open propagates with nothing to close. The Finally
        ' closes the connection whether Fill succeeds or throws.
        SQLCON.Open()
        Try
            SQLCMD = New SqlClient.SqlCommand(strsql)
            SQLCMD.Connection = SQLCON
            SQLADP = New SqlClient.SqlDataAdapter(SQLCMD)
            DSdata = New DataSet(DSName)
            ' Without a table name, Fill names the result tables "Table", "Table1" and so on, one
            ' per result set. Callers therefore use Tables(0).
            SQLADP.Fill(DSdata)
        Finally
            SQLCON.Close()
        End Try

    End Sub

    'Ejecuta Comandos de Inserción, modificación y borrado en la BD
    Public Sub DoCommand(ByVal strsql As String)
        GetConfigData()
        If UseTrust Then
            SQLCON = New SqlClient.SqlConnection(TrustConnStr)
        Else
            SQLCON = New SqlClient.SqlConnection(ConnStr)
        End If
        SQLCON.Open()
        Try
            SQLCMD = New SqlClient.SqlCommand(strsql)
            SQLCMD.Connection = SQLCON
            ' The affected-row count returned by ExecuteNonQuery is discarded.
            SQLCMD.ExecuteNonQuery() 'Ejecuta la consulta
        Finally
            SQLCON.Close()
        End Try
    End Sub

    Public Sub DS_StoreProcedure(ByVal strsql As String)
        GetConfigData()
        ' The command keeps its default text type, so strsql runs as batch text, for example "EXEC
        ' procName @p = 1".
        SQLCON = New SqlClient.SqlConnection(If(UseTrust, TrustConnStr, ConnStr))
        SQLCON.Open()
        Try
            SQLCMD = New SqlClient.SqlCommand(strsql)
            SQLCMD.Connection = SQLCON
            SQLCMD.ExecuteNonQuery() 'Ejecuta Store procedure
        Finally
            SQLCON.Close()
        End Try
    End Sub

    'Bindings
    Public Sub BindingDropDown(ByVal DDName As ComboBox, ByVal DisplayValue As String, ByVal Value As String, ByVal strsql As String) 'Nombre del DropDown, Nombre del Value, Nombre del Table, Consulta
        ' For example, a query "SELECT id, name FROM t" bound with DisplayValue "name" and Value
        ' "id" lists the names, and the combo box's SelectedValue returns the matching id.
        DS_Read(strsql, "dsBinding")
        DVData = New DataView()
        DVData.Table = DSdata.Tables(0)
        DDName.DataSource = DVData
        DDName.DisplayMember = DisplayValue
        DDName.ValueMember = Value
    End Sub

    'Carga DataSet para reportes
    Public Sub DS_REPORT(ByVal strsql As String, ByVal DSName As String, ByVal TABLENAME As String)
        GetConfigData()
        SQLCON = New SqlClient.SqlConnection(If(UseTrust, TrustConnStr, ConnStr))
        SQLCON.Open()
        Try
            SQLCMD = New SqlClient.SqlCommand(strsql)
            SQLCMD.Connection = SQLCON
            SQLADP = New SqlClient.SqlDataAdapter(SQLCMD)
            DSdata = New DataSet(DSName)
            ' Naming the table lets a report refer to the first result set by TABLENAME; any
            ' further result sets become TABLENAME1, TABLENAME2.
            SQLADP.Fill(DSdata, TABLENAME)
        Finally
            SQLCON.Close()
        End Try
    End Sub

    'Carga DataSet para reportes
    Public Sub DS_FILL_BEFORE(ByVal strsql As String, ByVal DSName As String)
        DS_Read(strsql, "dsbefore_virtual")
        ' DVBefore keeps referencing this table even after later reads replace DSdata. Together
        ' with DVAFTER, it holds one snapshot from before a change and one from after.
        DVBefore.Table = DSdata.Tables(0)
    End Sub

    'Carga DataSet para reportes
    Public Sub DS_FILL_AFTER(ByVal strsql As String, ByVal DSName As String)
        DS_Read(strsql, "dsafter_virtual")
        DVAFTER.Table = DSdata.Tables(0)
    End Sub

    ''' <summary>
    ''' Builds "SELECT MAX(field) + 1" with an optional WHERE and returns the value. For example, a
    ''' highest value of 41 returns 42. An empty or Nothing WHERE_CONDITION means no filter.
    ''' </summary>
    Public Function AutoGenNumber(ByVal TABLE_NAME As String, ByVal FIELD_NAME As String, ByVal WHERE_CONDITION As String) As Integer
        Dim strsql As String

        If WHERE_CONDITION = "" Then
            strsql = "SELECT MAX (" & FIELD_NAME & ") + 1 AS IAPPCOUNT FROM " & TABLE_NAME
        Else
            strsql = "SELECT MAX (" & FIELD_NAME & ") + 1 AS IAPPCOUNT FROM " & TABLE_NAME & " WHERE " & WHERE_CONDITION
        End If

        DS_Read(strsql, "dsbefore_virtual")

        ' An aggregate without GROUP BY always returns one row. On an empty or fully filtered
        ' table, MAX is NULL and NULL + 1 stays NULL, so 1 is returned.
        If IsDBNull(DSdata.Tables(0).Rows(0).Item(0)) Then
            Return 1
        Else
            Return DSdata.Tables(0).Rows(0).Item(0)
        End If

    End Function

End Class
