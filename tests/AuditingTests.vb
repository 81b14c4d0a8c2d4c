' One test for each job of the auditing page, then the rules they rest on. Each test starts from the
' schema and sample of db/schema.sql, loaded anew, and works the page that ./start serves.
Imports MySqlConnector

Public Class AuditingTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so this reload runs before every test. The
    ''' relative path is resolved from the test binaries' folder, and a nonzero mysql exit fails the
    ''' test before it starts.
    ''' </summary>
    Public Sub New()
        Dim mysql As Process = Process.Start(New ProcessStartInfo("bash", "-c ""mysql < ../../db/schema.sql""") With {.UseShellExecute = False, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory})
        mysql.WaitForExit()
        Assert.Equal(0, mysql.ExitCode)
    End Sub

    ''' <summary>Runs SQL on the page's database.</summary>
    Private Shared Sub Execute(sql As String)
        ' Each call opens its own connection with the page's database login and disposes of it at
        ' End Using.
        Using connection As New MySqlConnection("Server=localhost;Database=auditing;User ID=auditing;Password=auditing")
            connection.Open()
            ' The SQL may hold several statements joined by ";", as AddBulkRecords sends; they run
            ' as one command.
            Call New MySqlCommand(sql, connection).ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Adds 20 live records of user "bulk", older than the sample's.</summary>
    Private Shared Sub AddBulkRecords()
        ' The {0:00} format pads n to two digits, so n = 3 gives '2025-12-03' and 'bulk 3'; the
        ' dates run from 2025-12-01 to 2025-12-20, all on Platform 0 with HAInstance FALSE.
        Execute(String.Join(";", Enumerable.Range(1, 20).Select(Function(n) String.Format(
            "INSERT INTO Auditing (AuditDate, Platform, UserID, FirstName, Surname, IPAddress, HAInstance, Activity, TreePath, Description) VALUES ('2025-12-{0:00}', 0, 'bulk', 'Bulk', 'User', '10.0.9.9', FALSE, 'Activity Type 1', '', 'bulk {0}')", n))))
    End Sub

    <Fact>
    Public Sub OpenShowsFiltersGridAndLinkRow()
        ' Opening the page runs the unfiltered search, so the grid shows all five sample records.
        Dim page As New Browser()
        For Each id As String In {"Platform_0", "Instance_0", "ArchivedData_0", "MaximumRecords", "Img1", "PasswordListComboBox",
                                  "ActivityTypeComboBox", "Sites", "BeginDatePicker", "EndDatePicker", "SearchButton", "RadGrid1",
                                  "ExportButton", "PurgeButton", "GridActionsComboBox", "RadAjaxLoadingPanel1"}
            Assert.Contains("id=""" & id & """", page.Html)
        Next
        ' Users come newest first: the first row is the 01/09/2026 16:20 record.
        Assert.Equal({"alice", "svc", "carol", "bob", "alice"}, page.Users())
        Assert.Equal({"01/09/2026 16:20:00", "Browser Extension"}, page.Rows()(0).Take(2))
    End Sub

    <Fact>
    Public Sub SearchListsTheRecordsOfEverySetFilter()
        Dim page As New Browser()
        ' Two filters set together give the records that match both.
        page.PostBack("SearchButton", "", "Instance", "1", "Sites", "1")
        Assert.Equal({"alice", "bob"}, page.Users())
    End Sub

    <Fact>
    Public Sub EachFilterSelectsItsRecords()
        ' Each case is a list of field/value pairs passed as PostBack's changes. The last case
        ' narrows the first date case with an end date of 2026-01-08, which drops alice's 01/09
        ' record.
        Dim cases As String()() = {
            ({"Platform", "2"}), ({"Instance", "0"}), ({"ArchivedData", "1"}), ({"PasswordListComboBox", "11"}),
            ({"ActivityTypeComboBox", "Activity Type 3"}), ({"Sites", "2"}),
            ({"BeginDatePicker", "2026-01-07"}), ({"EndDatePicker", "2026-01-06"}),
            ({"BeginDatePicker", "2026-01-07", "EndDatePicker", "2026-01-08"})}
        ' The expected users line up with the cases by index.
        Dim expected As String()() = {
            ({"carol"}), ({"svc", "carol", "alice"}), ({"dave"}), ({"bob"}), ({"svc"}), ({"carol"}),
            ({"alice", "svc", "carol"}), ({"bob", "alice"}), ({"svc", "carol"})}
        For i As Integer = 0 To cases.Length - 1
            ' A fresh page for each case keeps the previous case's filter out of the posted form.
            Dim page As New Browser()
            page.PostBack("SearchButton", "", cases(i))
            Assert.Equal(expected(i), page.Users())
        Next
    End Sub

    <Fact>
    Public Sub MaximumRecordsCutsNewestFirstAndFallsBackWhenNotAWholeNumber()
        Dim page As New Browser()
        ' The cut keeps the newest records, so a limit of 2 leaves alice and svc.
        page.PostBack("SearchButton", "", "MaximumRecords", "2")
        Assert.Equal({"alice", "svc"}, page.Users())
        ' The same page is reused, and each text replaces the one posted before. Empty,
        ' non-numeric and fractional values all fall back to showing the five records.
        For Each text As String In {"", "abc", "2.5"}
            page.PostBack("SearchButton", "", "MaximumRecords", text)
            Assert.Equal(5, page.Users().Length)
        Next
    End Sub

    <Fact>
    Public Sub PickingASiteOffersItsPasswordLists()
        Dim page As New Browser()
        ' A postback targeted at Sites reloads the password-list choices for site 2: the blank
        ' entry plus list 20.
        page.PostBack("Sites", "", "Sites", "2")
        Assert.Equal({"", "20"}, page.Options("PasswordListComboBox"))
        page.PostBack("Sites", "", "Sites", "")
        Assert.Equal({"", "20", "10", "11"}, page.Options("PasswordListComboBox"))
    End Sub

    <Fact>
    Public Sub GridPagesSortsAndFiltersWithinTheSearch()
        ' With the 20 bulk records added there are 25 in all. The first page shows 15, so the
        ' second page (Page$1) holds the remaining 10.
        AddBulkRecords()
        Dim page As New Browser()
        Assert.Equal(15, page.Users().Length)
        page.PostBack("RadGrid1", "Page$1")
        Assert.Equal(10, page.Users().Length)
        ' A new search goes back to the first page.
        page.PostBack("SearchButton", "", "Platform", "0")
        Assert.Equal(15, page.Users().Length)
        ' Cell 9 is the description. Sorting ascending puts the text "bulk 1" first.
        page.PostBack("RadGrid1", "Sort$Description")
        Assert.Equal("bulk 1", page.Rows()(0)(9))
        ' The column filter is matched without regard to case ("ALI" finds alice) and applies only
        ' within the Platform 0 search.
        page.PostBack("RadGrid1", "Filter$UserID", "RadGrid1_Filter_UserID", "ALI")
        Assert.Equal({"alice"}, page.Users())
    End Sub

    <Fact>
    Public Sub ExportSendsTheSearchAsAnExcelDownload()
        Dim page As New Browser()
        page.PostBack("ExportButton", "", "Sites", "1", "Instance", "1")
        Assert.Equal("application/vnd.ms-excel", page.Response.Content.Headers.ContentType.MediaType)
        Assert.Equal("attachment", page.Response.Content.Headers.ContentDisposition.DispositionType)
        Assert.Contains("<th>IP Address</th>", page.Html)
        ' Header cells are th, so this pattern reads only data rows, taking the third cell
        ' (UserID) of each.
        Assert.Equal({"alice", "bob"}, From row As Match In Regex.Matches(page.Html, "<tr>(?:<td>[^<]*</td>){2}<td>([^<]*)</td>") Select row.Groups(1).Value)
    End Sub

    <Fact>
    Public Sub PurgeDeletesTheSearchedRecordsOnly()
        Dim page As New Browser()
        page.PostBack("SearchButton", "", "Instance", "1")
        ' No fields change here. The Instance 1 filter is still in the posted form, so the purge
        ' removes only alice's and bob's records from that search.
        page.PostBack("PurgeButton", "")
        Assert.Empty(page.Users())
        ' A new session shows the records of the other instance that remain.
        Assert.Equal({"svc", "carol", "alice"}, New Browser().Users())
    End Sub

    <Fact>
    Public Sub GridLayoutActionsSetPageSizeAndSaveTheLayout()
        AddBulkRecords()
        Dim page As New Browser()
        ' After a page-size action the combo box comes back blank; the value 0 then shows all 25
        ' records.
        page.PostBack("GridActionsComboBox", "", "GridActionsComboBox", "10")
        Assert.Equal(10, page.Users().Length)
        Assert.Equal("", page.Fields()("GridActionsComboBox"))
        page.PostBack("GridActionsComboBox", "", "GridActionsComboBox", "0")
        Assert.Equal(25, page.Users().Length)
        page.PostBack("GridActionsComboBox", "", "GridActionsComboBox", "20")
        page.PostBack("RadGrid1", "Sort$AuditDate")
        ' The saved layout, with a page size of 20 and sorting by oldest date, is what a new
        ' session with its own cookies opens with.
        page.PostBack("GridActionsComboBox", "", "GridActionsComboBox", "Save")
        Dim reopened As New Browser()
        Assert.Equal(20, reopened.Users().Length)
        Assert.Equal("bulk 1", reopened.Rows()(0)(9))
    End Sub

    <Fact>
    Public Sub RowLinksNarrowToThePasswordOrItsList()
        Dim page As New Browser()
        ' Row i0 is the newest record, alice's. Its history link shows both of her records.
        page.PostBack("RadGrid1$i0$ViewHistoryButtonFromAuditing", "")
        Assert.Equal({"alice", "alice"}, page.Users())
        page.PostBack("SearchButton", "")
        ' After a fresh search, row i3 is bob's record. Its list link selects list 11 and searches
        ' on it.
        page.PostBack("RadGrid1$i3$ViewPasswordButtonFromAuditing", "")
        Assert.Equal("11", page.Fields()("PasswordListComboBox"))
        Assert.Equal({"bob"}, page.Users())
    End Sub
End Class
