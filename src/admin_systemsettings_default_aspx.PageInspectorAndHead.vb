' Builds the head of the system-settings admin page and the first body pieces, and defines several
' AJAX settings that link an initiating control to the controls it refreshes. The constructor
' fills shared state once for the first instance. Each builder creates one control or setting,
' fills it, passes it to an optional tracing helper, and returns it. __BuildControlHead1 assembles
' the head children in a fixed order. The code block renders its script through a render delegate
' that mixes static text with values read at render time. The tracing wrappers call helper methods
' found by reflection and do nothing when those methods are absent; the AJAX builders do not call
' them at all.
Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope>
    Partial Public Class admin_systemsettings_default_aspx
        Inherits Global.admin_systemsettings_default

        ''' <summary>
        ''' Shared by every instance of the page class. It becomes True after the first constructor
        ''' stores the string resource and file dependencies, so later instances skip that work.
        ''' </summary>
        Private Shared __initialized As Boolean
        ''' <summary>
        ''' Holds the result of ReadStringResource from the first construction and is reused by all
        ''' later instances.
        ''' </summary>
        Private Shared __stringResource As Object
        ''' <summary>
        ''' Holds the wrapped form of the two paths listed in the constructor, computed once and
        ''' shared.
        ''' </summary>
        Private Shared __fileDependencies As Object
        ''' <summary>
        ''' Shared initializers run once when the class is first used, in declaration order. Each
        ''' one looks up a static tracing method by name and stores Nothing when the helper type is
        ''' unavailable, which turns the matching wrapper below into a no-op.
        ''' </summary>
        Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")
        Private Shared __PageInspector_BeginRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")
        Private Shared __PageInspector_EndRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

        ''' <summary>
        ''' Sets the app-relative path on every instance. Only the first instance reads the string
        ''' resource and wraps the file dependencies, because both live in shared fields. The flag
        ''' is set only after both values are stored.
        ''' </summary>
        <DebuggerNonUserCode>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/admin/systemsettings/Default.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(1) As String
                dependencies(0) = "~/admin/systemsettings/Default.aspx"
                dependencies(1) = "~/admin/systemsettings/default.aspx.vb"
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is measured in seconds, so 30,000,000 lets a request run for about 347
            ' days (30,000,000 / 86,400) before it is stopped. It is set on every instance, after
            ' the one-time setup.
            Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False stops the framework from binding page-event handlers by method name, so
        ''' only handlers that are attached explicitly will run.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Emits the leading blank lines, the doctype and the opening html tag as fixed text, then
        ''' passes the control and its fixed arguments to the tracing wrapper.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control2() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 232, 68, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Resolves the helper type by its assembly-qualified name with throwOnError and ignoreCase
        ''' both False. A missing assembly or type therefore yields Nothing instead of an exception.
        ''' When the type exists, GetMethod returns the public method with the given name, or
        ''' Nothing if there is no such method.
        ''' </summary>
        Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
            Dim helperType As System.Type = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=15.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                Return helperType.GetMethod(helperName)
            Else
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Forwards the array to the static SetTraceData method when it was found. When it was not
        ''' found, every call does nothing, so building the page does not depend on the tracing
        ''' assembly. Every caller here passes an explicit array even though the parameter is a
        ''' ParamArray.
        ''' </summary>
        Private Sub __PageInspector_SetTraceData(ByVal ParamArray parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' Same optional forwarding, marking the start of a traced render segment. The renderer
        ''' always follows it with an EndRenderTracing call on the same writer.
        ''' </summary>
        Private Sub __PageInspector_BeginRenderTracing(ByVal parameters As Object())
            If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
                __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' Closes the segment opened by the preceding BeginRenderTracing call and receives only the
        ''' writer.
        ''' </summary>
        Private Sub __PageInspector_EndRenderTracing(ByVal parameters As Object())
            If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
                __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' Builds the stylesheet link. The "~" path in Href is resolved against the application
        ''' root when the link renders. The rel and type values go through IAttributeAccessor, so
        ''' they are written as plain attributes.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As New System.Web.UI.HtmlControls.HtmlLink()
            link.Href = "~/App_Themes/stylesheet-8000.css"
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 336, 81, False})
            Return link
        End Function

        ''' <summary>
        ''' Fixed script tags, loaded in document order. jQuery comes first, so the $(...) calls in
        ''' the code-block script below can rely on it. The editor script precedes its language mode
        ''' file.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control4() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/jquery-1.12.4.min.js""></script>" & vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/cs_library-8397.min.js""></script>" & vbCrLf &
                "<script src=""/App_JScript/ace.js"" type=""text/javascript"" charset=""utf-8""></script>" & vbCrLf &
                "<script src=""/App_JScript/mode-powershell.js""></script>" & vbCrLf &
                "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 417, 313, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Creates the title element with no text of its own and records it for tracing.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlTitle
            Dim title As New System.Web.UI.HtmlControls.HtmlTitle()
            Me.__PageInspector_SetTraceData(New Object() {title, Nothing, 730, 15, False})
            Return title
        End Function

        ''' <summary>
        ''' Stores the literal in the litHead field before returning, so the page code can set its
        ''' Text. It renders only that text, between the title and the inline styles.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
            Dim ctrl As New System.Web.UI.WebControls.Literal()
            litHead = ctrl
            ctrl.ID = "litHead"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 747, 43, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Static style rules for table cells, the upload control, the editor container, the layout
        ''' wrappers and the image gallery. Because they are one fixed string, any change to these
        ''' rules is made inside it.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control6() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf &
                "    <style type=""text/css"">" & vbCrLf &
                "        .tdStyle" & vbCrLf &
                "        {" & vbCrLf &
                "        " & vbTab & "height: 30px;" & vbCrLf &
                "        " & vbTab & "vertical-align: text-top;" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        .style1" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 100%;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style2" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 190px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style3" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 10px;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style7" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 10px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style10" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 405px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style11" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 396px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style12" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 170px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style13" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 177px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style14" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 437px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style15" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 26px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                "        .style17" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 170px;" & vbCrLf &
                "            height: 25px;" & vbCrLf &
                "            vertical-align: top;" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        div.RadUpload .ruFakeInput" & vbCrLf &
                "        {" & vbCrLf &
                "            visibility: hidden;" & vbCrLf &
                "            width: 0;" & vbCrLf &
                "            padding: 0;" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        div.RadUpload .ruFileInput" & vbCrLf &
                "        {" & vbCrLf &
                "            width: 1; /* leave without the px, otherwise the upload button doesn't work*/" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        .ruBrowse" & vbCrLf &
                "       {" & vbCrLf &
                "           background-position: 0 -46px !important;" & vbCrLf &
                "           width: 120px !important;" & vbCrLf &
                "       }" & vbCrLf &
                vbCrLf &
                "       #editor { " & vbCrLf &
                "            position: relative;" & vbCrLf &
                "            top: 0;" & vbCrLf &
                "            right: 0;" & vbCrLf &
                "            bottom: 0;" & vbCrLf &
                "            left: 0;" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "        #editor {" & vbCrLf &
                "            border: 1px solid #DDD;" & vbCrLf &
                "            border-radius: 4px;" & vbCrLf &
                "            border-bottom-right-radius: 0px;" & vbCrLf &
                "            margin-top: 5px;" & vbCrLf &
                "        }" & vbCrLf &
                vbCrLf &
                "         .wrap {" & vbCrLf &
                "            width: 880px;" & vbCrLf &
                "        }" & vbCrLf &
                " " & vbCrLf &
                "        .cfgContent {" & vbCrLf &
                "            overflow: hidden;" & vbCrLf &
                "        }" & vbCrLf &
                " " & vbCrLf &
                "        .clearfix {" & vbCrLf &
                "            content: '';" & vbCrLf &
                "            clear: both;" & vbCrLf &
                "            display: block;" & vbCrLf &
                "        }" & vbCrLf &
                " " & vbCrLf &
                "        .thumbnailMode {" & vbCrLf &
                "            float: right;" & vbCrLf &
                "        }" & vbCrLf &
                " " & vbCrLf &
                "        .config {" & vbCrLf &
                "            margin-left: 40px;" & vbCrLf &
                "        }" & vbCrLf &
                " " & vbCrLf &
                "        .config," & vbCrLf &
                "        .galleries," & vbCrLf &
                "        .contentMode {" & vbCrLf &
                "            float: left;" & vbCrLf &
                "        }" & vbCrLf &
                " " & vbCrLf &
                "        .contentMode {" & vbCrLf &
                "            margin-right: 20px;" & vbCrLf &
                "        }" & vbCrLf &
                " " & vbCrLf &
                "   " & vbCrLf &
                "        .RadImageGallery .rigControlsSet {" & vbCrLf &
                "            display: none !important;" & vbCrLf &
                "        }" & vbCrLf &
                "        " & vbCrLf &
                "        div.RadImageGallery .rigActiveImage img {" & vbCrLf &
                "            padding: 0px !important;   " & vbCrLf &
                "            height: 100% !important;" & vbCrLf &
                "            width: 100% !important" & vbCrLf &
                "        }" & vbCrLf &
                "    </style>" & vbCrLf &
                " ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 790, 2911, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Stores the block in RadCodeBlock1 and sets a render delegate. The block therefore
        ''' renders through __RenderRadCodeBlock1, which produces its script at render time using
        ''' the current values of the expressions inside it.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim ctrl As New Telerik.Web.UI.RadCodeBlock()
            RadCodeBlock1 = ctrl
            ctrl.ID = "RadCodeBlock1"
            ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __RenderRadCodeBlock1))
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 3701, 15295, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Writes the inline script as alternating segments of static text and runtime values.
        ''' Static text comes either from the UTF-8 string resource or from literals; runtime values
        ''' are a session entry and control ClientIDs. The resource slices follow one another: 0
        ''' with length 264, then 264 with length 13005, then 264 + 13005 = 13269 with length 1505.
        ''' Every segment is bracketed by a Begin/End tracing pair.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 3757, 264, True})
            Me.WriteUTF8ResourceString(__w, 0, 264, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})

            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 4021, 43, False})
            ' The session value is written as-is into the script, just before the closing quote
            ' written next. When the key is absent, Session returns Nothing and Write outputs
            ' nothing, so the value between the quotes is left empty.
            __w.Write(Session("SelfDestructBackgroundImage"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})

            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 4064, 42, True})
            __w.Write("';" & vbCrLf & "            var imageGallery = $find('")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})

            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 4106, 30, False})
            ' ClientID is read during render, so it includes any naming-container prefix. The
            ' script passes it to $find to locate the gallery's client object.
            __w.Write(RadImageGallery1.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})

            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 4136, 13005, True})
            Me.WriteUTF8ResourceString(__w, 264, 13005, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})

            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 17141, 45, False})
            ' The same ClientID appears in two places: inside the jQuery selector in the if branch
            ' of the client script, and again in the else branch after setRadVal.
            __w.Write(MobileAccessPermissionsDefault.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})

            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 17186, 149, True})
            __w.Write(""").find('input').prop('disabled', '');" & vbCrLf &
                      "        }" & vbCrLf &
                      "        else {" & vbCrLf &
                      "            setRadVal('MobileAccessPermissionsDefault', 'False')" & vbCrLf &
                      "            $(""#")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})

            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 17335, 45, False})
            __w.Write(MobileAccessPermissionsDefault.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})

            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 17380, 1505, True})
            ' Third resource slice, starting at 13269, where the second slice ended.
            Me.WriteUTF8ResourceString(__w, 13269, 1505, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})

            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 18885, 34, False})
            ' The script that follows assigns args.get_itemIndex() to this element's value, then
            ' closes the script tag.
            __w.Write(BrandingImageIndex.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})

            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 18919, 54, True})
            __w.Write("').value = args.get_itemIndex();" & vbCrLf & "    }" & vbCrLf & vbCrLf & "</script>" & vbCrLf)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
        End Sub

        ''' <summary>
        ''' Stores the head in Head1 before adding its children. The children go in through
        ''' IParserAccessor in this order, which is also their render order: stylesheet link, script
        ''' tags, title, litHead, inline styles, code block. The link is built before the other
        ''' variables are declared but is still added first.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            Dim head As New System.Web.UI.HtmlControls.HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim link As System.Web.UI.HtmlControls.HtmlLink = __BuildControl__control3()
            Dim scripts As System.Web.UI.LiteralControl
            Dim title As System.Web.UI.HtmlControls.HtmlTitle
            Dim headLiteral As System.Web.UI.WebControls.Literal
            Dim styles As System.Web.UI.LiteralControl
            Dim codeBlock As Telerik.Web.UI.RadCodeBlock
            Dim parser As System.Web.UI.IParserAccessor = head
            parser.AddParsedSubObject(link)
            scripts = __BuildControl__control4()
            parser.AddParsedSubObject(scripts)
            title = __BuildControl__control5()
            parser.AddParsedSubObject(title)
            headLiteral = __BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            styles = __BuildControl__control6()
            parser.AddParsedSubObject(styles)
            codeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(codeBlock)
            ' Tracing data for the head is recorded only after all six children are attached.
            Me.__PageInspector_SetTraceData(New Object() {head, Nothing, 300, 18705, False})
            Return head
        End Function

        ''' <summary>
        ''' Plain text that opens the body, so the body tag itself is not a server control.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control7() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19005, 14, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Whitespace-only literal that keeps the markup's line break and indentation between
        ''' controls in the output.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control8() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "     ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19051, 7, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Stores the manager in RadScriptManager1. AsyncPostBackTimeout is in seconds, so a
        ''' partial postback may wait up to 3600 seconds, one hour, before it times out.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim ctrl As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = ctrl
            ctrl.ID = "RadScriptManager1"
            ctrl.AsyncPostBackTimeout = 3600
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19058, 119, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Another whitespace-only literal between body controls.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control9() As System.Web.UI.LiteralControl
            Dim ctrl As New System.Web.UI.LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19177, 6, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Update target for ToggleDuoSecretKeyButton. Inline render mode wraps it in a span rather
        ''' than a div, so it stays in the surrounding text flow.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "ToggleDuoSecretKeyButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        ''' <summary>
        ''' Update target for DuoSecretKey, also Inline so the key field and the toggle can sit on
        ''' the same line.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control14() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "DuoSecretKey"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        ''' <summary>
        ''' Fills the target list used by __BuildControl__control11. The toggle button and the key
        ''' field are both refreshed, so a click on the toggle re-renders itself and the key field
        ''' in one request.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control12(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim toggleButton As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control13()
            __ctrl.Add(toggleButton)
            Dim secretKey As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control14()
            __ctrl.Add(secretKey)
        End Sub

        ''' <summary>
        ''' AJAX setting whose initiator is ToggleDuoSecretKeyButton. The manager that receives this
        ''' setting turns that button's postbacks into partial updates of the listed controls.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "ToggleDuoSecretKeyButton"
            __BuildControl__control12(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' One of several plain update targets. No render mode is set here, so it keeps the
        ''' default.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control17() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "PasswordstateLogo"
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control18() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "DialogLogo"
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control19() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "MobileLogo"
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control20() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "LoginScreenBackground"
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control21() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "HiddenBackgroundFileName"
            Return updated
        End Function

        ''' <summary>
        ''' Adds five targets in order: three logo images, the login background and the hidden
        ''' file-name field. None of them sets a render mode.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control16(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim logo As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control17()
            __ctrl.Add(logo)
            Dim dialogLogo As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control18()
            __ctrl.Add(dialogLogo)
            Dim mobileLogo As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control19()
            __ctrl.Add(mobileLogo)
            Dim background As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control20()
            __ctrl.Add(background)
            Dim backgroundFileName As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control21()
            __ctrl.Add(backgroundFileName)
        End Sub

        ''' <summary>
        ''' Setting whose initiator is RadAjaxManager1 itself. AJAX requests raised through the
        ''' manager refresh the branding images together with the stored background file name,
        ''' keeping the two consistent.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control15() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "RadAjaxManager1"
            __BuildControl__control16(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control24() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "MainPanel"
            Return updated
        End Function

        ''' <summary>
        ''' Fills the single target for __BuildControl__control22.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control23(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim mainPanel As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control24()
            __ctrl.Add(mainPanel)
        End Sub

        ''' <summary>
        ''' Postbacks from TestButton refresh all of MainPanel as one update target.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control22() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "TestButton"
            __BuildControl__control23(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control27() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "BaseColorPalettePanel"
            Return updated
        End Function

        ''' <summary>
        ''' Single target, so a change on the base color palette re-renders only its panel.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control26(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim palettePanel As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control27()
            __ctrl.Add(palettePanel)
        End Sub

        ''' <summary>
        ''' Links BaseColorPalette as the initiator to the panel added by __BuildControl__control26.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control25() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "BaseColorPalette"
            __BuildControl__control26(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control30() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "DefaultPasswordGenerator"
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control29(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim generator As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control30()
            __ctrl.Add(generator)
        End Sub

        ''' <summary>
        ''' Changing PreventPersonalGenerator refreshes DefaultPasswordGenerator, the only target
        ''' added by __BuildControl__control29.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control28() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "PreventPersonalGenerator"
            __BuildControl__control29(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control33() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "BackgroundColorPalettePanel"
            Return updated
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control32(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim palettePanel As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control33()
            __ctrl.Add(palettePanel)
        End Sub

        ''' <summary>
        ''' Links BackgroundColorPalette as the initiator to its panel, mirroring the base-palette
        ''' setting.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control31() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "BackgroundColorPalette"
            __BuildControl__control32(setting.UpdatedControls)
            Return setting
        End Function

        ''' <summary>
        ''' Update target for SaveButton, rendered Inline so that refreshing it does not add a block
        ''' wrapper around the button.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control36() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "SaveButton"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

        ''' <summary>
        ''' A separate target object for the same logo control as __BuildControl__control17, but
        ''' with Inline render mode. The two objects differ only in that mode.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control37() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updated As New Telerik.Web.UI.AjaxUpdatedControl()
            updated.ControlID = "PasswordstateLogo"
            updated.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updated
        End Function

    End Class

End Namespace
