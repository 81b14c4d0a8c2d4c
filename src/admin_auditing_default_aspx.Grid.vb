' Builds the audit page's control tree: a main AJAX panel holding the search filters, the
' audit-record grid, the export and purge links, a drop-down of layout and page-size actions, and
' a loading panel. The Function builders create one control, store it in the matching page field
' when it has an ID, apply the stylesheet theme where the control supports it, set its property
' values and return it. Container builders call their children's builders and add the results in
' order, and that order is also the render order. Settings objects such as the grid's column
' collection, client settings and filter menu already exist, and Sub builders that receive them
' fill them in place. Literal controls carry the HTML and whitespace between controls, so the div
' nesting is split across several literals and has to stay balanced.
Imports Telerik.Web.UI
Imports System.Web.UI

Namespace ASP
Partial Class admin_auditing_default_aspx
    Inherits Global.admin_auditing_default


#Region "Grid View"

    ''' <summary>
    ''' Fills the master table's column collection. The order of the Add calls is the left-to-right
    ''' column order: one date-time column first, then nine template columns, ending with
    ''' Description.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control172(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
        ' The first column is a GridDateTimeColumn rather than a template, so it uses the grid's
        ' date formatting and date filter instead of a hand-built cell.
        Dim __ctrl0 As Telerik.Web.UI.GridDateTimeColumn
        __ctrl0 = Me.__BuildControl__control173()
        __ctrl.Add(__ctrl0)
        
        Dim __ctrl1 As Telerik.Web.UI.GridTemplateColumn
        __ctrl1 = Me.__BuildControl__control174()
        __ctrl.Add(__ctrl1)
        
        Dim __ctrl2 As Telerik.Web.UI.GridTemplateColumn
        __ctrl2 = Me.__BuildControl__control178()
        __ctrl.Add(__ctrl2)
        
        Dim __ctrl3 As Telerik.Web.UI.GridTemplateColumn
        __ctrl3 = Me.__BuildControl__control182()
        __ctrl.Add(__ctrl3)
        
        Dim __ctrl4 As Telerik.Web.UI.GridTemplateColumn
        __ctrl4 = Me.__BuildControl__control186()
        __ctrl.Add(__ctrl4)
        
        Dim __ctrl5 As Telerik.Web.UI.GridTemplateColumn
        __ctrl5 = Me.__BuildControl__control190()
        __ctrl.Add(__ctrl5)
        
        Dim __ctrl6 As Telerik.Web.UI.GridTemplateColumn
        __ctrl6 = Me.__BuildControl__control194()
        __ctrl.Add(__ctrl6)
        
        Dim __ctrl7 As Telerik.Web.UI.GridTemplateColumn
        __ctrl7 = Me.__BuildControl__control200()
        __ctrl.Add(__ctrl7)
        
        Dim __ctrl8 As Telerik.Web.UI.GridTemplateColumn
        __ctrl8 = Me.__BuildControl__control204()
        __ctrl.Add(__ctrl8)
        
        Dim __ctrl9 As Telerik.Web.UI.GridTemplateColumn
        __ctrl9 = Me.__BuildControl__control208()
        __ctrl.Add(__ctrl9)
        

    End Sub

    ''' <summary>
    ''' Configures the master table view, the only table level this grid sets up.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control171(ByVal __ctrl As Telerik.Web.UI.GridTableView)
        ' Each row's data key value is its AuditDate, read from the bound data. ClientDataKeyNames
        ' also sends that value to the browser, so client-side script can read it from a row.
        __ctrl.DataKeyNames = New String() {"AuditDate"}
__ctrl.ClientDataKeyNames = New String() {"AuditDate"}
' The pager shows previous and next buttons plus numbered page links.
__ctrl.PagerStyle.Mode =  Telerik.Web.UI.GridPagerMode.NextPrevAndNumeric
        ' Columns are filled in place by __BuildControl__control172 after the key and pager
        ' settings are set.
        Me.__BuildControl__control172( _
            __ctrl.Columns)

    End Sub

    ''' <summary>
    ''' Turns off case sensitivity. RadGrid applies this GroupingSettings flag to its column
    ''' filters, so a Contains filter of error matches Error and ERROR.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control221(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
        __ctrl.CaseSensitive = False
    End Sub

    ''' <summary>
    ''' Rows cannot be selected in the browser, so pointing at a row only shows the hover style
    ''' enabled in __BuildControl__control222.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control223(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
        __ctrl.AllowRowSelect = False
    End Sub

    ''' <summary>
    ''' Users can drag column borders and fit a column to its content, while row heights stay fixed
    ''' because AllowRowResize is False.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control224(ByVal __ctrl As Telerik.Web.UI.GridResizing)
        __ctrl.AllowResizeToFit = True
__ctrl.AllowColumnResize = True
__ctrl.AllowRowResize = False
' The grid's own width stays as it is when a column is resized. Cell content is not clipped when a
' column is narrowed. Because real-time resize is off, the new width is applied when the drag ends
' rather than during it.
__ctrl.ResizeGridOnColumnResize = False
__ctrl.ClipCellContentOnResize = False
__ctrl.EnableRealTimeResize = False
    End Sub

    ''' <summary>
    ''' AllowColumnsReorder lets users drag column headers to new positions. Because
    ''' ReorderColumnsOnClient is False, the new order goes to the server in a postback instead of
    ''' staying only in the browser.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control222(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
        __ctrl.AllowColumnsReorder = True
__ctrl.ReorderColumnsOnClient = False
' Reorder moves the dragged column to the drop position and shifts the columns in between, whereas
' the Swap method would exchange the two columns.
__ctrl.ColumnsReorderMethod =  Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
__ctrl.EnableRowHoverStyle = True
        ' Selecting and Resizing are child settings objects owned by the client settings, so their
        ' builders fill them in place rather than returning new objects.
        Me.__BuildControl__control223( _
            __ctrl.Selecting)
Me.__BuildControl__control224( _
            __ctrl.Resizing)

    End Sub

    ''' <summary>
    ''' The filter menu closes with OutQuint easing over 200 milliseconds.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control226(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
        __ctrl.Type =  Telerik.Web.UI.AnimationType.OutQuint
__ctrl.Duration = 200

    End Sub

    ''' <summary>
    ''' The filter menu carries its own Metro skin to match the grid, with theming on so the page
    ''' theme can also style it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control225(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
        __ctrl.Skin = "Metro"
__ctrl.EnableTheming = True
        Me.__BuildControl__control226( _
            __ctrl.CollapseAnimation)

    End Sub

    ''' <summary>
    ''' Creates the audit grid and runs its settings builders. __BuildControlMainPanel calls it and
    ''' places the grid after the search button.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadGrid1() As Telerik.Web.UI.RadGrid
        Dim __ctrl As New Telerik.Web.UI.RadGrid()
        ' The page field RadGrid1 is set before any property, so code-behind works with this same
        ' instance.
        Me.RadGrid1 = __ctrl
        ' The stylesheet theme is applied first so that the property values set below override any
        ' skin values.
        __ctrl.ApplyStyleSheetSkin(Me)
__ctrl.ID = "RadGrid1"
__ctrl.AllowPaging = True
__ctrl.AllowSorting = True
' Paging, sorting and column filtering are on, and a status bar shows under the grid. Columns come
' only from the explicit collection because AutoGenerateColumns is False, so a new data field
' appears only if a column is added for it.
__ctrl.ShowStatusBar = True
__ctrl.Skin = "Metro"
__ctrl.AutoGenerateColumns = False
__ctrl.AllowFilteringByColumn = True
' This adds a plain HTML attribute to the rendered grid element. Column resizing itself is
' governed by the Resizing settings built in __BuildControl__control224.
__ctrl.Attributes("AllowColumnResize") = "True"
' Fifteen rows per page is the starting size. The layout actions drop-down offers 10 to 50 rows
' and an all-records item.
__ctrl.PageSize = 15
' With LINQ expressions off, the grid builds its filter expression as a string rather than as a
' LINQ expression.
__ctrl.EnableLinqExpressions = False
        ' Each of these builders fills a separate settings object that the grid already owns.
        Me.__BuildControl__control171( _
            __ctrl.MasterTableView)
Me.__BuildControl__control221( _
            __ctrl.GroupingSettings)
Me.__BuildControl__control222( _
            __ctrl.ClientSettings)
Me.__BuildControl__control225( _
            __ctrl.FilterMenu)
__PageInspector_SetTraceData(__ctrl, Nothing, 38116, 7797, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control227() As System.Web.UI.LiteralControl
        ' Opens the div with an 8 pixel top margin that holds the export link, purge link and
        ' layout actions under the grid. Its closing tag is in __BuildControl__control243. The
        ' carriage return and line feed characters keep line breaks in the rendered HTML.
        Dim __ctrl As New System.Web.UI.LiteralControl( _
            vbCrLf & "                        <div style=""margin-top: 8px;"">" & vbCrLf & "                            " _
        )
        __PageInspector_SetTraceData(__ctrl, Nothing, 45913, 86, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control228() As System.Web.UI.LiteralControl
        ' Link text for the export button. A LinkButton with no other children takes a single
        ' literal child as its Text.
        Dim __ctrl As New System.Web.UI.LiteralControl( _
            "Export to Excel" _
        )
        __PageInspector_SetTraceData(__ctrl, Nothing, 46135, 15, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the Excel export link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExportButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
        Me.ExportButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
__ctrl.ID = "ExportButton"
__ctrl.CssClass = "stLink"
' CausesValidation False lets the click post back without running the page's validators.
__ctrl.CausesValidation = False
' ShowReportLoading runs in the browser first. If it returns false the click is cancelled;
' otherwise the link posts back to the server.
__ctrl.OnClientClick = "return ShowReportLoading();"
            ' The literal is added through IParserAccessor the way parsed markup is, which turns
            ' it into the link's text.
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            Dim __ctrl0 As System.Web.UI.LiteralControl
            __ctrl0 = Me.__BuildControl__control228()
            __parser.AddParsedSubObject(__ctrl0)
            
        __PageInspector_SetTraceData(__ctrl, Nothing, 45999, 168, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control229() As System.Web.UI.LiteralControl
        ' Non-breaking spaces around a bar separate the export and purge links.
        Dim __ctrl As New System.Web.UI.LiteralControl( _
            "&nbsp;|&nbsp;" & vbCrLf & "                            " _
        )
        __PageInspector_SetTraceData(__ctrl, Nothing, 46167, 43, True)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control230() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl( _
            "Purge Audit Records" _
        )
        __PageInspector_SetTraceData(__ctrl, Nothing, 46301, 19, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the purge link. Unlike the export link it sets no OnClientClick, so no client script
    ''' runs before its postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPurgeButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
        Me.PurgeButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
__ctrl.ID = "PurgeButton"
__ctrl.CssClass = "stLink"
' As with export, no validators run on this postback.
__ctrl.CausesValidation = False
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            Dim __ctrl0 As System.Web.UI.LiteralControl
            __ctrl0 = Me.__BuildControl__control230()
            __parser.AddParsedSubObject(__ctrl0)
            
        __PageInspector_SetTraceData(__ctrl, Nothing, 46210, 127, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control231() As System.Web.UI.LiteralControl
        ' Line break and indentation between the link row and the actions container.
        Dim __ctrl As New System.Web.UI.LiteralControl( _
            vbCrLf & "    " _
        )
        __PageInspector_SetTraceData(__ctrl, Nothing, 46337, 6, True)
        Return __ctrl
    End Function

#End Region

#Region "Grid Layout Actions"
    
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control232() As System.Web.UI.LiteralControl
        ' Line break and indentation inside the GridActions div, before the drop-down.
        Dim __ctrl As New System.Web.UI.LiteralControl( _
            vbCrLf & "        " _
        )
        __PageInspector_SetTraceData(__ctrl, Nothing, 46405, 10, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' First item, a prompt with no Value, shown in italics. At index 0 it is what the box shows
    ''' until an action is picked.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control234() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
__ctrl.Text = "Grid Layout Actions..."
__ctrl.Font.Italic = True
        __PageInspector_SetTraceData(__ctrl, Nothing, 46619, 76, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Value Save marks the save action and sets it apart from the numeric page-size values of the
    ''' items after it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control235() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
__ctrl.Text = "Save Grid Layout"
__ctrl.Value = "Save"
__ctrl.ImageUrl = "/images/black-save-16.png"
        __PageInspector_SetTraceData(__ctrl, Nothing, 46713, 101, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Values 10 to 50 hold the row counts as text, matching each item's label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control236() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
__ctrl.Text = "Reset to 10 Records"
__ctrl.Value = "10"
__ctrl.ImageUrl = "/images/black-bars-10-16.png"
        __PageInspector_SetTraceData(__ctrl, Nothing, 46832, 105, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control237() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
__ctrl.Text = "Reset to 20 Records"
__ctrl.Value = "20"
__ctrl.ImageUrl = "/images/black-bars-20-16.png"
        __PageInspector_SetTraceData(__ctrl, Nothing, 46955, 105, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control238() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
__ctrl.Text = "Reset to 30 Records"
__ctrl.Value = "30"
__ctrl.ImageUrl = "/images/black-bars-30-16.png"
        __PageInspector_SetTraceData(__ctrl, Nothing, 47078, 105, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control239() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
__ctrl.Text = "Reset to 40 Records"
__ctrl.Value = "40"
__ctrl.ImageUrl = "/images/black-bars-40-16.png"
        __PageInspector_SetTraceData(__ctrl, Nothing, 47201, 105, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control240() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
__ctrl.Text = "Reset to 50 Records"
__ctrl.Value = "50"
__ctrl.ImageUrl = "/images/black-bars-50-16.png"
        __PageInspector_SetTraceData(__ctrl, Nothing, 47324, 105, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' The all-records item carries Value 0 rather than a row count.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control241() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
__ctrl.Text = "Reset to All Records"
__ctrl.Value = "0"
__ctrl.ImageUrl = "/images/black-bars-all-16.png"
        __PageInspector_SetTraceData(__ctrl, Nothing, 47447, 106, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds eight items in display order: the prompt, save, five page sizes and all records.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control233(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl0 As Telerik.Web.UI.RadComboBoxItem
        __ctrl0 = Me.__BuildControl__control234()
        __ctrl.Add(__ctrl0)
        
        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control235()
        __ctrl.Add(__ctrl1)
        
        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control236()
        __ctrl.Add(__ctrl2)
        
        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control237()
        __ctrl.Add(__ctrl3)
        
        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control238()
        __ctrl.Add(__ctrl4)
        
        Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control239()
        __ctrl.Add(__ctrl5)
        
        Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control240()
        __ctrl.Add(__ctrl6)
        
        Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem
        __ctrl7 = Me.__BuildControl__control241()
        __ctrl.Add(__ctrl7)
        

    End Sub

    ''' <summary>
    ''' Creates the layout actions drop-down, 160 pixels wide with the Metro skin.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridActionsComboBox() As Telerik.Web.UI.RadComboBox
        Dim __ctrl As New Telerik.Web.UI.RadComboBox()
        Me.GridActionsComboBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
__ctrl.ID = "GridActionsComboBox"
__ctrl.Skin = "Metro"
__ctrl.Width = New System.Web.UI.WebControls.Unit(160, System.Web.UI.WebControls.UnitType.Pixel)
' AutoPostBack posts back when the selection changes. GridActionsIndexChanging runs in the browser
' before the change, and a RadComboBox client handler there can cancel the change and so stop the
' postback.
__ctrl.AutoPostBack = True
__ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
        ' Items are filled in place into the combo box's own item collection.
        Me.__BuildControl__control233( _
            __ctrl.Items)
__PageInspector_SetTraceData(__ctrl, Nothing, 46415, 1192, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control242() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl( _
            vbCrLf & "    " _
        )
        __PageInspector_SetTraceData(__ctrl, Nothing, 47607, 6, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Wraps the drop-down in a div rendered inline, so it sits on the same line as the export and
    ''' purge links.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridActions() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GridActions = __ctrl
        __ctrl.ID = "GridActions"
__ctrl.Attributes("style") = "display: inline;"
            ' The wrapper's children go in as whitespace, the drop-down, then whitespace, matching
            ' their render order.
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            Dim __ctrl0 As System.Web.UI.LiteralControl
            __ctrl0 = Me.__BuildControl__control232()
            __parser.AddParsedSubObject(__ctrl0)
            
            Dim __ctrl1 As Telerik.Web.UI.RadComboBox
            __ctrl1 = Me.__BuildControlGridActionsComboBox()
            __parser.AddParsedSubObject(__ctrl1)
            
            Dim __ctrl2 As System.Web.UI.LiteralControl
            __ctrl2 = Me.__BuildControl__control242()
            __parser.AddParsedSubObject(__ctrl2)
            
        __PageInspector_SetTraceData(__ctrl, Nothing, 46343, 1276, False)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control243() As System.Web.UI.LiteralControl
        ' Closes the link-row div opened by __BuildControl__control227, then two enclosing divs
        ' opened earlier in the panel. Opening and closing tags are split across literals, so
        ' adding or removing a div in one place must be matched in the other.
        Dim __ctrl As New System.Web.UI.LiteralControl( _
            vbCrLf & "                        </div>" & vbCrLf & vbCrLf & "                    </div>" & vbCrLf & "                </div>" & vbCrLf & "                " _
        )
        __PageInspector_SetTraceData(__ctrl, Nothing, 47619, 104, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the loading panel, a 50 by 50 pixel indicator with the Metro skin.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxLoadingPanel1() As Telerik.Web.UI.RadAjaxLoadingPanel
        Dim __ctrl As New Telerik.Web.UI.RadAjaxLoadingPanel()
        Me.RadAjaxLoadingPanel1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
__ctrl.ID = "RadAjaxLoadingPanel1"
__ctrl.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)
__ctrl.Height = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)
__ctrl.Skin = "Metro"
__ctrl.EnableSkinTransparency = True
' BackgroundTransparency 100 with skin transparency on makes the panel's background fully
' transparent, so only the indicator shows over the content.
__ctrl.BackgroundTransparency = 100
        __PageInspector_SetTraceData(__ctrl, Nothing, 47723, 199, False)
        Return __ctrl
    End Function

#End Region

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control244() As System.Web.UI.LiteralControl
        ' Line break and indentation before the panel closes.
        Dim __ctrl As New System.Web.UI.LiteralControl( _
            vbCrLf & "            " _
        )
        __PageInspector_SetTraceData(__ctrl, Nothing, 47922, 14, True)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the page's main content container. RadAjaxPanel turns postbacks from controls inside
    ''' it into AJAX requests that refresh just this panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As New Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
__ctrl.ID = "MainPanel"
' The panel fills the full width and height of its parent, and the mainPanel class adds page
' styling.
__ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
__ctrl.Height = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
__ctrl.CssClass = "mainPanel"
            ' Children are added in render order: the filter controls and search button first,
            ' then the grid, the link row with its actions, and the loading panel last.
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            Dim __ctrl0 As System.Web.UI.LiteralControl
            __ctrl0 = Me.__BuildControl__control26()
            __parser.AddParsedSubObject(__ctrl0)
            
            Dim __ctrl1 As System.Web.UI.WebControls.Image
            __ctrl1 = Me.__BuildControlImage2()
            __parser.AddParsedSubObject(__ctrl1)
            
            Dim __ctrl2 As System.Web.UI.LiteralControl
            __ctrl2 = Me.__BuildControl__control27()
            __parser.AddParsedSubObject(__ctrl2)
            
            Dim __ctrl3 As System.Web.UI.WebControls.RadioButtonList
            __ctrl3 = Me.__BuildControlPlatform()
            __parser.AddParsedSubObject(__ctrl3)
            
            Dim __ctrl4 As System.Web.UI.LiteralControl
            __ctrl4 = Me.__BuildControl__control35()
            __parser.AddParsedSubObject(__ctrl4)
            
            Dim __ctrl5 As System.Web.UI.WebControls.RadioButtonList
            __ctrl5 = Me.__BuildControlInstance()
            __parser.AddParsedSubObject(__ctrl5)
            
            Dim __ctrl6 As System.Web.UI.LiteralControl
            __ctrl6 = Me.__BuildControl__control40()
            __parser.AddParsedSubObject(__ctrl6)
            
            Dim __ctrl7 As System.Web.UI.WebControls.RadioButtonList
            __ctrl7 = Me.__BuildControlArchivedData()
            __parser.AddParsedSubObject(__ctrl7)
            
            Dim __ctrl8 As System.Web.UI.LiteralControl
            __ctrl8 = Me.__BuildControl__control44()
            __parser.AddParsedSubObject(__ctrl8)
            
            Dim __ctrl9 As System.Web.UI.WebControls.TextBox
            __ctrl9 = Me.__BuildControlMaximumRecords()
            __parser.AddParsedSubObject(__ctrl9)
            
            Dim __ctrl10 As System.Web.UI.LiteralControl
            __ctrl10 = Me.__BuildControl__control45()
            __parser.AddParsedSubObject(__ctrl10)
            
            Dim __ctrl11 As System.Web.UI.WebControls.ImageButton
            __ctrl11 = Me.__BuildControlImg1()
            __parser.AddParsedSubObject(__ctrl11)
            
            Dim __ctrl12 As System.Web.UI.LiteralControl
            __ctrl12 = Me.__BuildControl__control46()
            __parser.AddParsedSubObject(__ctrl12)
            
            Dim __ctrl13 As Telerik.Web.UI.RadComboBox
            __ctrl13 = Me.__BuildControlPasswordListComboBox()
            __parser.AddParsedSubObject(__ctrl13)
            
            Dim __ctrl14 As System.Web.UI.LiteralControl
            __ctrl14 = Me.__BuildControl__control47()
            __parser.AddParsedSubObject(__ctrl14)
            
            Dim __ctrl15 As Telerik.Web.UI.RadComboBox
            __ctrl15 = Me.__BuildControlActivityTypeComboBox()
            __parser.AddParsedSubObject(__ctrl15)
            
            Dim __ctrl16 As System.Web.UI.LiteralControl
            __ctrl16 = Me.__BuildControl__control163()
            __parser.AddParsedSubObject(__ctrl16)
            
            Dim __ctrl17 As Telerik.Web.UI.RadComboBox
            __ctrl17 = Me.__BuildControlSites()
            __parser.AddParsedSubObject(__ctrl17)
            
            Dim __ctrl18 As System.Web.UI.LiteralControl
            __ctrl18 = Me.__BuildControl__control164()
            __parser.AddParsedSubObject(__ctrl18)
            
            Dim __ctrl19 As Telerik.Web.UI.RadDatePicker
            __ctrl19 = Me.__BuildControlBeginDatePicker()
            __parser.AddParsedSubObject(__ctrl19)
            
            Dim __ctrl20 As System.Web.UI.LiteralControl
            __ctrl20 = Me.__BuildControl__control166()
            __parser.AddParsedSubObject(__ctrl20)
            
            Dim __ctrl21 As Telerik.Web.UI.RadDatePicker
            __ctrl21 = Me.__BuildControlEndDatePicker()
            __parser.AddParsedSubObject(__ctrl21)
            
            Dim __ctrl22 As System.Web.UI.LiteralControl
            __ctrl22 = Me.__BuildControl__control168()
            __parser.AddParsedSubObject(__ctrl22)
            
            Dim __ctrl23 As System.Web.UI.WebControls.LinkButton
            __ctrl23 = Me.__BuildControlSearchButton()
            __parser.AddParsedSubObject(__ctrl23)
            
            Dim __ctrl24 As System.Web.UI.LiteralControl
            __ctrl24 = Me.__BuildControl__control170()
            __parser.AddParsedSubObject(__ctrl24)
            
            ' The grid follows the search button, so it renders below the filters.
            Dim __ctrl25 As Telerik.Web.UI.RadGrid
            __ctrl25 = Me.__BuildControlRadGrid1()
            __parser.AddParsedSubObject(__ctrl25)
            
            Dim __ctrl26 As System.Web.UI.LiteralControl
            __ctrl26 = Me.__BuildControl__control227()
            __parser.AddParsedSubObject(__ctrl26)
            
            Dim __ctrl27 As System.Web.UI.WebControls.LinkButton
            __ctrl27 = Me.__BuildControlExportButton()
            __parser.AddParsedSubObject(__ctrl27)
            
            Dim __ctrl28 As System.Web.UI.LiteralControl
            __ctrl28 = Me.__BuildControl__control229()
            __parser.AddParsedSubObject(__ctrl28)
            
            Dim __ctrl29 As System.Web.UI.WebControls.LinkButton
            __ctrl29 = Me.__BuildControlPurgeButton()
            __parser.AddParsedSubObject(__ctrl29)
            
            Dim __ctrl30 As System.Web.UI.LiteralControl
            __ctrl30 = Me.__BuildControl__control231()
            __parser.AddParsedSubObject(__ctrl30)
            
            Dim __ctrl31 As System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl31 = Me.__BuildControlGridActions()
            __parser.AddParsedSubObject(__ctrl31)
            
            Dim __ctrl32 As System.Web.UI.LiteralControl
            __ctrl32 = Me.__BuildControl__control243()
            __parser.AddParsedSubObject(__ctrl32)
            
            ' The loading panel is the panel's last child apart from trailing whitespace.
            Dim __ctrl33 As Telerik.Web.UI.RadAjaxLoadingPanel
            __ctrl33 = Me.__BuildControlRadAjaxLoadingPanel1()
            __parser.AddParsedSubObject(__ctrl33)
            
            Dim __ctrl34 As System.Web.UI.LiteralControl
            __ctrl34 = Me.__BuildControl__control244()
            __parser.AddParsedSubObject(__ctrl34)
            
        __PageInspector_SetTraceData(__ctrl, Nothing, 9216, 38743, False)
        Return __ctrl
    End Function

End Class
End Namespace
