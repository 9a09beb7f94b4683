Imports System.Reflection
Imports System.Reflection.Emit
Imports Microsoft.Win32
Imports VirtualDesk.MSAccessDB

Public Class SmallPartsTests

    <Fact>
    Public Sub ValidationControlsAreFoundAndRemovedByTheirControl()
        ' Controls are registered with a display name and later looked up or removed by the
        ' control object itself.
        Dim controls As New ValidationControlCollection
        Dim name As New TextBox With {.Name = "txtName"}
        Dim other As New TextBox With {.Name = "txtOther"}
        controls.Add(name, "Name")

        ' Passing the control as Object selects the lookup by control, and the registered name
        ' "Name" yields the message "Please enter Name".
        Assert.Equal("Please enter Name", controls(CObj(name)).ErrorMessage)
        ' Looking up an unregistered control returns an item with no control rather than throwing.
        Assert.Null(controls(CObj(other)).ControlObj)
        ' Removing a control that was never added leaves the one registered entry in place.
        controls.Remove(other)
        Assert.Equal(1, controls.Count)
        controls.Remove(name)
        Assert.Equal(0, controls.Count)
    End Sub

    <Fact>
    Public Sub CategoryFillsFromADataRowAndSurvivesXml()
        Dim table As New DataTable
        table.Columns.Add("DOC_CAT_ID", GetType(String))
        table.Columns.Add("DOC_CAT_TYPE", GetType(String))
        table.Columns.Add("DOC_CAT_DESC", GetType(String))
        table.Columns.Add("DOC_CAT_ACTIVE", GetType(Boolean))
        Dim category As New clsCategories

        ' The id arrives as the string "12" and the description as DBNull, so Fill must convert
        ' the first to the integer 12 and the second to an empty string.
        category.Fill(table.Rows.Add("12", "Contracts", DBNull.Value, True))
        ' FromXmlString is called on an instance but returns a separate copy, so the assertions
        ' below check values that survived serialisation.
        Dim copy As clsCategories = category.FromXmlString(category.ToXmlString())

        Assert.Equal(12, copy.DOC_CAT_ID)
        Assert.Equal("Contracts", copy.DOC_CAT_TYPE)
        Assert.Equal("", copy.DOC_CAT_DESC)
        Assert.True(copy.DOC_CAT_ACTIVE)
    End Sub

    <Theory>
    <InlineData("2026-12-31", "2026-11-30", "2027-01-31", "en-US")>
    <InlineData("2027-01-01", "2026-12-01", "2027-02-01", "en-US")>
    <InlineData("2026-03-31", "2026-02-28", "2026-04-30", "en-US")>
    <InlineData("2026-03-31", "2026-02-28", "2026-04-30", "en-GB")>
    Public Sub CalendarsShowTheMonthBeforeAndAfterWithTheDayCapped(ByVal current As String, ByVal before As String, ByVal after As String, ByVal culture As String)
        ' The culture is changed for this thread only and restored in Finally, so later tests see
        ' the original culture.
        Dim previous As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(culture)
        Try
            Using calendar As New ThreeCalendar
                ' A 31st has no match in November, February or April, so the neighbouring months
                ' are capped to their last day: 31 March 2026 gives 28 February (not a leap year)
                ' and 30 April. The en-GB case repeats en-US to show the result doesn't follow the
                ' culture's date order.
                calendar.getBeforeDate(Date.Parse(current, Globalization.CultureInfo.InvariantCulture), "Current")

                Assert.Equal(Date.Parse(before, Globalization.CultureInfo.InvariantCulture), calendar.mcBefore.SelectionStart)
                Assert.Equal(Date.Parse(current, Globalization.CultureInfo.InvariantCulture), calendar.mcCurrent.SelectionStart)
                Assert.Equal(Date.Parse(after, Globalization.CultureInfo.InvariantCulture), calendar.mcAfter.SelectionStart)
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = previous
        End Try
    End Sub

    <Fact>
    Public Sub DaysAroundADayComeNextThenPreviousAndFebruaryEndsOnItsLastDay()
        Using calendar As New ThreeCalendar
            ' For day 15 of a 31-day month the answer is the next day then the previous day,
            ' "16,14"; for day 28 of month 2 the next day wraps to 1 because 28 is taken as
            ' February's last day.
            Assert.Equal("16,14", calendar.GetDaysBeforeAfter(15, 3))
            Assert.Equal("1,27", calendar.GetDaysBeforeAfter(28, 2))
        End Using
    End Sub

    <Fact>
    Public Sub OnlyOneAndTrueAreTrue()
        ' Only "1", "True" and the Boolean True count as true; other text such as "yes" does not.
        Assert.True(CommonFunctions.GetTrueFalse("1"))
        Assert.True(CommonFunctions.GetTrueFalse("True"))
        Assert.True(CommonFunctions.GetTrueFalse(True))
        Assert.False(CommonFunctions.GetTrueFalse("0"))
        Assert.False(CommonFunctions.GetTrueFalse("yes"))
    End Sub

    <Fact>
    Public Sub OfficeVersionComesFromTheAppPathsEntry()
        ' The lookup reads the App Paths entry under the current user's hive, which this test can
        ' write without administrator rights.
        Const keyPath As String = "Software\Microsoft\Windows\CurrentVersion\App Paths\winword.exe"
        Dim check As New clsOfficeCheck
        ' With no entry for Word the lookup reports "0".
        Registry.CurrentUser.DeleteSubKeyTree(keyPath, False)
        Assert.Equal("0", check.GetComponentPath(clsOfficeCheck.OfficeComponent.Word))

        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        ' A throwaway assembly named winword.exe is saved with file version 12.0.4518.1014, so the
        ' registered path points at a real file carrying that version.
        Dim builder As AssemblyBuilder = AppDomain.CurrentDomain.DefineDynamicAssembly(New AssemblyName("winword"), AssemblyBuilderAccess.Save, folder)
        builder.SetCustomAttribute(New CustomAttributeBuilder(GetType(AssemblyFileVersionAttribute).GetConstructor({GetType(String)}), {"12.0.4518.1014"}))
        ' DefineVersionInfoResource writes the file-version attribute into a Win32 version
        ' resource, which is what a reader of file versions sees.
        builder.DefineVersionInfoResource()
        builder.DefineDynamicModule("winword", "winword.exe")
        builder.Save("winword.exe")
        Try
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(keyPath)
                ' The key's default value holds the full path to the executable.
                key.SetValue("", Path.Combine(folder, "winword.exe"))
            End Using
            ' A file whose major version is 12 is expected to be reported as "2007".
            Assert.Equal("2007", check.GetComponentPath(clsOfficeCheck.OfficeComponent.Word))
        Finally
            ' Both the key and the folder are removed even when the assertion fails.
            Registry.CurrentUser.DeleteSubKeyTree(keyPath, False)
            Directory.Delete(folder, True)
        End Try
    End Sub

End Class
