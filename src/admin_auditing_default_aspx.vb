' Builds the control tree for the auditing search page: the head with its style links, scripts,
' title and two script blocks, then the body's script manager, the AJAX manager with its update
' rules, the opening containers and heading, and the items of the platform filter list. Builder
' methods each create one control or item. Container builders call their child builders and add
' the results in markup order, and that order is the order they render in. The shared fields are
' set once per application domain: a string resource that the render methods slice by offset and
' length, and three reflected tracing methods. Every builder reports its new control through those
' tracing methods, and when the tracing assembly is absent each report does nothing.
Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Partial Public Class admin_auditing_default_aspx
        Inherits Global.admin_auditing_default

        ''' <summary>
        ''' Shared by every instance, so the constructor reads the string resource and builds the
        ''' dependency list only for the first page object in the application domain, and later
        ''' requests reuse the results.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the result of ReadStringResource. Each WriteUTF8ResourceString call in the render
        ''' methods writes a slice of this resource by offset and length, so those offsets are only
        ''' meaningful against this one resource.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Wrapped list of the two files this page depends on: its markup and its code-behind.
        ''' </summary>
        Private Shared __fileDependencies As Object
        ''' <summary>
        ''' Resolved once when the type loads. It is Nothing when the tracing helper type or method
        ''' can't be found, and then every trace report from the builders is skipped.
        ''' </summary>
        Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")
        ''' <summary>
        ''' Opens a traced render span. The render methods pair each call to it with a call to the
        ''' end method in the next field.
        ''' </summary>
        Private Shared __PageInspector_BeginRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")
        ''' <summary>
        ''' Closes the span opened by the begin method. Render methods call it before opening the
        ''' next span, so spans never nest.
        ''' </summary>
        Private Shared __PageInspector_EndRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            ' Set on every instance before the one-time block, because the wrapped dependencies
            ' and the resource read below relate to this path.
            Me.AppRelativeVirtualPath = "~/admin/auditing/Default.aspx"
            ' The check and the assignment below are separate steps. Two first requests that
            ' arrive together could both run the block, and each would just store the same values
            ' again.
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' In Visual Basic the bound given here is the upper index, so this array has two
                ' slots, 0 and 1.
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/auditing/Default.aspx"
                dependencies(1) = "~/admin/auditing/default.aspx.vb"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is measured in seconds. It is set on every construction, outside the
            ' one-time block, because it belongs to the current request's server object.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False turns off name-based wiring of handlers such as Page_Load, so
        ''' code-behind events run only when they are attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As System.Web.UI.LiteralControl
            ' Literal markup that starts the document: the doctype and the opening html element.
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            ' Five-slot trace record handed unchanged to the tracing helper: the control, Nothing,
            ' two integers and a flag. Every builder below uses the same shape.
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 202
            traceData(3) = 68
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Looks up a public method on the tracing helper type by name, and returns Nothing when
        ''' either the type or the method is missing.
        ''' </summary>
        Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
            Dim result As System.Reflection.MethodInfo
            ' With throwOnError set to False, a missing assembly or type gives Nothing instead of
            ' an exception, so pages still run without the tracing assembly.
            Dim helperType As System.Type = System.Type.GetType("Microsoft.WebTools.BrowserLink.Runtime.WebForms.TraceHelpers, Microsoft.WebTools.BrowserLink.Tracing, Version=16.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                ' GetMethod returns Nothing when no public method of that name exists, which has
                ' the same effect as the missing type.
                result = helperType.GetMethod(helperName)
            Else
                result = Nothing
            End If
            Return result
        End Function

        ''' <summary>
        ''' Invokes the static helper with a Nothing target, and the parameter array is passed
        ''' through as its argument list. It does nothing when the lookup failed. Builders pass either
        ''' the five-slot array or its five values, which ParamArray packs into the same array.
        ''' </summary>
        Private Sub __PageInspector_SetTraceData(ByVal ParamArray parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' Same guard-and-invoke pattern as above. The render methods call it with a five-slot
        ''' array: the writer, the page's path, two integers and a flag.
        ''' </summary>
        Private Sub __PageInspector_BeginRenderTracing(ByVal parameters As Object())
            If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
                __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' Called with a one-slot array that holds only the writer.
        ''' </summary>
        Private Sub __PageInspector_EndRenderTracing(ByVal parameters As Object())
            If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
                __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' Creates the first stylesheet link for the head.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
            ' The leading tilde is app-relative. It is resolved against the application root when
            ' the link renders inside the server-side head.
            link.Href = "~/App_Themes/stylesheet-8000.css"
            ' The IAttributeAccessor cast writes rel and type as plain attributes on the link
            ' element.
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Dim traceData(4) As Object
            traceData(0) = link
            traceData(1) = Nothing
            traceData(2) = 308
            traceData(3) = 81
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return link
        End Function

        ''' <summary>
        ''' Second stylesheet link. It is added after the first, so its rules follow the first
        ''' sheet's in the cascade.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
            link.Href = "~/App_Themes/Menu.Metro.css"
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Dim traceData(4) As Object
            traceData(0) = link
            traceData(1) = Nothing
            traceData(2) = 395
            traceData(3) = 76
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As System.Web.UI.LiteralControl
            ' Two script tags written as fixed text. jQuery comes first, so anything in the second
            ' file that uses jQuery finds it already loaded.
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "    <script type=""text/javascript"" src=""/App_JScript/jquery-3.4.1.min.js""></script>" & vbCrLf & "    <script type=""text/javascript"" src=""/App_JScript/cs_library-8692.min.js""></script>" & vbCrLf & "    ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 471
            traceData(3) = 179
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Creates the server-side title element. It is given no text here, so any title the page
        ''' shows has to be set on it at run time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As System.Web.UI.HtmlControls.HtmlTitle
            Dim title As System.Web.UI.HtmlControls.HtmlTitle = New System.Web.UI.HtmlControls.HtmlTitle()
            Dim traceData(4) As Object
            traceData(0) = title
            traceData(1) = Nothing
            traceData(2) = 650
            traceData(3) = 15
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return title
        End Function

        ''' <summary>
        ''' Creates the head literal and stores it in the page's litHead field, so code-behind can
        ''' set its text before render.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
            Dim literal As System.Web.UI.WebControls.Literal = New System.Web.UI.WebControls.Literal()
            litHead = literal
            literal.ID = "litHead"
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 671
            traceData(3) = 43
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Creates an unnamed Telerik code block whose content comes from the render delegate below
        ''' rather than from child controls.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            ' With this delegate set, rendering the block calls the method below with the writer.
            codeBlock.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__Render__control7))
            Dim traceData(4) As Object
            traceData(0) = codeBlock
            traceData(1) = Nothing
            traceData(2) = 720
            traceData(3) = 1030
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return codeBlock
        End Function

        ''' <summary>
        ''' Writes three pieces in order: resource bytes from offset 0, length 361, then a skin
        ''' image URL computed at request time, then the next slice from offset 361. Each write sits
        ''' inside its own begin/end tracing pair.
        ''' </summary>
        Private Sub __Render__control7(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            Dim renderData(4) As Object
            renderData(0) = __w
            renderData(1) = "/Passwordstate8/admin/auditing/Default.aspx"
            renderData(2) = 757
            renderData(3) = 361
            renderData(4) = True
            Me.__PageInspector_BeginRenderTracing(renderData)
            ' Arguments are writer, offset, length and an ASCII-only flag. Offset 0 with length
            ' 361 covers the resource's first 361 bytes.
            Me.WriteUTF8ResourceString(__w, 0, 361, True)
            renderData = New Object(0) {}
            renderData(0) = __w
            Me.__PageInspector_EndRenderTracing(renderData)
            renderData = New Object(4) {}
            renderData(0) = __w
            renderData(1) = "/Passwordstate8/admin/auditing/Default.aspx"
            renderData(2) = 1118
            renderData(3) = 131
            renderData(4) = False
            Me.__PageInspector_BeginRenderTracing(renderData)
            ' Asks Telerik for the web resource URL of the Metro skin's action sprite embedded
            ' with RadGrid. The URL is therefore built per request instead of being stored as
            ' text.
            __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
            renderData = New Object(0) {}
            renderData(0) = __w
            Me.__PageInspector_EndRenderTracing(renderData)
            renderData = New Object(4) {}
            renderData(0) = __w
            renderData(1) = "/Passwordstate8/admin/auditing/Default.aspx"
            renderData(2) = 1249
            renderData(3) = 478
            renderData(4) = True
            Me.__PageInspector_BeginRenderTracing(renderData)
            ' The slices are contiguous: 0 + 361 = 361, so this write continues exactly where the
            ' first one stopped.
            Me.WriteUTF8ResourceString(__w, 361, 478, True)
            renderData = New Object(0) {}
            renderData(0) = __w
            Me.__PageInspector_EndRenderTracing(renderData)
        End Sub

        ''' <summary>
        ''' Creates RadCodeBlock1, stores it in the page field of the same name, and has it render
        ''' through the delegate below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock = New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            codeBlock.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
            Dim traceData(4) As Object
            traceData(0) = codeBlock
            traceData(1) = Nothing
            traceData(2) = 1756
            traceData(3) = 5886
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return codeBlock
        End Function

        ''' <summary>
        ''' Writes the second script block as fixed resource slices around two live values: the
        ''' client IDs of the password list and activity type combo boxes. One slice depends on a
        ''' session flag. The offsets chain on from the first code block: 361 + 478 = 839, where
        ''' this method's first slice begins.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            Dim renderData(4) As Object
            renderData(0) = __w
            renderData(1) = "/Passwordstate8/admin/auditing/Default.aspx"
            renderData(2) = 1812
            renderData(3) = 939
            renderData(4) = True
            Me.__PageInspector_BeginRenderTracing(renderData)
            ' Slice at 839, length 939, which ends at 1778. That is exactly where the optional
            ' slice inside the condition begins.
            Me.WriteUTF8ResourceString(__w, 839, 939, True)
            renderData = New Object(0) {}
            renderData(0) = __w
            Me.__PageInspector_EndRenderTracing(renderData)
            renderData = New Object(4) {}
            renderData(0) = __w
            renderData(1) = "/Passwordstate8/admin/auditing/Default.aspx"
            renderData(2) = 2751
            renderData(3) = 44
            renderData(4) = False
            Me.__PageInspector_BeginRenderTracing(renderData)
            ' Session returns Object, so this comparison is late-bound. The slice at 1778, length
            ' 420, is written only when the comparison holds. Otherwise the output jumps straight
            ' to offset 2198 (1778 + 420).
            If Session("PassiveNode") = False Then
                renderData = New Object(0) {}
                renderData(0) = __w
                ' Closes the span opened just before the If, then opens a new one for the optional
                ' slice. The End call after the If closes whichever span is open, so begin and end
                ' stay paired on both branches.
                Me.__PageInspector_EndRenderTracing(renderData)
                renderData = New Object(4) {}
                renderData(0) = __w
                renderData(1) = "/Passwordstate8/admin/auditing/Default.aspx"
                renderData(2) = 2795
                renderData(3) = 420
                renderData(4) = True
                Me.__PageInspector_BeginRenderTracing(renderData)
                Me.WriteUTF8ResourceString(__w, 1778, 420, True)
                renderData = New Object(0) {}
                renderData(0) = __w
                Me.__PageInspector_EndRenderTracing(renderData)
                renderData = New Object(4) {}
                renderData(0) = __w
                renderData(1) = "/Passwordstate8/admin/auditing/Default.aspx"
                renderData(2) = 3215
                renderData(3) = 12
                renderData(4) = False
                Me.__PageInspector_BeginRenderTracing(renderData)
            End If
            renderData = New Object(0) {}
            renderData(0) = __w
            Me.__PageInspector_EndRenderTracing(renderData)
            renderData = New Object(4) {}
            renderData(0) = __w
            renderData(1) = "/Passwordstate8/admin/auditing/Default.aspx"
            renderData(2) = 3227
            renderData(3) = 605
            renderData(4) = True
            Me.__PageInspector_BeginRenderTracing(renderData)
            ' Slice at 2198, length 605. It is written in every case and ends at 2803.
            Me.WriteUTF8ResourceString(__w, 2198, 605, True)
            renderData = New Object(0) {}
            renderData(0) = __w
            Me.__PageInspector_EndRenderTracing(renderData)
            renderData = New Object(4) {}
            renderData(0) = __w
            renderData(1) = "/Passwordstate8/admin/auditing/Default.aspx"
            renderData(2) = 3832
            renderData(3) = 36
            renderData(4) = False
            Me.__PageInspector_BeginRenderTracing(renderData)
            ' Writes the combo box's rendered client ID between fixed script text, so client code
            ' can address the element even when the naming container changes its ID.
            __w.Write(PasswordListComboBox.ClientID)
            renderData = New Object(0) {}
            renderData(0) = __w
            Me.__PageInspector_EndRenderTracing(renderData)
            renderData = New Object(4) {}
            renderData(0) = __w
            renderData(1) = "/Passwordstate8/admin/auditing/Default.aspx"
            renderData(2) = 3868
            renderData(3) = 305
            renderData(4) = True
            Me.__PageInspector_BeginRenderTracing(renderData)
            ' Slice at 2803, length 305, ending at 3108, where the last slice starts.
            Me.WriteUTF8ResourceString(__w, 2803, 305, True)
            renderData = New Object(0) {}
            renderData(0) = __w
            Me.__PageInspector_EndRenderTracing(renderData)
            renderData = New Object(4) {}
            renderData(0) = __w
            renderData(1) = "/Passwordstate8/admin/auditing/Default.aspx"
            renderData(2) = 4173
            renderData(3) = 36
            renderData(4) = False
            Me.__PageInspector_BeginRenderTracing(renderData)
            ' Same as the write of PasswordListComboBox's client ID above, this time for the
            ' activity type list.
            __w.Write(ActivityTypeComboBox.ClientID)
            renderData = New Object(0) {}
            renderData(0) = __w
            Me.__PageInspector_EndRenderTracing(renderData)
            renderData = New Object(4) {}
            renderData(0) = __w
            renderData(1) = "/Passwordstate8/admin/auditing/Default.aspx"
            renderData(2) = 4209
            renderData(3) = 3410
            renderData(4) = True
            Me.__PageInspector_BeginRenderTracing(renderData)
            ' Final slice at 3108, length 3410, which closes the block at 6518.
            Me.WriteUTF8ResourceString(__w, 3108, 3410, True)
            renderData = New Object(0) {}
            renderData(0) = __w
            Me.__PageInspector_EndRenderTracing(renderData)
        End Sub

        ''' <summary>
        ''' Builds the server-side head, stores it in Head1, and fills it in this order: two
        ''' stylesheets, the script tags, the title, the litHead literal, and the two code blocks.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            ' The string argument sets the element's tag name.
            Dim head As System.Web.UI.HtmlControls.HtmlHead = New System.Web.UI.HtmlControls.HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim styleLink As System.Web.UI.HtmlControls.HtmlLink = __BuildControl__control3()
            Dim menuLink As System.Web.UI.HtmlControls.HtmlLink
            Dim scriptsLiteral As System.Web.UI.LiteralControl
            Dim title As System.Web.UI.HtmlControls.HtmlTitle
            Dim headLiteral As System.Web.UI.WebControls.Literal
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock, codeBlock1 As Telerik.Web.UI.RadCodeBlock
            ' AddParsedSubObject appends in call order, so reordering these calls changes the
            ' order of elements in the rendered head.
            Dim parser As System.Web.UI.IParserAccessor = head
            parser.AddParsedSubObject(styleLink)
            menuLink = __BuildControl__control4()
            parser.AddParsedSubObject(menuLink)
            scriptsLiteral = __BuildControl__control5()
            parser.AddParsedSubObject(scriptsLiteral)
            title = __BuildControl__control6()
            parser.AddParsedSubObject(title)
            headLiteral = __BuildControllitHead()
            ' litHead is added before both code blocks, so anything code-behind puts in it renders
            ' ahead of their scripts.
            parser.AddParsedSubObject(headLiteral)
            codeBlock = __BuildControl__control7()
            parser.AddParsedSubObject(codeBlock)
            codeBlock1 = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock1)
            Dim traceData(4) As Object
            traceData(0) = head
            traceData(1) = Nothing
            traceData(2) = 270
            traceData(3) = 7381
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return head
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As System.Web.UI.LiteralControl
            ' Literal markup that closes the head region and opens the body.
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 7651
            traceData(3) = 14
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 7697
            traceData(3) = 10
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Creates RadScriptManager1 and stores it in the page field of the same name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim scriptManager As Telerik.Web.UI.RadScriptManager = New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            ' Measured in seconds, so asynchronous postbacks may run for up to one hour before the
            ' client gives up.
            scriptManager.AsyncPostBackTimeout = 3600
            Dim traceData(4) As Object
            traceData(0) = scriptManager
            traceData(1) = Nothing
            traceData(2) = 7707
            traceData(3) = 119
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return scriptManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 7826
            traceData(3) = 10
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Fills the AJAX manager's client events. The handler is given by name, so a client
        ''' function called onRequestStart must exist in the page's script when a request starts.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control11(ByVal __ctrl As Telerik.Web.UI.AjaxClientEvents)
            __ctrl.OnRequestStart = "onRequestStart"
        End Sub

        ''' <summary>
        ''' Names RadGrid1 as a control to refresh.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "RadGrid1"
            Return updatedControl
        End Function

        ''' <summary>
        ''' Adds the single refreshed control to the collection it is given.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control14(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control15()
            __ctrl.Add(updatedControl)
        End Sub

        ''' <summary>
        ''' Rule for postbacks raised by RadGrid1: they refresh RadGrid1 itself, so grid paging and
        ''' sorting stay asynchronous.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxSetting
            Dim setting As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "RadGrid1"
            __BuildControl__control14(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "RadGrid1"
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control17(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control18()
            __ctrl.Add(updatedControl)
        End Sub

        ''' <summary>
        ''' Rule for ExportButton: its postback refreshes only RadGrid1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As Telerik.Web.UI.AjaxSetting
            Dim setting As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "ExportButton"
            __BuildControl__control17(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "RadGrid1"
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control20(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control21()
            __ctrl.Add(updatedControl)
        End Sub

        ''' <summary>
        ''' Rule for ExportAllButton. It likewise refreshes only RadGrid1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As Telerik.Web.UI.AjaxSetting
            Dim setting As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "ExportAllButton"
            __BuildControl__control20(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' Names MainPanel as the control to refresh.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "MainPanel"
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control23(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim updatedControl As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control24()
            __ctrl.Add(updatedControl)
        End Sub

        ''' <summary>
        ''' Rule for SearchButton: unlike the other three rules, it refreshes MainPanel rather than
        ''' the grid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As Telerik.Web.UI.AjaxSetting
            Dim setting As Telerik.Web.UI.AjaxSetting = New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "SearchButton"
            __BuildControl__control23(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' Adds four rules in order: the grid, export, export all, and search. Each rule maps one
        ''' triggering control ID to the controls its postback refreshes. The IDs are plain strings,
        ''' so renaming a control means updating the matching entry here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            Dim gridSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control13()
            __ctrl.Add(gridSetting)
            Dim exportSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control16()
            __ctrl.Add(exportSetting)
            Dim exportAllSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control19()
            __ctrl.Add(exportAllSetting)
            Dim searchSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control22()
            __ctrl.Add(searchSetting)
        End Sub

        ''' <summary>
        ''' Creates RadAjaxManager1 and stores it in its page field, then sets its skin, ID, timeout
        ''' attribute, client events and update rules.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ajaxManager As Telerik.Web.UI.RadAjaxManager = New Telerik.Web.UI.RadAjaxManager()
            RadAjaxManager1 = ajaxManager
            ' Applies the theme's stylesheet skin for this control type before the ID and settings
            ' below are set.
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            ' The timeout is passed as a string attribute through IAttributeAccessor, not through
            ' a typed property as RadScriptManager1 does above.
            CType(ajaxManager, System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            ' The client events and AJAX settings objects belong to the manager, so the helpers
            ' fill them in place.
            __BuildControl__control11(ajaxManager.ClientEvents)
            __BuildControl__control12(ajaxManager.AjaxSettings)
            Dim traceData(4) As Object
            traceData(0) = ajaxManager
            traceData(1) = Nothing
            traceData(2) = 7836
            traceData(3) = 1298
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return ajaxManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As System.Web.UI.LiteralControl
            ' Literal markup that opens the outer page container div.
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "            ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 9134
            traceData(3) = 82
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As System.Web.UI.LiteralControl
            ' Literal markup for the inner container, the padding container and the opening title
            ' div, which the heading image and text then fill.
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "                    <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "                        <div class=""title"">" & vbCrLf & "                            ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 9316
            traceData(3) = 250
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Creates the heading icon, stores it in Image2, applies the theme skin, and aligns it to
        ''' the text baseline.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage2() As System.Web.UI.WebControls.Image
            Dim image As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
            Image2 = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "Image2"
            ' App-relative path. The Image control resolves the tilde when it renders.
            image.ImageUrl = "~/images/black-auditing-16.png"
            image.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
            Dim traceData(4) As Object
            traceData(0) = image
            traceData(1) = Nothing
            traceData(2) = 9566
            traceData(3) = 104
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return image
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As System.Web.UI.LiteralControl
            ' Literal markup that closes the title div, adds a divider and the search
            ' instructions, and opens the filter fieldset up to the Platform label. The platform
            ' list is placed right after it.
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;Auditing</div>" & vbCrLf & "                        <div class=""line"" style=""width: 120px;""></div>" & vbCrLf & "                        To search for relevant audit records, please use the options below.<br />" & vbCrLf & "                        <br />" & vbCrLf & "                        <div>" & vbCrLf & vbCrLf & "                            <fieldset style=""width: 1140px;"">" & vbCrLf & "                                <legend>Auditing Filters</legend>" & vbCrLf & "                                <div style=""padding-top: 15px; padding-left: 5px;"">" & vbCrLf & vbCrLf & "                                    <div style=""float: left; padding-top: 4px;""><strong>Platform:</strong></div>" & vbCrLf & "                                    ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 9670
            traceData(3) = 625
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' First platform item. Its value is text, not a number, so code reading the selected value
        ''' can tell it apart from the numeric codes that follow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "All Platforms"
            ' Preselected, so a fresh page searches all platforms until the user picks one.
            item.Selected = True
            item.Text = "All"
            Return item
        End Function

        ''' <summary>
        ''' The value is the code the server reads from the selection, and the text is what the list
        ''' shows. Values 0 to 4 follow in list order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "0"
            item.Text = "Web"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "1"
            item.Text = "Mobile"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "2"
            item.Text = "API"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "3"
            item.Text = "Windows Service"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "4"
            item.Text = "Browser Extension"
            Return item
        End Function

        ''' <summary>
        ''' Adds the six platform items in display order: All first, then codes 0 to 4. Only the
        ''' first item is marked selected, so the list opens on All.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control28(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
            Dim allItem As System.Web.UI.WebControls.ListItem = __BuildControl__control29()
            __ctrl.Add(allItem)
            Dim webItem As System.Web.UI.WebControls.ListItem = __BuildControl__control30()
            __ctrl.Add(webItem)
            Dim mobileItem As System.Web.UI.WebControls.ListItem = __BuildControl__control31()
            __ctrl.Add(mobileItem)
            Dim apiItem As System.Web.UI.WebControls.ListItem = __BuildControl__control32()
            __ctrl.Add(apiItem)
            Dim serviceItem As System.Web.UI.WebControls.ListItem = __BuildControl__control33()
            __ctrl.Add(serviceItem)
            Dim extensionItem As System.Web.UI.WebControls.ListItem = __BuildControl__control34()
            __ctrl.Add(extensionItem)
        End Sub

        ''' <summary>
        ''' Creates the platform filter, stores it in Platform, and fills it with the six items
        ''' above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPlatform() As System.Web.UI.WebControls.RadioButtonList
            Dim list As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
            Platform = list
            list.ApplyStyleSheetSkin(Me)
            list.ID = "Platform"
            list.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
            list.RepeatLayout = System.Web.UI.WebControls.RepeatLayout.Flow
            __BuildControl__control28(list.Items)
            Me.__PageInspector_SetTraceData(list, Nothing, 10295, 702, False)
            Return list
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As System.Web.UI.LiteralControl
            ' Literal markup that ends the platform row and labels the instance filter.
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                    <div style=""clear: both; height: 6px;""></div>" & vbCrLf & "                                    <div style=""float: left; padding-top: 4px;""><strong>Instance:</strong></div>" & vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(literal, Nothing, 10997, 204, True)
            Return literal
        End Function

        ''' <summary>
        ''' First instance item, preselected: records of every instance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "All"
            item.Selected = True
            item.Text = "All"
            Return item
        End Function

        ''' <summary>
        ''' Values 0 and 1 are the HAInstance flag of the records they select.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "0"
            item.Text = "Primary Instance"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control39() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "1"
            item.Text = "HA Instance"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control36(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
            Dim allItem As System.Web.UI.WebControls.ListItem = __BuildControl__control37()
            __ctrl.Add(allItem)
            Dim primaryItem As System.Web.UI.WebControls.ListItem = __BuildControl__control38()
            __ctrl.Add(primaryItem)
            Dim haItem As System.Web.UI.WebControls.ListItem = __BuildControl__control39()
            __ctrl.Add(haItem)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlInstance() As System.Web.UI.WebControls.RadioButtonList
            Dim list As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
            Instance = list
            list.ApplyStyleSheetSkin(Me)
            list.ID = "Instance"
            list.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
            list.RepeatLayout = System.Web.UI.WebControls.RepeatLayout.Flow
            __BuildControl__control36(list.Items)
            Me.__PageInspector_SetTraceData(list, Nothing, 11201, 412, False)
            Return list
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                    <div style=""clear: both; height: 6px;""></div>" & vbCrLf & "                                    <div style=""float: left; padding-top: 4px;""><strong>Archived Data:</strong></div>" & vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(literal, Nothing, 11613, 209, True)
            Return literal
        End Function

        ''' <summary>
        ''' Value 0 searches the live records and is preselected; value 1 searches the archive.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control42() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "0"
            item.Selected = True
            item.Text = "Live Data"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "1"
            item.Text = "Archived Data"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control41(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
            Dim liveItem As System.Web.UI.WebControls.ListItem = __BuildControl__control42()
            __ctrl.Add(liveItem)
            Dim archivedItem As System.Web.UI.WebControls.ListItem = __BuildControl__control43()
            __ctrl.Add(archivedItem)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlArchivedData() As System.Web.UI.WebControls.RadioButtonList
            Dim list As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
            ArchivedData = list
            list.ApplyStyleSheetSkin(Me)
            list.ID = "ArchivedData"
            list.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
            list.RepeatLayout = System.Web.UI.WebControls.RepeatLayout.Flow
            __BuildControl__control41(list.Items)
            Me.__PageInspector_SetTraceData(list, Nothing, 11822, 336, False)
            Return list
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                    <div style=""clear: both; height: 6px;""></div>" & vbCrLf & "                                    <div style=""float: left; padding-top: 4px;""><strong>Maximum Records:</strong>&nbsp;</div>" & vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(literal, Nothing, 12158, 217, True)
            Return literal
        End Function

        ''' <summary>
        ''' Creates the row limit box, stores it in MaximumRecords, and starts it at 1000 rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlMaximumRecords() As System.Web.UI.WebControls.TextBox
            Dim textBox As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
            MaximumRecords = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "MaximumRecords"
            textBox.Width = New System.Web.UI.WebControls.Unit(60, System.Web.UI.WebControls.UnitType.Pixel)
            textBox.Text = "1000"
            Me.__PageInspector_SetTraceData(textBox, Nothing, 12375, 84, False)
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;")
            Me.__PageInspector_SetTraceData(literal, Nothing, 12459, 6, True)
            Return literal
        End Function

        ''' <summary>
        ''' Creates the small icon beside the row limit and stores it in Img1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImg1() As System.Web.UI.WebControls.ImageButton
            Dim imageButton As System.Web.UI.WebControls.ImageButton = New System.Web.UI.WebControls.ImageButton()
            Img1 = imageButton
            imageButton.ApplyStyleSheetSkin(Me)
            imageButton.ID = "Img1"
            imageButton.ImageUrl = "~/images/black-info-16.png"
            imageButton.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsMiddle
            imageButton.CausesValidation = False
            Me.__PageInspector_SetTraceData(imageButton, Nothing, 12465, 134, False)
            Return imageButton
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As System.Web.UI.LiteralControl
            ' Literal markup that ends the limit row and opens the table of the list filters, up
            ' to the password list label. __BuildControl__control170 closes the table.
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                    <div style=""clear: both; height: 10px;""></div>" & vbCrLf & "                                    <table>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <td valign=""top"">" & vbCrLf & "                                                <div style=""padding-bottom: 3px; font-weight: bold;"">Password List</div>" & vbCrLf & "                                                ")
            Me.__PageInspector_SetTraceData(literal, Nothing, 12599, 376, True)
            Return literal
        End Function

        ''' <summary>
        ''' Creates the password list filter and stores it in PasswordListComboBox. Its items come
        ''' from the database, so none are built here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlPasswordListComboBox() As Telerik.Web.UI.RadComboBox
            Dim comboBox As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
            PasswordListComboBox = comboBox
            comboBox.ApplyStyleSheetSkin(Me)
            comboBox.ID = "PasswordListComboBox"
            comboBox.Skin = "Metro"
            comboBox.Width = New System.Web.UI.WebControls.Unit(250, System.Web.UI.WebControls.UnitType.Pixel)
            comboBox.DropDownWidth = New System.Web.UI.WebControls.Unit(340, System.Web.UI.WebControls.UnitType.Pixel)
            comboBox.AutoPostBack = False
            comboBox.MaxHeight = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
            comboBox.CausesValidation = False
            comboBox.EmptyMessage = "- Select Password List -"
            comboBox.Filter = Telerik.Web.UI.RadComboBoxFilter.Contains
            comboBox.AllowCustomText = False
            comboBox.MarkFirstMatch = False
            Me.__PageInspector_SetTraceData(comboBox, Nothing, 12975, 455, False)
            Return comboBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                            </td>" & vbCrLf & "                                            <td valign=""top"" style=""width: 10px;""></td>" & vbCrLf & "                                            <td valign=""top"">" & vbCrLf & "                                                <div style=""padding-bottom: 3px; font-weight: bold;"">Activity Type</div>" & vbCrLf & "                                                ")
            Me.__PageInspector_SetTraceData(literal, Nothing, 13430, 376, True)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control245() As System.Web.UI.LiteralControl
            ' Literal markup that closes the outer page container opened by __BuildControl__control25.
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(literal, Nothing, 47936, 22, True)
            Return literal
        End Function

        ''' <summary>
        ''' Builds the server-side form, stores it in form1, and adds the script manager, the AJAX
        ''' manager, the outer container and MainPanel in markup order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
            Dim form As System.Web.UI.HtmlControls.HtmlForm = New System.Web.UI.HtmlControls.HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim parser As System.Web.UI.IParserAccessor = form
            parser.AddParsedSubObject(__BuildControl__control9())
            parser.AddParsedSubObject(__BuildControlRadScriptManager1())
            parser.AddParsedSubObject(__BuildControl__control10())
            parser.AddParsedSubObject(__BuildControlRadAjaxManager1())
            parser.AddParsedSubObject(__BuildControl__control25())
            parser.AddParsedSubObject(__BuildControlMainPanel())
            parser.AddParsedSubObject(__BuildControl__control245())
            Me.__PageInspector_SetTraceData(form, Nothing, 7665, 40301, False)
            Return form
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control246() As System.Web.UI.LiteralControl
            ' Literal markup that closes the body and the document.
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
            Me.__PageInspector_SetTraceData(literal, Nothing, 47966, 20, True)
            Return literal
        End Function

        ''' <summary>
        ''' Builds the whole page in markup order: the document start, the head, the body start,
        ''' the form and the document end.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As admin_auditing_default_aspx)
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            parser.AddParsedSubObject(__BuildControl__control2())
            parser.AddParsedSubObject(__BuildControlHead1())
            parser.AddParsedSubObject(__BuildControl__control8())
            parser.AddParsedSubObject(__BuildControlform1())
            parser.AddParsedSubObject(__BuildControl__control246())
        End Sub

        ''' <summary>
        ''' Builds the tree and points the render methods' WriteUTF8ResourceString calls at the
        ''' string resource read in the constructor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
        End Sub

    End Class

End Namespace
