' STAND-IN for Telerik's RadImageGallery (see Core.vb): thumbnails of the image files in ImagesFolderPath,
' in name order. Clicking one selects it and calls ClientSettings.ClientEvents.OnNavigating with
' args.get_itemIndex().
Imports System.IO

Namespace Telerik.Web.UI

    Public Enum ImageGalleryDisplayAreaMode
        Image
        Thumbnails
        LightBox
    End Enum

    Public Class ImageGalleryImageAreaSettings
        Public Property ShowNextPrevImageButtons As Boolean = True
        Public Property Height As Unit
    End Class

    Public Class ImageGalleryClientEvents
        Public Property OnNavigating As String
    End Class

    Public Class ImageGalleryClientSettings
        Public ReadOnly Property ClientEvents As New ImageGalleryClientEvents()
    End Class

    Public Class RadImageGallery
        Inherits RadDataBoundControl

        Private Shared ReadOnly ImageExtensions As String() = {".png", ".gif", ".jpg", ".jpeg", ".bmp"}

        Public Property DisplayAreaMode As ImageGalleryDisplayAreaMode
        Public Property ImagesFolderPath As String
        Public ReadOnly Property ImageAreaSettings As New ImageGalleryImageAreaSettings()
        Public ReadOnly Property ClientSettings As New ImageGalleryClientSettings()

        ''' <summary>The site paths of the gallery's images, in the order they are shown.</summary>
        Public Function ImageUrls() As String()
            Dim folder As String = Page.Server.MapPath(ImagesFolderPath)
            If Not Directory.Exists(folder) Then Return New String() {}
            Dim names As String() = Array.FindAll(Directory.GetFiles(folder),
                Function(f) Array.IndexOf(ImageExtensions, Path.GetExtension(f).ToLowerInvariant()) >= 0)
            names = Array.ConvertAll(names, Function(f) Path.GetFileName(f))
            Array.Sort(names, StringComparer.OrdinalIgnoreCase)
            Return Array.ConvertAll(names, Function(n) VirtualPathUtility.AppendTrailingSlash(ImagesFolderPath) & n)
        End Function

        ''' <summary>
        ''' Only a row of thumbnails is drawn, whatever DisplayAreaMode and ImageAreaSettings hold,
        ''' so there is no large image area and no next or previous buttons. Telerik's gallery, in
        ''' Image mode, shows the selected image in an image area above its thumbnails.
        ''' </summary>
        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim urls As String() = ImageUrls()
            For i As Integer = 0 To urls.Length - 1
                writer.AddAttribute(HtmlTextWriterAttribute.Src, ResolveUrl(urls(i)))
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rigThumbnail")
                writer.AddAttribute("data-index", i.ToString())
                writer.AddStyleAttribute("width", "100px")
                writer.AddStyleAttribute("margin", "3px")
                writer.AddStyleAttribute("border", "3px solid transparent")
                writer.AddStyleAttribute("cursor", "pointer")
                writer.AddAttribute(HtmlTextWriterAttribute.Onclick, "$find('" & ClientID & "').navigateTo(" & i & ");")
                writer.RenderBeginTag(HtmlTextWriterTag.Img)
                writer.RenderEndTag()
            Next
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            MyBase.Render(writer)
            RenderClientObject(writer,
                "_index: -1, get_currentItemIndex: function () { return this._index; }, " &
                "navigateTo: function (index) { var args = { get_itemIndex: function () { return index; } }; " &
                ClientEventCall(ClientSettings.ClientEvents.OnNavigating, "this", "args") &
                "this._index = index; var t = this.get_element().querySelectorAll('.rigThumbnail'); " &
                "for (var i = 0; i < t.length; i++) t[i].style.borderColor = (i === index ? '#0080af' : 'transparent'); }")
        End Sub
    End Class

End Namespace
