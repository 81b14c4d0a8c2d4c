' Defines the grid columns of the auditing page and the controls that fill their cells for each
' row. One column is a GridDateTimeColumn that renders AuditDate by itself. Every other column is
' a GridTemplateColumn whose ItemTemplate points at a build method, and that build method adds
' fresh controls to a row's cell each time the grid instantiates the template. Each cell control
' registers a DataBinding handler, which reads the row's fields through Me.Eval or DataBinder.Eval
' only when the grid binds that row. Text values are HTML-encoded before being written, and the
' Description cell also holds command links that only show when the row has a PasswordID.
Namespace ASP
Partial Public Class admin_auditing_default_aspx
    Inherits Global.admin_auditing_default

    ''' <summary>
    ''' Creates the AuditDate column. No build method or DataBinding handler in this class takes
    ''' part in its cells, because the column renders the field value on its own.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control173() As Global.Telerik.Web.UI.GridDateTimeColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridDateTimeColumn
        __ctrl = New Global.Telerik.Web.UI.GridDateTimeColumn()
        __ctrl.DataField = "AuditDate"
        __ctrl.HeaderText = "Date"
        __ctrl.SortExpression = "AuditDate"
        __ctrl.UniqueName = "AuditDate"
        ' Typing the column as DateTime makes the grid treat AuditDate values as dates rather than
        ' as text.
        __ctrl.DataType = GetType(Global.System.DateTime)
        ' The header and the cells are both 175 pixels wide, so they stay aligned. The 140-pixel
        ' filter box leaves 35 pixels of the column beside it.
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(175, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(175, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(140, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Unlike the template columns, which set this to True, committing text in this column's
        ' filter box does not post back by itself. The filter is applied when a function is picked
        ' from the column's filter menu.
        __ctrl.AutoPostBackOnFilter = False
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    ''' <summary>
    ''' Makes the Platform text control for one row's cell. __BuildControl__control175 calls it on
    ''' every template instantiation, so no two rows share a literal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control176() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl


        ' The literal has one static slot and one data-bound slot. No static string is set, so
        ' only the bound value appears in the output.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)

        __ctrl.TemplateControl = Me
        ' The handler runs later, when the grid binds the row. Until then the bound slot is empty
        ' and the cell renders nothing.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control176
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39239, 56, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the Platform cell for the row being bound. Me.Eval reads the field from the current
    ''' data item, and a DBNull value becomes an empty string through ToString. Me.Eval only works
    ''' while a data-bound control is binding; called at any other time it throws
    ''' InvalidOperationException.
    ''' </summary>
    Public Sub __DataBind__control176(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        ' The literal must sit inside a grid item, because CType throws InvalidCastException when
        ' the binding container is of any other type.
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' HtmlEncode is needed because the literal writes its bound string as-is. A value such as
        ' <b>Win</b> is written as &lt;b&gt;Win&lt;/b&gt; and shows as plain text.
        ' Convert.ToString returns the encoded string unchanged, and slot 0 is the only bound
        ' slot.
        __ctrl.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("Platform").ToString), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Template build method for Platform cells. It receives the cell container the grid creates
    ''' for a row and adds a new literal from __BuildControl__control176 as its only child.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control175(ByVal __ctrl As System.Web.UI.Control)
        ' AddParsedSubObject adds the child to the container's Controls collection, just as markup
        ' parsing would.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control176())
    End Sub

    ''' <summary>
    ''' Receives the Platform column's ItemStyle and changes nothing, so these cells keep the grid's
    ''' default item style.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control177(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)

    End Sub

    ''' <summary>
    ''' Builds the Platform column. Sorting and filtering both work on the Platform field, and the
    ''' cell content comes from the template below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control174() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        ' The template builder stores only the build method. Each time the grid instantiates the
        ' template it runs __BuildControl__control175 again, and no extract method is given.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control175, Nothing)
        __ctrl.DataField = "Platform"
        __ctrl.UniqueName = "Platform"
        __ctrl.SortExpression = "Platform"
        __ctrl.HeaderText = "Platform"
        __ctrl.DataType = GetType(Global.System.String)

        ' Committing text in the filter box posts back at once and applies Contains. For example,
        ' ows matches any platform whose text contains ows.
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        ' The ItemStyle is passed after all other settings. __BuildControl__control177 leaves it
        ' unchanged.
        Me.__BuildControl__control177(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Makes the UserID text control for one row's cell, with the same slot layout as the Platform
    ''' literal: one static slot left empty and one bound slot.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control180() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl


        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)

        __ctrl.TemplateControl = Me
        ' The DataBinding handler is attached here so that the UserID value is filled in only once
        ' the grid binds the row that holds this literal.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control180
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 39723, 54, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills a UserID cell in the same steps as the Platform cell: read with Me.Eval, convert with
    ''' ToString, HTML-encode, and store in bound slot 0.
    ''' </summary>
    Public Sub __DataBind__control180(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' Encoding also covers characters that only look like markup. A UserID of a&b is written
        ' as a&amp;b, so the browser shows a&b instead of reading an entity.
        __ctrl.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("UserID").ToString), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control179(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control180())
    End Sub

    ''' <summary>
    ''' Receives the UserID column's ItemStyle without changing it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control181(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control178() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control179, Nothing)
        __ctrl.DataField = "UserID"
        __ctrl.UniqueName = "UserID"
        __ctrl.SortExpression = "UserID"
        __ctrl.HeaderText = "UserID"
        __ctrl.DataType = GetType(Global.System.String)

        ' As in the Platform column, a committed filter value posts back straight away and matches
        ' with Contains.
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        ' The column's ItemStyle goes through __BuildControl__control181, which makes no changes.
        Me.__BuildControl__control181(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Makes the FirstName text control for one row. Its only bound slot is filled by
    ''' __DataBind__control184 when the row is bound.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control184() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl


        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)

        __ctrl.TemplateControl = Me
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control184
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 40218, 57, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills a First Name cell from the FirstName field of the row being bound. DBNull gives an
    ''' empty cell, and the text is HTML-encoded before it goes into the literal.
    ''' </summary>
    Public Sub __DataBind__control184(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)
        ' For example, a name stored as O'Neil is encoded as O&#39;Neil and still displays as
        ' O'Neil.
        __ctrl.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("FirstName").ToString), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control183(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(Me.__BuildControl__control184())
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control185(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)

    End Sub

    '''<summary>
    '''__BuildControl__control182 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control182() As Telerik.Web.UI.GridTemplateColumn

        ' Builds the First Name column. Only HeaderText differs from the field name, so changing
        ' the visible caption does not affect sorting or filtering.
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn

        ' Wrapping the method in BuildTemplateMethod has the same effect as passing AddressOf
        ' directly, as the Platform and UserID columns do.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control183), Nothing)

        __ctrl.DataField = "FirstName"

        __ctrl.UniqueName = "FirstName"

        __ctrl.SortExpression = "FirstName"

        __ctrl.HeaderText = "First Name"

        __ctrl.DataType = GetType(String)

        ' Filter text posts back once committed and is matched with Contains against FirstName.
        __ctrl.AutoPostBackOnFilter = True

        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains

        Me.__BuildControl__control185(__ctrl.ItemStyle)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control188 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control188() As System.Web.UI.DataBoundLiteralControl

        ' Makes the Surname text control for one row, with one empty static slot and one bound
        ' slot.
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)

        __ctrl.TemplateControl = Me

        ' The handler is wrapped in an explicit System.EventHandler, which is equivalent to
        ' AddressOf alone. It fills the bound slot when the row is data-bound.
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control188)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40707, 55, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills a Surname cell. Me.Eval reads Surname from the row the grid is binding, and the value
    ''' is HTML-encoded before being written.
    ''' </summary>
    Public Sub __DataBind__control188(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        ' The binding container must be a grid item, or the cast throws.
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        ' A DBNull surname becomes an empty string through ToString, so that row shows an empty
        ' cell rather than an error.
        __ctrl.SetDataBoundString(0, Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("Surname").ToString), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control187 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control187(ByVal __ctrl As System.Web.UI.Control)

        ' Template build method for Surname cells, run once for each cell the grid instantiates.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        ' VB allows the call without parentheses. Each call still returns a new literal.
        __ctrl1 = Me.__BuildControl__control188
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control189 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control189(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

    End Sub

    '''<summary>
    '''__BuildControl__control186 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control186() As Telerik.Web.UI.GridTemplateColumn

        ' Builds the Surname column, which is sortable and filterable on the Surname field.
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn

        ' Every instantiation of this template runs __BuildControl__control187, so each row's
        ' Surname cell gets its own controls.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control187), Nothing)

        __ctrl.DataField = "Surname"

        __ctrl.UniqueName = "Surname"

        __ctrl.SortExpression = "Surname"

        __ctrl.HeaderText = "Surname"

        __ctrl.DataType = GetType(String)

        ' A committed filter value posts back at once with Contains preselected.
        __ctrl.AutoPostBackOnFilter = True

        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains

        ' The ItemStyle passes through __BuildControl__control189 unchanged.
        Me.__BuildControl__control189(__ctrl.ItemStyle)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control192 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control192() As System.Web.UI.DataBoundLiteralControl

        ' Makes the IPAddress text control for one row, filled by __DataBind__control192 during
        ' binding.
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)

        __ctrl.TemplateControl = Me

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control192)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41203, 57, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills an IP Address cell from the IPAddress field of the row being bound.
    ''' </summary>
    Public Sub __DataBind__control192(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        ' The value is treated as text: ToString, then HtmlEncode, then bound slot 0. Plain
        ' digits, dots and colons come through encoding unchanged.
        __ctrl.SetDataBoundString(0, Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("IPAddress").ToString), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control191 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control191(ByVal __ctrl As System.Web.UI.Control)

        ' Template build method for IP Address cells. It adds one literal per instantiated cell.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control192
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control193 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control193(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

    End Sub

    '''<summary>
    '''__BuildControl__control190 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control190() As Telerik.Web.UI.GridTemplateColumn

        ' Builds the IP Address column. The header reads IP Address, while sorting and filtering
        ' use the IPAddress field.
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control191), Nothing)

        __ctrl.DataField = "IPAddress"

        __ctrl.UniqueName = "IPAddress"

        __ctrl.SortExpression = "IPAddress"

        __ctrl.HeaderText = "IP Address"

        ' The String type means filters compare the address as text. With Contains, a filter of
        ' 168 matches any address whose text includes 168.
        __ctrl.DataType = GetType(String)

        __ctrl.AutoPostBackOnFilter = True

        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains

        Me.__BuildControl__control193(__ctrl.ItemStyle)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control196 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control196() As System.Web.UI.LiteralControl

        ' Whitespace from the markup before the image. It is written to the output as given and
        ' has no data binding.
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                            ")

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41786, 46, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control197 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control197() As System.Web.UI.WebControls.Image

        ' Makes the per-row indicator image for the HA Instance column. Its URL is chosen only
        ' when the row is bound.
        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me

        ' Applies the page's stylesheet theme skin for Image controls before the explicit settings
        ' below. Values set afterwards therefore take precedence over the skin.
        __ctrl.ApplyStyleSheetSkin(Me)

        ' This ID is repeated in every row, since a new image is built for each instantiated cell.
        __ctrl.ID = "HAInstanceImage"

        ' A zero-pixel border keeps images from being drawn with a border.
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0R, System.Web.UI.WebControls.UnitType.Pixel)

        ' The style is set as a raw attribute through IAttributeAccessor, so the markup's inline
        ' style is written out unchanged.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control197)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41832, 245, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Chooses the indicator image for the row being bound.
    ''' </summary>
    Public Sub __DataBinding__control197(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = CType(sender, System.Web.UI.WebControls.Image)

        Dim Container As Telerik.Web.UI.GridItem
        ' Here Container is actually needed, because DataBinder.Eval below reads HAInstance
        ' straight from the grid item's DataItem.
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        ' The choice compares the field's text with True. A Boolean True turns into True through
        ' ToString and shows ~/images/yes.png, while False or a DBNull value, whose text is empty,
        ' shows ~/images/spacer.gif. IIf evaluates both URLs before choosing. The ~/ prefix is
        ' resolved against the application root when the image renders.
        __ctrl.ImageUrl = Convert.ToString(Global.Microsoft.VisualBasic.IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "HAInstance").ToString = "True", "~/images/yes.png", "~/images/spacer.gif"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control198 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control198() As System.Web.UI.LiteralControl

        ' Whitespace from the markup after the image, written as given.
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                        ")

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42077, 42, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control195 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control195(ByVal __ctrl As System.Web.UI.Control)

        ' Template build method for HA Instance cells. Children are added in render order: leading
        ' whitespace, the image, then trailing whitespace.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control196()
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControl__control197()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control198()
        __parser.AddParsedSubObject(__ctrl3)
    End Sub

    '''<summary>
    '''__BuildControl__control199 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control199(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

    End Sub

    '''<summary>
    '''__BuildControl__control194 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control194() As Telerik.Web.UI.GridTemplateColumn

        ' Builds the HA Instance column, which shows an image per row instead of text.
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control195), Nothing)

        __ctrl.DataField = "HAInstance"

        __ctrl.UniqueName = "HAInstance"

        __ctrl.SortExpression = "HAInstance"

        __ctrl.HeaderText = "HA Instance"

        ' The column is typed as Boolean to match the HAInstance values that the image handler
        ' compares against True.
        __ctrl.DataType = GetType(Boolean)

        ' The header and the cells are both centered, so the header sits over the single image in
        ' each cell.
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        ' Only the header gets a fixed 100-pixel width, and the cells follow the header's column
        ' width.
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(100R, System.Web.UI.WebControls.UnitType.Pixel)

        ' This column cannot be dragged to a new position.
        __ctrl.Reorderable = False

        ' Filtering is turned off for this column, which is why no filter function or auto
        ' postback is set.
        __ctrl.AllowFiltering = False

        Me.__BuildControl__control199(__ctrl.ItemStyle)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control202 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control202() As System.Web.UI.DataBoundLiteralControl

        ' Makes the Activity text control for one row, bound by __DataBind__control202.
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)

        __ctrl.TemplateControl = Me

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control202)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42557, 56, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills an Activity cell. The field is read with Me.Eval, DBNull becomes empty, and the text
    ''' is HTML-encoded into bound slot 0.
    ''' </summary>
    Public Sub __DataBind__control202(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        ' Encoding keeps any angle brackets in activity text from being taken as markup. For
        ' example, a<b is written as a&lt;b.
        __ctrl.SetDataBoundString(0, Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("Activity").ToString), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control201 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control201(ByVal __ctrl As System.Web.UI.Control)

        ' Template build method for Activity cells. It adds one literal per cell the grid
        ' instantiates.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control202
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control203 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control203(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

    End Sub

    '''<summary>
    '''__BuildControl__control200 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control200() As Telerik.Web.UI.GridTemplateColumn

        ' Builds the Activity column. Its header, field, sort expression and unique name all read
        ' Activity.
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control201), Nothing)

        __ctrl.DataField = "Activity"

        __ctrl.UniqueName = "Activity"

        __ctrl.SortExpression = "Activity"

        __ctrl.HeaderText = "Activity"

        __ctrl.DataType = GetType(String)

        ' A committed filter value posts back at once and matches with Contains.
        __ctrl.AutoPostBackOnFilter = True

        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains

        Me.__BuildControl__control203(__ctrl.ItemStyle)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control206 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control206() As System.Web.UI.DataBoundLiteralControl

        ' Makes the TreePath text control for one row, filled by __DataBind__control206 when the
        ' row is bound.
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)

        __ctrl.TemplateControl = Me

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control206)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43050, 56, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills a Tree Path cell from the TreePath field, with the same ToString and HtmlEncode steps
    ''' as the other text cells.
    ''' </summary>
    Public Sub __DataBind__control206(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        ' For example, a path of A > B is written as A &gt; B and still displays as A > B.
        __ctrl.SetDataBoundString(0, Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("TreePath").ToString), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control205 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control205(ByVal __ctrl As System.Web.UI.Control)

        ' Template build method for Tree Path cells. It adds one literal to each instantiated
        ' cell.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control206
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control207 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control207(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

    End Sub

    '''<summary>
    '''__BuildControl__control204 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control204() As Telerik.Web.UI.GridTemplateColumn

        ' Builds the Tree Path column. The header reads Tree Path, while sorting and filtering use
        ' the TreePath field.
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control205), Nothing)

        __ctrl.DataField = "TreePath"

        __ctrl.UniqueName = "TreePath"

        __ctrl.SortExpression = "TreePath"

        __ctrl.HeaderText = "Tree Path"

        __ctrl.DataType = GetType(String)

        ' A committed filter value posts back at once with Contains preselected.
        __ctrl.AutoPostBackOnFilter = True

        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains

        Me.__BuildControl__control207(__ctrl.ItemStyle)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control210 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control210() As System.Web.UI.DataBoundLiteralControl

        ' Makes the Description text block, which wraps the bound value in a div.
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        ' The literal has two static slots and one bound slot. It renders static slot 0, then the
        ' bound Description, then static slot 1, so the encoded text ends up inside the div.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.TemplateControl = Me

        ' word-break: break-all lets long text with no spaces wrap at any character instead of
        ' widening the column.
        __ctrl.SetStaticString(0, vbCrLf & "                                            <div style=""word-break: break-all;"">" & vbCrLf & "                                                ")

        __ctrl.SetStaticString(1, vbCrLf & "                                            </div>" & vbCrLf & "                                            ")

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control210)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43554, 180, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the Description text for the row being bound.
    ''' </summary>
    Public Sub __DataBind__control210(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        ' Eval's result goes to HtmlEncode as an Object with no ToString call, so HtmlEncode's
        ' Object overload does the text conversion.
        __ctrl.SetDataBoundString(0, Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("Description")), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control212 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control212() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' The link's caption is a child literal. A LinkButton that has child controls renders them
        ' rather than its Text property.
        __ctrl = New System.Web.UI.LiteralControl("View Password")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44162, 13, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control211 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control211() As System.Web.UI.WebControls.LinkButton

        ' Makes the View Password link for one row. Its command argument and visibility are set
        ' when the row is bound.
        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me)

        ' The ID repeats in every row, since each instantiated cell gets a new button.
        __ctrl.ID = "ViewPasswordButtonFromAuditing"

        __ctrl.CssClass = "GridHyperlink"

        ' Clicking raises a command carrying this name, which bubbles up through the grid item.
        ' The name is what tells this link apart from View History.
        __ctrl.CommandName = "ViewPasswordFromAuditing"

        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control212

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        ' The caption literal becomes the button's only child.
        __parser.AddParsedSubObject(__ctrl1)

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control211)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43832, 360, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets the View Password link's command argument and visibility from the row's data.
    ''' </summary>
    Public Sub __DataBinding__control211(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = CType(sender, System.Web.UI.WebControls.LinkButton)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        ' PasswordID and PasswordListID are joined with ¿ into a single argument. For example, 12
        ' and 3 give 12¿3. The link is hidden when PasswordID is empty, so a hidden link carries
        ' an argument such as ¿3.
        __ctrl.CommandArgument = Convert.ToString(String.Format("{0}¿{1}", Me.Eval("PasswordID"), Me.Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture)

        ' IIf returns the string False or True, and CType turns it into a Boolean. A DBNull
        ' PasswordID has empty text and hides the link, while a value such as 12 shows it.
        __ctrl.Visible = CType(Global.Microsoft.VisualBasic.IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "PasswordID").ToString = "", "False", "True"), Boolean)

    End Sub

    '''<summary>
    '''__BuildControl__control213 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control213() As System.Web.UI.LiteralControl

        ' Whitespace between the View Password link and the separator, written as given.
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                            ")

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44192, 46, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control215 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control215() As System.Web.UI.LiteralControl

        ' The separator text: a vertical bar with a non-breaking space on each side.
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("&nbsp;|&nbsp;")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44380, 13, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control214 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control214() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' Makes the separator span that sits between the two links.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("span")

        __ctrl.TemplateControl = Me

        ' The span has an ID and a DataBinding handler, so its visibility can follow the same rule
        ' as the links.
        __ctrl.ID = "LinkSpacer"

        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control215

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control214)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44238, 162, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Shows the separator only when PasswordID is non-empty, which is the same test that shows
    ''' both links. A row without a PasswordID therefore shows neither the links nor a stray bar.
    ''' </summary>
    Public Sub __DataBinding__control214(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlGenericControl)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        __ctrl.Visible = CType(Global.Microsoft.VisualBasic.IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "PasswordID").ToString = "", "False", "True"), Boolean)

    End Sub

    '''<summary>
    '''__BuildControl__control216 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control216() As System.Web.UI.LiteralControl

        ' Whitespace between the separator and the View History link.
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                            ")

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44400, 46, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control218 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control218() As System.Web.UI.LiteralControl

        ' Caption for the View History link, added as the button's child.
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl("View History")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44774, 12, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control217 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control217() As System.Web.UI.WebControls.LinkButton

        ' Makes the View History link for one row, built the same way as the View Password link.
        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        __ctrl = New System.Web.UI.WebControls.LinkButton

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "ViewHistoryButtonFromAuditing"

        __ctrl.CssClass = "GridHyperlink"

        ' This command name is the only setting that sets this link apart from View Password in
        ' the command it raises.
        __ctrl.CommandName = "ViewHistoryFromAuditing"

        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control218

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control217)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44446, 357, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets the View History link's argument and visibility. Both use the same rules as the View
    ''' Password link.
    ''' </summary>
    Public Sub __DataBinding__control217(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = CType(sender, System.Web.UI.WebControls.LinkButton)

        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        ' The argument has the same PasswordID¿PasswordListID form, so both commands carry
        ' identical IDs for a given row.
        __ctrl.CommandArgument = Convert.ToString(String.Format("{0}¿{1}", Me.Eval("PasswordID"), Me.Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture)

        ' An empty PasswordID hides this link, just as it hides the View Password link and the
        ' separator.
        __ctrl.Visible = CType(Global.Microsoft.VisualBasic.IIf(System.Web.UI.DataBinder.Eval(Container.DataItem, "PasswordID").ToString = "", "False", "True"), Boolean)

    End Sub

    '''<summary>
    '''__BuildControl__control219 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control219() As System.Web.UI.LiteralControl

        ' Trailing whitespace after the View History link.
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                        ")

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 44803, 42, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control209 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control209(ByVal __ctrl As System.Web.UI.Control)

        ' Template build method for Description cells. Children are added in render order: the
        ' description div, View Password, whitespace, the separator span, whitespace, View
        ' History, then trailing whitespace. Reordering these calls reorders the cell's output.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control210
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton
        __ctrl2 = Me.__BuildControl__control211
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control213
        __parser.AddParsedSubObject(__ctrl3)

        ' The separator is added between the two links so that it renders between them.
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl4 = Me.__BuildControl__control214
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control216
        __parser.AddParsedSubObject(__ctrl5)

        ' View History is added last among the visible controls, so it follows the separator.
        Dim __ctrl6 As System.Web.UI.WebControls.LinkButton
        __ctrl6 = Me.__BuildControl__control217
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control219
        __parser.AddParsedSubObject(__ctrl7)
    End Sub

    '''<summary>
    '''__BuildControl__control220 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control220(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

    End Sub

    ''' <summary>
    ''' Builds the grid's last column, which shows each record's Description text.
    ''' DebuggerNonUserCode, used on every builder here, makes the debugger step over these methods
    ''' while Just My Code is on.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control208() As Telerik.Web.UI.GridTemplateColumn
        ' A new column object is created on each call, and it belongs to the grid once
        ' __BuildControl__control172 adds it to the column collection.
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn
        ' Row cells come from a compiled template, so the grid calls __BuildControl__control209 to
        ' create the cell controls for each data row. The second argument is Nothing, so no method
        ' extracts bound values back out of the template, and this column gives no two-way
        ' binding.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control209), Nothing)
        ' DataField, UniqueName, SortExpression and HeaderText all use Description. Filtering and
        ' sorting act on that data field, and UniqueName is the key for looking up the column, so
        ' renaming the field means changing these together.
        __ctrl.DataField = "Description"
        __ctrl.UniqueName = "Description"
        __ctrl.SortExpression = "Description"
        __ctrl.HeaderText = "Description"
        ' Typing the column as String gives it the text filter functions.
        __ctrl.DataType = GetType(System.String)
        __ctrl.AutoPostBackOnFilter = True
        ' Contains is preselected and AutoPostBackOnFilter posts the filter back once the filter
        ' box is committed, without opening the filter menu. For example, typing err matches any
        ' description containing err, and Err as well because __BuildControl__control221 turns
        ' case sensitivity off.
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        ' Cell styling for this column is applied in place to its ItemStyle by
        ' __BuildControl__control220.
        Me.__BuildControl__control220(__ctrl.ItemStyle)
        Return __ctrl
    End Function

End Class
End Namespace
