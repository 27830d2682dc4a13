' STAND-IN for the commercial Telerik.Web.UI control suite, which no package registry here serves.
' It holds only the types and members the System Settings page uses. Each control renders plain HTML
' and takes part in postbacks like a standard WebControl; client event handlers named on a control are
' called with a small sender/args object. It is not the vendor's code and does not copy its behaviour
' beyond what the page needs.
Imports System.Collections.Generic

Namespace Telerik.Web
    ''' <summary>A plain list of state items, as the page's builders add editor CSS files to it.</summary>
    Public Class StronglyTypedStateManagedCollection(Of T)
        Inherits List(Of T)
    End Class
End Namespace

Namespace Telerik.Web.UI

    Public Enum RenderMode
        Classic
        Lightweight
        Native
    End Enum

    ''' <summary>Base of the stand-in controls: a WebControl with a skin name, rendered as a div unless it says otherwise.</summary>
    Public Class RadWebControl
        Inherits WebControl

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        Public Property Skin As String
            Get
                Return CStr(ViewState("Skin"))
            End Get
            Set(value As String)
                ViewState("Skin") = value
            End Set
        End Property

        Public Property RenderMode As RenderMode

        ''' <summary>Writes a script line that registers this control's client object for $find.</summary>
        Protected Sub RenderClientObject(writer As HtmlTextWriter, members As String)
            writer.Write("<script type=""text/javascript"">$telerikStub.register('" & ClientID & "', {" & members & "});</script>")
        End Sub

        ''' <summary>Script that calls the page function named by a client event property, if any.</summary>
        Protected Shared Function ClientEventCall(handlerName As String, sender As String, args As String) As String
            If String.IsNullOrEmpty(handlerName) Then Return ""
            Return "if (typeof window['" & handlerName & "'] === 'function') window['" & handlerName & "'](" & sender & ", " & args & ");"
        End Function
    End Class

    Public Class RadDataBoundControl
        Inherits RadWebControl
    End Class

    ''' <summary>Renders the stand-in's small client runtime: $get, $find and the client object registry.</summary>
    Public Class RadScriptManager
        Inherits Control

        Public Property AsyncPostBackTimeout As Integer

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            writer.Write("<script type=""text/javascript"">" &
                "var $telerikStub = { objects: {}, register: function (id, o) { o.get_id = function () { return id; }; o.get_element = function () { return document.getElementById(id); }; this.objects[id] = o; } };" &
                "window.$get = window.$get || function (id) { return document.getElementById(id); };" &
                "window.$find = function (id) { return $telerikStub.objects[id] || null; };" &
                "</script>")
        End Sub
    End Class

    ''' <summary>Holds markup and code blocks; renders them in place.</summary>
    Public Class RadCodeBlock
        Inherits Control
    End Class

    Public Class RadScriptBlock
        Inherits Control
    End Class

    ''' <summary>An AJAX panel is a plain div here; its contents post back with the page.</summary>
    Public Class RadAjaxPanel
        Inherits RadWebControl
    End Class

    Public Class AjaxUpdatedControl
        Public Property ControlID As String
        Public Property UpdatePanelRenderMode As UpdatePanelRenderMode
    End Class

    Public Class AjaxUpdatedControlsCollection
        Inherits List(Of AjaxUpdatedControl)
    End Class

    Public Class AjaxSetting
        Public Property AjaxControlID As String
        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection()
    End Class

    Public Class AjaxSettingsCollection
        Inherits List(Of AjaxSetting)
    End Class

    Public Class AjaxRequestEventArgs
        Inherits EventArgs

        Public Sub New(argument As String)
            Me.Argument = argument
        End Sub

        Public ReadOnly Property Argument As String
    End Class

    Public Delegate Sub AjaxRequestDelegate(sender As Object, e As AjaxRequestEventArgs)

    ''' <summary>
    ''' The AJAX manager's client object has ajaxRequest(argument), which here makes a normal postback that
    ''' raises the server's AjaxRequest event. Its settings are kept; every postback updates the whole page.
    ''' </summary>
    Public Class RadAjaxManager
        Inherits RadWebControl
        Implements IPostBackEventHandler

        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection()

        Public Event AjaxRequest As AjaxRequestDelegate

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Page.ClientScript.GetPostBackEventReference(Me, "")
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            RenderClientObject(writer, "ajaxRequest: function (arg) { __doPostBack('" & UniqueID & "', arg); }")
        End Sub

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            RaiseEvent AjaxRequest(Me, New AjaxRequestEventArgs(eventArgument))
        End Sub
    End Class

    ''' <summary>A button: calls its OnClientClicked handler, then (AutoPostBack) posts back and raises Click.</summary>
    Public Class RadButton
        Inherits RadWebControl
        Implements IPostBackEventHandler

        Public Property Text As String
            Get
                Return CStr(ViewState("Text"))
            End Get
            Set(value As String)
                ViewState("Text") = value
            End Set
        End Property

        Public Property OnClientClicked As String
        Public Property CausesValidation As Boolean = True
        Public Property AutoPostBack As Boolean = True
        Public Property ValidationGroup As String = ""

        Public Event Click As EventHandler

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Input
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "button")
            writer.AddAttribute(HtmlTextWriterAttribute.Value, Text)
            Dim script As String = "var args = { _c: false, set_cancel: function (c) { this._c = c; }, get_cancel: function () { return this._c; } };" &
                ClientEventCall(OnClientClicked, "$find('" & ClientID & "')", "args")
            If AutoPostBack AndAlso Page IsNot Nothing Then
                script &= "if (!args.get_cancel()) { " & Page.ClientScript.GetPostBackEventReference(
                    New PostBackOptions(Me, "", Nothing, False, True, False, True, CausesValidation, ValidationGroup)) & "; }"
            End If
            writer.AddAttribute(HtmlTextWriterAttribute.Onclick, script)
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            MyBase.Render(writer)
            RenderClientObject(writer, "")
        End Sub

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            If CausesValidation Then Page.Validate(ValidationGroup)
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace
