' STAND-IN for Telerik's RadTabStrip, RadMultiPage and RadPageView (see Core.vb). The tabs are links that
' post back; the clicked tab becomes selected and selects its page view in the multi-page.
Imports System.Collections.Generic

Namespace Telerik.Web.UI

    Public Enum TabStripOrientation
        HorizontalTop
        HorizontalBottom
        VerticalLeft
        VerticalRight
    End Enum

    Public Class RadTab
        Public Property Text As String
        Public Property PageViewID As String
    End Class

    Public Class RadTabCollection
        Inherits List(Of RadTab)
    End Class

    Public Class RadTabStrip
        Inherits RadDataBoundControl
        Implements IPostBackEventHandler

        Public ReadOnly Property Tabs As New RadTabCollection()
        ''' <summary>
        ''' Orientation is stored but never read, so the tabs always render as the same list.
        ''' Telerik lays the tabs out vertically or below the content for the other values.
        ''' </summary>
        Public Property Orientation As TabStripOrientation
        Public Property MultiPageID As String
        Public Property CausesValidation As Boolean = True

        Public Property SelectedIndex As Integer
            Get
                Return If(ViewState("SelectedIndex") Is Nothing, -1, CInt(ViewState("SelectedIndex")))
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "RadTabStrip")
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.RenderBeginTag(HtmlTextWriterTag.Ul)
            For i As Integer = 0 To Tabs.Count - 1
                writer.AddAttribute(HtmlTextWriterAttribute.Class, If(i = SelectedIndex, "rtsLI rtsSelected", "rtsLI"))
                writer.RenderBeginTag(HtmlTextWriterTag.Li)
                writer.AddAttribute(HtmlTextWriterAttribute.Href, Page.ClientScript.GetPostBackClientHyperlink(Me, i.ToString()))
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rtsLink")
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                writer.WriteEncodedText(Tabs(i).Text)
                writer.RenderEndTag()
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
        End Sub

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Dim index As Integer
            If Not Integer.TryParse(eventArgument, index) OrElse index < 0 OrElse index >= Tabs.Count Then Return
            If CausesValidation Then Page.Validate()
            SelectedIndex = index
            Dim multiPage As RadMultiPage = TryCast(NamingContainer.FindControl(MultiPageID), RadMultiPage)
            If multiPage Is Nothing Then Return
            Dim views As List(Of RadPageView) = multiPage.PageViews
            Dim view As RadPageView = views.Find(Function(v) v.ID = Tabs(index).PageViewID)
            multiPage.SelectedIndex = If(view Is Nothing, index, views.IndexOf(view))
        End Sub
    End Class

    ''' <summary>Renders every page view, hiding all but the selected one, so all of them post their values.</summary>
    Public Class RadMultiPage
        Inherits RadWebControl

        Public Property SelectedIndex As Integer
            Get
                Return If(ViewState("SelectedIndex") Is Nothing, -1, CInt(ViewState("SelectedIndex")))
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Public ReadOnly Property PageViews As List(Of RadPageView)
            Get
                Dim views As New List(Of RadPageView)
                For Each child As Control In Controls
                    If TypeOf child Is RadPageView Then views.Add(DirectCast(child, RadPageView))
                Next
                Return views
            End Get
        End Property
    End Class

    Public Class RadPageView
        Inherits RadWebControl

        Public ReadOnly Property Selected As Boolean
            Get
                Dim multiPage As RadMultiPage = TryCast(Parent, RadMultiPage)
                Return multiPage Is Nothing OrElse multiPage.PageViews.IndexOf(Me) = multiPage.SelectedIndex
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, If(Selected, "rmpView rmpSelected", "rmpView"))
            If Not Selected Then writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
            MyBase.AddAttributesToRender(writer)
        End Sub
    End Class

End Namespace
