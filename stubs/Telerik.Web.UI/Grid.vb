' Stand-in for Telerik's RadGrid, written for the auditing page: it asks NeedDataSource for a
' DataTable on every bind, then filters (Contains), sorts and pages it itself, renders a plain
' table with sort links, filter boxes and a numeric pager, raises ItemCommand for the rows' command
' buttons and exports the searched records to Excel as an HTML table.
Namespace Telerik.Web.UI

    Public MustInherit Class GridColumn
        Public Property DataField As String = ""
        Public Property UniqueName As String = ""
        Public Property SortExpression As String = ""
        Public Property HeaderText As String = ""
        Public Property DataType As Type
        Public ReadOnly Property ItemStyle As New TableItemStyle
        Public ReadOnly Property HeaderStyle As New TableItemStyle
        Public Property FilterControlWidth As Unit
        Public Property AutoPostBackOnFilter As Boolean
        Public Property CurrentFilterFunction As GridKnownFunction
        Public Property CurrentFilterValue As String = ""
        Public Property Reorderable As Boolean = True
        Public Property AllowFiltering As Boolean = True

        ''' <summary>The text a cell shows for the row: what the filter and the export read.</summary>
        Friend Function CellText(row As DataRowView) As String
            Return Convert.ToString(row(DataField))
        End Function

        Friend Overridable Sub InitializeCell(cell As TableCell, row As DataRowView)
            cell.Text = HttpUtility.HtmlEncode(CellText(row))
        End Sub
    End Class

    ''' <summary>
    ''' Shows and filters its value as plain text from Convert.ToString, unlike Telerik's date-time
    ''' column, which formats dates and gives its filter a date picker.
    ''' </summary>
    Public Class GridDateTimeColumn
        Inherits GridColumn
    End Class

    Public Class GridTemplateColumn
        Inherits GridColumn

        Public Property ItemTemplate As ITemplate

        Friend Overrides Sub InitializeCell(cell As TableCell, row As DataRowView)
            ItemTemplate.InstantiateIn(cell)
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)
    End Class

    ''' <summary>One sort at a time, kept in the grid's view state as "Field ASC" or "Field DESC".</summary>
    Public Class GridSortExpressionCollection
        Private ReadOnly _owner As RadGrid

        Friend Sub New(owner As RadGrid)
            _owner = owner
        End Sub

        Public Function GetSortString() As String
            Return _owner.SortString
        End Function

        Public Sub AddSortExpression(expression As String)
            _owner.SortString = expression
        End Sub
    End Class

    Public Class GridTableView
        Private ReadOnly _owner As RadGrid

        Friend Sub New(owner As RadGrid)
            _owner = owner
            SortExpressions = New GridSortExpressionCollection(owner)
        End Sub

        Public Property DataKeyNames As String()
        Public Property ClientDataKeyNames As String()
        Public ReadOnly Property PagerStyle As New GridPagerStyle
        Public ReadOnly Property Columns As New GridColumnCollection
        Public ReadOnly Property SortExpressions As GridSortExpressionCollection

        Public Sub ExportToExcel()
            _owner.ExportToExcel()
        End Sub
    End Class

    ''' <summary>A data row: the naming and binding container of its cells' template controls.</summary>
    Public Class GridItem
        Inherits WebControl
        Implements INamingContainer, IDataItemContainer

        Private ReadOnly _dataItem As Object
        Private ReadOnly _index As Integer

        Friend Sub New(dataItem As Object, index As Integer)
            MyBase.New(HtmlTextWriterTag.Tr)
            _dataItem = dataItem
            _index = index
        End Sub

        Public ReadOnly Property DataItem As Object Implements IDataItemContainer.DataItem
            Get
                Return _dataItem
            End Get
        End Property

        Public ReadOnly Property DataItemIndex As Integer Implements IDataItemContainer.DataItemIndex
            Get
                Return _index
            End Get
        End Property

        Public ReadOnly Property DisplayIndex As Integer Implements IDataItemContainer.DisplayIndex
            Get
                Return _index
            End Get
        End Property

        Protected Overrides Function OnBubbleEvent(source As Object, args As EventArgs) As Boolean
            If Not TypeOf args Is CommandEventArgs Then Return False
            RaiseBubbleEvent(Me, New GridCommandEventArgs(Me, source, CType(args, CommandEventArgs)))
            Return True
        End Function
    End Class

    Public Class GridCommandEventArgs
        Inherits CommandEventArgs

        Public Sub New(item As GridItem, commandSource As Object, originalArgs As CommandEventArgs)
            MyBase.New(originalArgs)
            Me.Item = item
            Me.CommandSource = commandSource
        End Sub

        Public ReadOnly Property Item As GridItem
        Public ReadOnly Property CommandSource As Object
    End Class

    Public Class RadGrid
        Inherits WebControl
        Implements INamingContainer, IPostBackDataHandler, IPostBackEventHandler

        Private _rowCount As Integer

        ''' <summary>
        ''' Raised with plain EventArgs, unlike Telerik's grid, whose NeedDataSource passes
        ''' GridNeedDataSourceEventArgs that carry the rebind reason.
        ''' </summary>
        Public Event NeedDataSource As EventHandler
        Public Event ItemCommand(sender As Object, e As GridCommandEventArgs)

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
            MasterTableView = New GridTableView(Me)
        End Sub

        Public ReadOnly Property MasterTableView As GridTableView
        Public ReadOnly Property GroupingSettings As New GridGroupingSettings
        ''' <summary>
        ''' ClientSettings, FilterMenu, Skin, ShowStatusBar and EnableLinqExpressions are only
        ''' stored and change nothing here. In Telerik's grid they govern client behaviour, the
        ''' filter menu, styling, the status bar and how filters are built.
        ''' </summary>
        Public ReadOnly Property ClientSettings As New GridClientSettings
        Public ReadOnly Property FilterMenu As New GridFilterMenu
        Public ReadOnly Property ExportSettings As New GridExportSettings
        Public Property DataSource As Object
        Public Property Skin As String
        Public Property ShowStatusBar As Boolean
        Public Property AutoGenerateColumns As Boolean
        Public Property AllowFilteringByColumn As Boolean
        Public Property EnableLinqExpressions As Boolean

        Public Property AllowPaging As Boolean
            Get
                Return CBool(If(ViewState("AllowPaging"), False))
            End Get
            Set(value As Boolean)
                ViewState("AllowPaging") = value
            End Set
        End Property

        Public Property AllowSorting As Boolean
            Get
                Return CBool(If(ViewState("AllowSorting"), False))
            End Get
            Set(value As Boolean)
                ViewState("AllowSorting") = value
            End Set
        End Property

        Public Property PageSize As Integer
            Get
                Return CInt(If(ViewState("PageSize"), 10))
            End Get
            Set(value As Integer)
                ViewState("PageSize") = value
            End Set
        End Property

        Public Property CurrentPageIndex As Integer
            Get
                Return CInt(If(ViewState("CurrentPageIndex"), 0))
            End Get
            Set(value As Integer)
                ViewState("CurrentPageIndex") = value
            End Set
        End Property

        Friend Property SortString As String
            Get
                Return CStr(If(ViewState("Sort"), ""))
            End Get
            Set(value As String)
                ViewState("Sort") = value
            End Set
        End Property

        Public ReadOnly Property PageCount As Integer
            Get
                If Not AllowPaging OrElse _rowCount = 0 Then Return 1
                Return (_rowCount + PageSize - 1) \ PageSize
            End Get
        End Property

        Private ReadOnly Property Columns As GridColumnCollection
            Get
                Return MasterTableView.Columns
            End Get
        End Property

        Protected Overrides Sub OnInit(e As EventArgs)
            MyBase.OnInit(e)
            Page.RegisterRequiresPostBack(Me)
        End Sub

        ''' <summary>Asks NeedDataSource for the data again and rebuilds the rows of the current page.</summary>
        Public Sub Rebind()
            RaiseEvent NeedDataSource(Me, EventArgs.Empty)
            Dim rows As List(Of DataRowView) = SelectRows()
            _rowCount = rows.Count
            If CurrentPageIndex >= PageCount Then CurrentPageIndex = PageCount - 1
            Controls.Clear()
            Dim first As Integer = If(AllowPaging, CurrentPageIndex * PageSize, 0)
            Dim last As Integer = If(AllowPaging, Math.Min(first + PageSize, rows.Count), rows.Count) - 1
            For i As Integer = first To last
                Dim item As New GridItem(rows(i), i)
                item.ID = "i" & (i - first).ToString()
                item.CssClass = If((i - first) Mod 2 = 0, "rgRow", "rgAltRow")
                Controls.Add(item)
                For Each column As GridColumn In Columns
                    Dim cell As New TableCell()
                    cell.ApplyStyle(column.ItemStyle)
                    item.Controls.Add(cell)
                    column.InitializeCell(cell, rows(i))
                Next
                item.DataBind()
            Next
            ChildControlsCreated = True
        End Sub

        Protected Overrides Sub CreateChildControls()
            Rebind()
        End Sub

        ''' <summary>The data source's rows that pass every column filter, in the current sort order.</summary>
        Private Function SelectRows() As List(Of DataRowView)
            Dim rows As New List(Of DataRowView)
            If DataSource Is Nothing Then Return rows
            Dim view As New DataView(CType(DataSource, DataTable))
            view.Sort = SortString
            Dim comparison As StringComparison = If(GroupingSettings.CaseSensitive, StringComparison.Ordinal, StringComparison.OrdinalIgnoreCase)
            For Each row As DataRowView In view
                Dim passes As Boolean = True
                For Each column As GridColumn In Columns
                    ' Only Contains is applied, and any other filter function is ignored.
                    ' Telerik's grid also applies functions such as EqualTo and StartsWith, and
                    ' its filter row offers a menu to choose them.
                    If column.CurrentFilterValue <> "" AndAlso column.CurrentFilterFunction = GridKnownFunction.Contains Then
                        passes = passes AndAlso column.CellText(row).IndexOf(column.CurrentFilterValue, comparison) >= 0
                    End If
                Next
                If passes Then rows.Add(row)
            Next
            Return rows
        End Function

        Protected Overrides Function OnBubbleEvent(source As Object, args As EventArgs) As Boolean
            If Not TypeOf args Is GridCommandEventArgs Then Return False
            RaiseEvent ItemCommand(Me, CType(args, GridCommandEventArgs))
            Return True
        End Function

        Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            For Each column As GridColumn In Columns
                Dim posted As String = postCollection(UniqueID & "_Filter_" & column.UniqueName)
                If posted IsNot Nothing Then column.CurrentFilterValue = posted.Trim()
            Next
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

        ''' <summary>Sort$Field (ascending, descending, then none), Page$Index and Filter$Column.</summary>
        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Dim parts As String() = eventArgument.Split("$"c)
            Select Case parts(0)
                Case "Sort"
                    If SortString = parts(1) & " ASC" Then
                        SortString = parts(1) & " DESC"
                    ElseIf SortString = parts(1) & " DESC" Then
                        SortString = ""
                    Else
                        SortString = parts(1) & " ASC"
                    End If
                Case "Page"
                    CurrentPageIndex = Integer.Parse(parts(1))
                Case "Filter"
                    CurrentPageIndex = 0
            End Select
            Rebind()
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.Write("<table class=""rgMasterTable""><thead><tr>")
            For Each column As GridColumn In Columns
                writer.Write("<th>")
                If AllowSorting AndAlso column.SortExpression <> "" Then
                    writer.Write("<a href=""{0}"">{1}</a>", HttpUtility.HtmlAttributeEncode(Page.ClientScript.GetPostBackClientHyperlink(Me, "Sort$" & column.SortExpression)), HttpUtility.HtmlEncode(column.HeaderText))
                Else
                    writer.WriteEncodedText(column.HeaderText)
                End If
                writer.Write("</th>")
            Next
            writer.Write("</tr>")
            If AllowFilteringByColumn Then
                writer.Write("<tr class=""rgFilterRow"">")
                For Each column As GridColumn In Columns
                    writer.Write("<td>")
                    If column.AllowFiltering Then
                        Dim onChange As String = If(column.AutoPostBackOnFilter, Page.ClientScript.GetPostBackEventReference(Me, "Filter$" & column.UniqueName), "")
                        writer.Write("<input type=""text"" name=""{0}"" value=""{1}"" onchange=""{2}"" />", UniqueID & "_Filter_" & column.UniqueName, HttpUtility.HtmlAttributeEncode(column.CurrentFilterValue), HttpUtility.HtmlAttributeEncode(onChange))
                    End If
                    writer.Write("</td>")
                Next
                writer.Write("</tr>")
            End If
            writer.Write("</thead><tbody>")
            RenderChildren(writer)
            writer.Write("</tbody>")
            If AllowPaging Then
                ' Lists a link for every page, unlike Telerik's numeric pager, which shows only a
                ' limited run of page buttons at a time.
                writer.Write("<tfoot><tr class=""rgPager""><td colspan=""{0}"">", Columns.Count)
                If CurrentPageIndex > 0 Then RenderPageLink(writer, CurrentPageIndex - 1, "&lt;")
                For index As Integer = 0 To PageCount - 1
                    If index = CurrentPageIndex Then
                        writer.Write("<span class=""rgCurrentPage"">{0}</span> ", index + 1)
                    Else
                        RenderPageLink(writer, index, (index + 1).ToString())
                    End If
                Next
                If CurrentPageIndex < PageCount - 1 Then RenderPageLink(writer, CurrentPageIndex + 1, "&gt;")
                writer.Write("</td></tr></tfoot>")
            End If
            writer.Write("</table>")
        End Sub

        Private Sub RenderPageLink(writer As HtmlTextWriter, index As Integer, text As String)
            writer.Write("<a href=""{0}"">{1}</a> ", HttpUtility.HtmlAttributeEncode(Page.ClientScript.GetPostBackClientHyperlink(Me, "Page$" & index.ToString())), text)
        End Sub

        ''' <summary>Sends the searched rows (this page only unless IgnorePaging) as an .xls download.</summary>
        Friend Sub ExportToExcel()
            RaiseEvent NeedDataSource(Me, EventArgs.Empty)
            Dim rows As List(Of DataRowView) = SelectRows()
            _rowCount = rows.Count
            If AllowPaging AndAlso Not ExportSettings.IgnorePaging Then
                rows = rows.GetRange(CurrentPageIndex * PageSize, Math.Min(PageSize, rows.Count - CurrentPageIndex * PageSize))
            End If
            Dim html As New Text.StringBuilder("<html><body><table border=""1""><tr>")
            For Each column As GridColumn In Columns
                html.Append("<th>").Append(HttpUtility.HtmlEncode(column.HeaderText)).Append("</th>")
            Next
            html.Append("</tr>")
            For Each row As DataRowView In rows
                html.Append("<tr>")
                For Each column As GridColumn In Columns
                    html.Append("<td>").Append(HttpUtility.HtmlEncode(column.CellText(row))).Append("</td>")
                Next
                html.Append("</tr>")
            Next
            html.Append("</table></body></html>")
            Dim response As HttpResponse = Page.Response
            response.Clear()
            response.ContentType = "application/vnd.ms-excel"
            response.AddHeader("Content-Disposition", "attachment; filename=" & ExportSettings.FileName & ".xls")
            response.Write(html.ToString())
            response.End()
        End Sub
    End Class

End Namespace
