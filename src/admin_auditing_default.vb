' Code-behind of the auditing page (~/admin/auditing/Default.aspx). It declares the controls that
' the compiled page's builders assign and, because the page turns off name-based event wiring,
' attaches its handlers through Handles. Every search, export and purge reads the same filters
' from the controls, so the grid, the Excel file and the purge all act on the same records.
Public Class admin_auditing_default
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>The MaximumRecords box's starting value, used when its text is not a whole number.</summary>
    Private Const DefaultMaximumRecords As Integer = 1000

    Protected WithEvents Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected WithEvents litHead As System.Web.UI.WebControls.Literal
    Protected WithEvents RadCodeBlock1 As Telerik.Web.UI.RadCodeBlock
    Protected WithEvents form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected WithEvents RadScriptManager1 As Telerik.Web.UI.RadScriptManager
    Protected WithEvents RadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
    Protected WithEvents MainPanel As Telerik.Web.UI.RadAjaxPanel
    Protected WithEvents Image2 As System.Web.UI.WebControls.Image
    Protected WithEvents Platform As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents Instance As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents ArchivedData As System.Web.UI.WebControls.RadioButtonList
    Protected WithEvents MaximumRecords As System.Web.UI.WebControls.TextBox
    Protected WithEvents Img1 As System.Web.UI.WebControls.ImageButton
    Protected WithEvents PasswordListComboBox As Telerik.Web.UI.RadComboBox
    Protected WithEvents ActivityTypeComboBox As Telerik.Web.UI.RadComboBox
    Protected WithEvents Sites As Telerik.Web.UI.RadComboBox
    Protected WithEvents BeginDatePicker As Telerik.Web.UI.RadDatePicker
    Protected WithEvents EndDatePicker As Telerik.Web.UI.RadDatePicker
    Protected WithEvents SearchButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents RadGrid1 As Telerik.Web.UI.RadGrid
    Protected WithEvents ExportButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents PurgeButton As System.Web.UI.WebControls.LinkButton
    Protected WithEvents GridActions As System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents GridActionsComboBox As Telerik.Web.UI.RadComboBox
    Protected WithEvents RadAjaxLoadingPanel1 As Telerik.Web.UI.RadAjaxLoadingPanel

    ''' <summary>
    ''' Runs on every request: PassiveNode is refreshed even on postbacks, while the lists and the
    ''' saved grid layout load only on the first request.
    ''' </summary>
    Private Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Session("PassiveNode") = CBool(ConfigurationManager.AppSettings("PassiveNode"))
        If Not IsPostBack Then
            Title = "Auditing"
            Sites.Items.Add(New Telerik.Web.UI.RadComboBoxItem("All Sites", ""))
            For Each row As DataRow In Query(New MySqlCommand("SELECT SiteID, SiteLocation FROM Sites ORDER BY SiteLocation")).Rows
                Sites.Items.Add(New Telerik.Web.UI.RadComboBoxItem(CStr(row("SiteLocation")), CStr(row("SiteID"))))
            Next
            ' Must follow the Sites loop, as it reads Sites.SelectedValue to choose which lists to
            ' offer.
            FillPasswordLists()
            ' Reads what the Save action of GridActionsComboBox_SelectedIndexChanged writes under
            ' the same page path; a stored size of 0 turns paging off through SetPageSize, and
            ' with no row the grid keeps its defaults.
            Dim command As New MySqlCommand("SELECT PageSize, SortExpression FROM GridLayouts WHERE PageName = @PageName")
            command.Parameters.AddWithValue("@PageName", AppRelativeVirtualPath)
            For Each row As DataRow In Query(command).Rows
                SetPageSize(CInt(row("PageSize")))
                RadGrid1.MasterTableView.SortExpressions.AddSortExpression(CStr(row("SortExpression")))
            Next
        End If
    End Sub

    ''' <summary>Offers the password lists of the chosen site, or every list when no site is chosen.</summary>
    Private Sub FillPasswordLists()
        ' An empty @SiteID, from All Sites, makes the first test true, so every list is returned;
        ' a site value such as 5 keeps only the lists whose SiteID is 5.
        Dim command As New MySqlCommand("SELECT PasswordListID, PasswordList FROM PasswordLists WHERE @SiteID = '' OR SiteID = @SiteID ORDER BY PasswordList")
        command.Parameters.AddWithValue("@SiteID", Sites.SelectedValue)
        PasswordListComboBox.Items.Clear()
        For Each row As DataRow In Query(command).Rows
            PasswordListComboBox.Items.Add(New Telerik.Web.UI.RadComboBoxItem(CStr(row("PasswordList")), CStr(row("PasswordListID"))))
        Next
    End Sub

    Private Sub Sites_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Sites.SelectedIndexChanged
        FillPasswordLists()
    End Sub

    ''' <summary>The live table, or the archive when ArchivedData says so.</summary>
    Private ReadOnly Property AuditTable As String
        Get
            ' Any value but "1", including none selected, reads the live table. The name is
            ' concatenated into the SQL because a table name cannot be a parameter, and it is
            ' always one of these two literals.
            Return If(ArchivedData.SelectedValue = "1", "AuditingArchive", "Auditing")
        End Get
    End Property

    ''' <summary>
    ''' The row cap: "250" gives 250, while empty, non-numeric, negative or too-large text such as
    ''' "-5" gives DefaultMaximumRecords; "0" gives 0, so a search shows nothing and a purge deletes
    ''' nothing.
    ''' </summary>
    Private ReadOnly Property MaximumRecordCount As Integer
        Get
            Dim count As Integer
            If Integer.TryParse(MaximumRecords.Text, count) AndAlso count >= 0 Then Return count
            Return DefaultMaximumRecords
        End Get
    End Property

    ''' <summary>
    ''' The WHERE clause of the current search, newest first and cut at MaximumRecords, with its
    ''' values added to the command as parameters. A filter left at All or unchosen selects any.
    ''' </summary>
    Private Function AuditFilter(ByVal command As MySqlCommand) As String
        ' Maps column names to chosen values. Only fixed literals become keys, so the names
        ' written into the SQL come from this code, while the values go in as parameters.
        Dim filters As New Dictionary(Of String, Object)
        If Platform.SelectedValue <> "All Platforms" Then filters("Platform") = Platform.SelectedValue
        If Instance.SelectedValue <> "All" Then filters("HAInstance") = Instance.SelectedValue
        If PasswordListComboBox.SelectedValue <> "" Then filters("PasswordListID") = PasswordListComboBox.SelectedValue
        If ActivityTypeComboBox.SelectedValue <> "" Then filters("Activity") = ActivityTypeComboBox.SelectedValue
        If Sites.SelectedValue <> "" Then filters("SiteID") = Sites.SelectedValue
        ' Set by a row's history link in RadGrid1_ItemCommand and removed by SearchButton_Click,
        ' so it narrows every bind until the next search.
        If ViewState("PasswordID") IsNot Nothing Then filters("PasswordID") = ViewState("PasswordID")
        Dim where As String = " WHERE 1 = 1"
        For Each filter As KeyValuePair(Of String, Object) In filters
            where &= " AND " & filter.Key & " = @" & filter.Key
            command.Parameters.AddWithValue("@" & filter.Key, filter.Value)
        Next
        If BeginDatePicker.SelectedDate.HasValue Then
            where &= " AND AuditDate >= @BeginDate"
            command.Parameters.AddWithValue("@BeginDate", BeginDatePicker.SelectedDate.Value)
        End If
        ' The bound is the day after the chosen end date, exclusive, so records at any time on the
        ' end date itself are kept, not only those at its midnight.
        If EndDatePicker.SelectedDate.HasValue Then
            where &= " AND AuditDate < @EndDate"
            command.Parameters.AddWithValue("@EndDate", EndDatePicker.SelectedDate.Value.AddDays(1))
        End If
        ' Newest first, so the cap keeps the newest records. Because it ends in ORDER BY and
        ' LIMIT, the clause suits only a single-table SELECT or DELETE, and MySQL accepts it with
        ' both.
        command.Parameters.AddWithValue("@MaximumRecords", MaximumRecordCount)
        Return where & " ORDER BY AuditDate DESC LIMIT @MaximumRecords"
    End Function

    Private Sub RadGrid1_NeedDataSource(ByVal sender As Object, ByVal e As EventArgs) Handles RadGrid1.NeedDataSource
        Dim command As New MySqlCommand()
        ' The cast makes Platform a string column, which both the item lookup and the assignment
        ' of display text below need.
        command.CommandText = "SELECT AuditDate, CAST(Platform AS CHAR) AS Platform, UserID, FirstName, Surname, IPAddress, HAInstance, Activity, TreePath, Description, PasswordID, PasswordListID FROM " & AuditTable & AuditFilter(command)
        Dim records As DataTable = Query(command)
        For Each row As DataRow In records.Rows
            ' Swaps each stored platform value for the text of the Platform list item with that
            ' value; every stored value needs a matching item, as FindByValue gives Nothing
            ' otherwise.
            row("Platform") = Platform.Items.FindByValue(CStr(row("Platform"))).Text
        Next
        RadGrid1.DataSource = records
    End Sub

    Private Sub SearchButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SearchButton.Click
        ' Drops the single-password filter that a history link set, so a new search covers all
        ' passwords again; the page index goes back to 0 because the old page may not exist in the
        ' new results.
        ViewState.Remove("PasswordID")
        RadGrid1.CurrentPageIndex = 0
        RadGrid1.Rebind()
    End Sub

    Private Sub ExportButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExportButton.Click
        ' Exports all searched records, not just the current page, using the filters the controls
        ' hold now.
        RadGrid1.ExportSettings.IgnorePaging = True
        RadGrid1.ExportSettings.FileName = "Auditing"
        RadGrid1.MasterTableView.ExportToExcel()
    End Sub

    Private Sub PurgeButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PurgeButton.Click
        Dim command As New MySqlCommand()
        ' Uses the search's own clause, including its LIMIT, so at most MaximumRecords of the
        ' newest matching records are deleted: the same records a search would list.
        command.CommandText = "DELETE FROM " & AuditTable & AuditFilter(command)
        Query(command)
        RadGrid1.Rebind()
    End Sub

    ''' <summary>A page size of 0 shows every record on one page.</summary>
    Private Sub SetPageSize(ByVal size As Integer)
        ' Example: 50 turns paging on at 50 rows per page; 0 turns paging off and leaves the old
        ' PageSize untouched. The index resets because the current page may not exist under the
        ' new size.
        RadGrid1.AllowPaging = size > 0
        If size > 0 Then RadGrid1.PageSize = size
        RadGrid1.CurrentPageIndex = 0
    End Sub

    Private Sub GridActionsComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles GridActionsComboBox.SelectedIndexChanged
        If GridActionsComboBox.SelectedValue = "Save" Then
            Dim command As New MySqlCommand("REPLACE INTO GridLayouts (PageName, PageSize, SortExpression) VALUES (@PageName, @PageSize, @SortExpression)")
            command.Parameters.AddWithValue("@PageName", AppRelativeVirtualPath)
            ' Paging off is stored as 0, which Page_Load passes back to SetPageSize to turn paging
            ' off again.
            command.Parameters.AddWithValue("@PageSize", If(RadGrid1.AllowPaging, RadGrid1.PageSize, 0))
            command.Parameters.AddWithValue("@SortExpression", RadGrid1.MasterTableView.SortExpressions.GetSortString())
            Query(command)
        ElseIf GridActionsComboBox.SelectedValue <> "" Then
            ' Every item value other than Save and empty must be a whole number, or CInt throws.
            SetPageSize(CInt(GridActionsComboBox.SelectedValue))
            RadGrid1.Rebind()
        End If
        GridActionsComboBox.SelectedIndex = 0
    End Sub

    ''' <summary>The row links' CommandArgument is "PasswordID¿PasswordListID".</summary>
    Private Sub RadGrid1_ItemCommand(ByVal sender As Object, ByVal e As Telerik.Web.UI.GridCommandEventArgs) Handles RadGrid1.ItemCommand
        ' An argument such as "17¿4" gives ids(0) = "17", the PasswordID, and ids(1) = "4", the
        ' PasswordListID.
        Dim ids As String() = CStr(e.CommandArgument).Split("¿"c)
        If e.CommandName = "ViewHistoryFromAuditing" Then
            ' Kept in view state so that AuditFilter goes on filtering to this password across
            ' postbacks until the next search.
            ViewState("PasswordID") = ids(0)
        ElseIf e.CommandName = "ViewPasswordFromAuditing" Then
            PasswordListComboBox.SelectedValue = ids(1)
        Else
            Return
        End If
        RadGrid1.CurrentPageIndex = 0
        RadGrid1.Rebind()
    End Sub

    ''' <summary>Runs the command on a new connection to the Auditing database and returns what it reads.</summary>
    Private Shared Function Query(ByVal command As MySqlCommand) As DataTable
        ' Each call opens its own connection, which Using disposes. The same path runs SELECT,
        ' DELETE and REPLACE commands; the last two give back an empty table.
        Dim table As New DataTable()
        Using connection As New MySqlConnection(ConfigurationManager.ConnectionStrings("Auditing").ConnectionString)
            command.Connection = connection
            Using adapter As New MySqlDataAdapter(command)
                adapter.Fill(table)
            End Using
        End Using
        Return table
    End Function

End Class
