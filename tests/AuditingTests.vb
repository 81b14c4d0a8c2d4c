' One test for each job of the auditing page, then the rules they rest on. ./start reloads the sample first.
Public Class AuditingTests
    <Fact>
    Public Sub OpenShowsFiltersGridAndLinkRow()
        Dim page As New Browser()
        For Each id As String In {"Platform_0", "Instance_0", "ArchivedData_0", "MaximumRecords", "Img1", "PasswordListComboBox",
                                  "ActivityTypeComboBox", "Sites", "BeginDatePicker", "EndDatePicker", "SearchButton", "RadGrid1",
                                  "ExportButton", "PurgeButton", "GridActionsComboBox", "RadAjaxLoadingPanel1"}
            Assert.Contains("id=""" & id & """", page.Html)
        Next
        Assert.Equal({"alice", "svc", "carol", "bob", "alice"}, page.Users())
    End Sub
End Class
