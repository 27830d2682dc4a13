' STAND-IN for Telerik's RadEditor (see Core.vb): a text area holding the HTML content, which posts back.
Imports System.Collections.Specialized

Namespace Telerik.Web.UI

    Public Enum EditorNewLineModes
        Br
        P
        Div
    End Enum

    Public Enum EditorToolbarMode
        [Default]
        Floating
        PageTop
        ShowOnFocus
    End Enum

    <Flags>
    Public Enum EditorStripFormattingOptions
        None = 0
    End Enum

    <Flags>
    Public Enum EditModes
        Design = 1
        Html = 2
        Preview = 4
        All = 7
    End Enum

    <Flags>
    Public Enum EditorFilters
        None = 0
    End Enum

    Public Class EditorCssFile
        Public Property Value As String
    End Class

    Public Class EditorCssFileCollection
        Inherits Telerik.Web.StronglyTypedStateManagedCollection(Of EditorCssFile)
    End Class

    Public Class RadEditor
        Inherits RadWebControl
        Implements IPostBackDataHandler

        Public Property NewLineMode As EditorNewLineModes
        ''' <summary>
        ''' ToolsFile, ToolbarMode, EditModes, ContentFilters, StripFormattingOnPaste and CssFiles
        ''' are never read here, since the stub shows no toolbar or design view and keeps the posted
        ''' HTML without the real editor's filtering.
        ''' </summary>
        Public Property ToolsFile As String
        Public Property ToolbarMode As EditorToolbarMode
        Public Property StripFormattingOnPaste As EditorStripFormattingOptions
        Public Property EditModes As EditModes
        Public Property ContentFilters As EditorFilters
        Public ReadOnly Property CssFiles As New EditorCssFileCollection()

        Public Property Content As String
            Get
                Return If(CStr(ViewState("Content")), "")
            End Get
            Set(value As String)
                ViewState("Content") = value
            End Set
        End Property

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Textarea
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.WriteEncodedText(Content)
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted As String = postCollection(postDataKey)
            If posted Is Nothing OrElse posted = Content Then Return False
            Content = posted
            Return True
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

End Namespace
