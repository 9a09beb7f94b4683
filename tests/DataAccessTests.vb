Imports VirtualDesk

Public Class DataAccessTests

    <Fact>
    Public Sub CategoriesAreSavedSelectedChangedAndDeletedThroughTheProcedures()
        Dim access As New clsCategoriesDataAccess(ConnectionString)

        ' Saving a new category returns it with an id from the database; saving the same object
        ' again updates that row and keeps the id.
        Dim saved As clsCategories = access.Save(New clsCategories With {.DOC_CAT_TYPE = "Invoices", .DOC_CAT_DESC = "Paid", .DOC_CAT_ACTIVE = True})
        Assert.True(saved.DOC_CAT_ID > 0)
        Assert.Contains(access.SelectAll(), Function(c) c.DOC_CAT_ID = saved.DOC_CAT_ID AndAlso c.DOC_CAT_TYPE = "Invoices")

        saved.DOC_CAT_DESC = "Paid and filed"
        Assert.Equal(saved.DOC_CAT_ID, access.Save(saved).DOC_CAT_ID)
        Dim found As clsCategories = access.Select(saved.DOC_CAT_ID, "", "", False)
        Assert.Equal("Paid and filed", found.DOC_CAT_DESC)
        Assert.True(found.DOC_CAT_ACTIVE)

        ' Delete returns the number of rows removed, here 1; looking up the removed id afterwards
        ' gives an object whose DOC_CAT_ID is 0 rather than Nothing.
        Assert.Equal(1, access.Delete(saved))
        Assert.Equal(0, access.Select(saved.DOC_CAT_ID, "", "", False).DOC_CAT_ID)
        Assert.Empty(access.Errors)
    End Sub

    <Fact>
    Public Sub AFailingCallLeavesAWrappedErrorInsteadOfThrowing()
        ' Only the password is changed, so every call fails at login.
        Dim access As New clsCategoriesDataAccess(ConnectionString.Replace("password=Desk#2026", "password=wrong"))

        ' Failures do not throw: Save gives Nothing and SelectAll an empty list, and each failed
        ' call adds one wrapping exception to Errors, so two calls give two entries with the
        ' server's error as the inner exception.
        Assert.Null(access.Save(New clsCategories With {.DOC_CAT_TYPE = "x"}))
        Assert.Empty(access.SelectAll())

        Assert.Equal(2, access.Errors.Count)
        Assert.Equal("From Save. See inner exception.", access.Errors(0).Message)
        Assert.Contains("Login failed", access.Errors(1).InnerException.Message)
    End Sub

    <Fact>
    Public Sub ConfigDataGivesConnectionStringsWithThePasswordDecrypted()
        Dim data As New Data
        data.GetConfigData()

        Assert.Equal("Desk#2026", data.Password)
        ' The expected strings are compared whole, so the key order and spelling in each built
        ' string matter, not only the values.
        Assert.Equal("user id=virtualdesk;data source=localhost;persist security info=true;initial catalog=VirtualDesk;password=Desk#2026", data.ConnStr)
        Assert.Equal("Provider=SQLOLEDB;Data Source=localhost;database=VirtualDesk;uid=virtualdesk;pwd=Desk#2026", data.StrConn)
        Assert.False(data.UseTrust)
    End Sub

    <Fact>
    Public Sub CommandsAndReadsRunAgainstTheDatabase()
        Dim data As New Data
        data.DoCommand("INSERT INTO TBL_DOC_CAT (DOC_CAT_TYPE, DOC_CAT_DESC, DOC_CAT_ACTIVE) VALUES ('data-read', 'by Data', 1)")
        ' Each helper closes SQLCON when it finishes, including when the command throws, as
        ' checked after the failing insert below.
        Assert.Equal(ConnectionState.Closed, data.SQLCON.State)
        data.DS_StoreProcedure("UPDATE TBL_DOC_CAT SET DOC_CAT_DESC = 'by procedure' WHERE DOC_CAT_TYPE = 'data-read'")
        Assert.Equal(ConnectionState.Closed, data.SQLCON.State)

        data.DS_Read("SELECT DOC_CAT_ID, DOC_CAT_TYPE, DOC_CAT_DESC FROM TBL_DOC_CAT WHERE DOC_CAT_TYPE = 'data-read'", "dsRead")
        Assert.Equal("by procedure", data.DSdata.Tables(0).Rows(0)("DOC_CAT_DESC"))
        Assert.Equal(ConnectionState.Closed, data.SQLCON.State)

        data.DS_REPORT("SELECT DOC_CAT_TYPE FROM TBL_DOC_CAT WHERE DOC_CAT_TYPE = 'data-read'", "dsReport", "Categories")
        Assert.Equal(1, data.DSdata.Tables("Categories").Rows.Count)
        Assert.Equal(ConnectionState.Closed, data.SQLCON.State)

        Assert.ThrowsAny(Of Exception)(Sub() data.DoCommand("INSERT INTO NO_SUCH_TABLE VALUES (1)"))
        Assert.Equal(ConnectionState.Closed, data.SQLCON.State)

        Dim combo As New ComboBox
        data.BindingDropDown(combo, "DOC_CAT_TYPE", "DOC_CAT_ID", "SELECT DOC_CAT_ID, DOC_CAT_TYPE FROM TBL_DOC_CAT WHERE DOC_CAT_TYPE = 'data-read'")
        Assert.Equal(1, CType(combo.DataSource, DataView).Count)
        Assert.Equal("DOC_CAT_ID", combo.ValueMember)

        ' The test expects table 0 to hold the second query's result, one row, however many
        ' categories the first query returned.
        data.DS_FILL_BEFORE("SELECT DOC_CAT_ID FROM TBL_DOC_CAT", "before")
        data.DS_FILL_AFTER("SELECT DOC_CAT_ID FROM TBL_DOC_CAT WHERE DOC_CAT_TYPE = 'data-read'", "after")
        Assert.Equal(1, data.DSdata.Tables(0).Rows.Count)
    End Sub

    <Fact>
    Public Sub ATrustedConnectionSettingIsUsedForProceduresAndReports()
        Using form As New FrmConfiguration
            ' This test server may refuse a trusted login, so Record.Exception keeps any failure
            ' from ending the test, and only the connection string the helper chose is checked.
            form.UpdateAppSettings("UserTrustedConnection", "True")
            Try
                Dim data As New Data
                Record.Exception(Sub() data.DS_StoreProcedure("SELECT 1"))
                Assert.Equal(data.TrustConnStr, data.SQLCON.ConnectionString)
                Record.Exception(Sub() data.DS_REPORT("SELECT 1", "dsReport", "Report"))
                Assert.Equal(data.TrustConnStr, data.SQLCON.ConnectionString)
            Finally
                form.UpdateAppSettings("UserTrustedConnection", "False")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AutoGenNumberIsOneOnAnEmptyTableAndTheNextNumberAfter()
        Dim data As New Data
        ' The filter keeps only ids above 900000, so the empty case gives 1 whatever else the
        ' table holds; after 900041 is inserted the result is the largest id plus one, 900042.
        Assert.Equal(1, data.AutoGenNumber("TBL_ACCTOUNT_SECURITY", "ACCT_ID", "ACCT_ID > 900000"))

        ' The second id returned by NewSubRepository is given to the new row as its
        ' sub-repository.
        Dim subRepository As Integer = NewSubRepository("autogen")(1)
        Call New DsTempListTableAdapters.TBL_ACCTOUNT_SECURITYTableAdapter().Insert(900041, True, True, True, True, True, True, True, subRepository)

        Assert.Equal(900042, data.AutoGenNumber("TBL_ACCTOUNT_SECURITY", "ACCT_ID", "ACCT_ID > 900000"))
    End Sub

    <Fact>
    Public Sub RecordsetsOpenThroughTheAdoConnection()
        Dim data As New Data
        data.Rs_Data("SELECT DOC_CAT_ID FROM TBL_DOC_CAT")
        ' A state of 1 is ADO's open state: unlike SQLCON, the ADO connection stays open after the
        ' recordset is read.
        Assert.Equal(1, data.CN.State)

        data.ConnectionRS()
        Assert.Equal(1, data.CN.State)
        ' The two 3s are ADO's static cursor and optimistic locking; the bad table name makes Open
        ' throw.
        Assert.ThrowsAny(Of Exception)(Sub() data.Rs.Open("SELECT * FROM NO_SUCH_TABLE", data.CN, 3, 3))
    End Sub

End Class
