' Builds the control tree for the system settings admin page. FrameworkInitialize sets the string
' resource pointer and then calls __BuildControlTree. That method adds the opening literal, the
' head, another literal, the form and the closing markup to the page in document order through
' IParserAccessor. The form builder places the script manager, AJAX manager, script block and main
' panel between literal fragments in the same way. A separate factory class creates page instances
' through a shared method.
Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim formControl As New HtmlForm()
        ' The form1 field is assigned before any children are added, so page code that reads form1
        ' sees the same instance that gets filled here.
        form1 = formControl
        formControl.ID = "form1"
        Dim control8 As LiteralControl = __BuildControl__control8()
        Dim scriptManager As RadScriptManager
        Dim control9 As LiteralControl
        Dim ajaxManager As RadAjaxManager
        Dim control46 As LiteralControl
        Dim scriptBlock As RadScriptBlock
        Dim control47 As LiteralControl
        Dim mainPanelControl As RadAjaxPanel
        Dim control1267 As LiteralControl
        Dim parser As IParserAccessor = formControl
        ' Children render in the order they are added, so the script manager has to come before
        ' the AJAX manager, the script block and the panel that follow it in the markup.
        ' Reordering these calls also reorders the rendered HTML.
        parser.AddParsedSubObject(control8)
        scriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        control9 = __BuildControl__control9()
        parser.AddParsedSubObject(control9)
        ajaxManager = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        control46 = __BuildControl__control46()
        parser.AddParsedSubObject(control46)
        scriptBlock = __BuildControlRadScriptBlock1()
        parser.AddParsedSubObject(scriptBlock)
        control47 = __BuildControl__control47()
        parser.AddParsedSubObject(control47)
        mainPanelControl = __BuildControlMainPanel()
        parser.AddParsedSubObject(mainPanelControl)
        control1267 = __BuildControl__control1267()
        parser.AddParsedSubObject(control1267)
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = formControl
        traceData(1) = Nothing
        traceData(2) = 19019
        traceData(3) = 253961
        traceData(4) = False
        ' Hands the page a five-slot record: the built control, Nothing, two integers and a
        ' Boolean flag.
        page.__PageInspector_SetTraceData(traceData)
        Return formControl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1268() As LiteralControl
        ' This builder is added last in __BuildControlTree, which is what makes the closing body
        ' and html tags come after the form.
        Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 272980
        traceData(3) = 18
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As admin_systemsettings_default_aspx)
        ' View state encryption is set before any controls are built, so it covers every control
        ' added below.
        __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
        ' Any culture chosen by InitializeCulture is already in effect when the child controls are
        ' created.
        InitializeCulture()
        Dim control2 As LiteralControl = __BuildControl__control2()
        Dim head As HtmlHead
        Dim control7 As LiteralControl
        Dim formControl As HtmlForm
        Dim control1268 As LiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(control2)
        head = __BuildControlHead1()
        parser.AddParsedSubObject(head)
        control7 = __BuildControl__control7()
        parser.AddParsedSubObject(control7)
        formControl = __BuildControlform1()
        parser.AddParsedSubObject(formControl)
        control1268 = __BuildControl__control1268()
        parser.AddParsedSubObject(control1268)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        ' Request validation is switched off only after the whole tree and its file dependencies
        ' are in place.
        Me.ValidateRequestMode = Global.System.Web.UI.ValidateRequestMode.Disabled
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' Returns a fixed value rather than one computed at run time.
        Return -975903846
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace

Namespace __ASP
Friend Class FastObjectFactory_app_web_default_aspx_f64bbc39

    ''' <summary>
    ''' The constructor is private, so this class is used only through its shared method.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Each call returns a fresh page object, so requests share no page state through this factory.
    ''' </summary>
    Public Shared Function Create_ASP_admin_systemsettings_default_aspx() As Object
        Return New Global.ASP.admin_systemsettings_default_aspx()
    End Function
End Class
End Namespace
