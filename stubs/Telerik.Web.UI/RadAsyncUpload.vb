' STAND-IN for Telerik's RadAsyncUpload (see Core.vb): a file input. Choosing a file calls the page's
' OnClientFileSelected, then OnClientFileUploaded (or OnClientFileUploadFailed for a file type that is not
' allowed); the file itself travels with the next postback of the form, when an allowed file is saved into
' TargetFolder.
Imports System.Collections.Generic
Imports System.IO

Namespace Telerik.Web.UI

    Public Class AsyncUploadStrings
        Public Property [Select] As String = "Select"
        Public Property Remove As String = "Remove"
    End Class

    Public Class UploadedFile
        Private ReadOnly _posted As HttpPostedFile

        Friend Sub New(posted As HttpPostedFile)
            _posted = posted
        End Sub

        Public Function GetName() As String
            Return Path.GetFileName(_posted.FileName.Replace("\"c, "/"c))
        End Function

        Public Sub SaveAs(fileName As String)
            _posted.SaveAs(fileName)
        End Sub
    End Class

    Public Class RadAsyncUpload
        Inherits RadWebControl

        ''' <summary>
        ''' TemporaryFileExpiration is never read in this stub, while the real control uses it to
        ''' expire the files it holds in its temporary folder.
        ''' </summary>
        Public Property TemporaryFileExpiration As TimeSpan
        Public Property TargetFolder As String
        ''' <summary>
        ''' MaxFileInputsCount is ignored here, and the stub always renders exactly one file input,
        ''' while the real control limits how many file inputs it offers.
        ''' </summary>
        Public Property MaxFileInputsCount As Integer
        Public Property AllowedFileExtensions As String() = New String() {}
        Public Property OnClientFileSelected As String
        Public Property OnClientFileUploaded As String
        Public Property OnClientFileUploadFailed As String
        Public Property OnClientFileUploadRemoved As String
        Public ReadOnly Property Localization As New AsyncUploadStrings()

        ''' <summary>The files of this postback that were refused for their type.</summary>
        Public ReadOnly Property InvalidFiles As New List(Of UploadedFile)

        Private Function IsAllowed(fileName As String) As Boolean
            If AllowedFileExtensions.Length = 0 Then Return True
            Return Array.Exists(AllowedFileExtensions, Function(ext) String.Equals(ext, Path.GetExtension(fileName), StringComparison.OrdinalIgnoreCase))
        End Function

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If Page.Form IsNot Nothing Then Page.Form.Enctype = "multipart/form-data"
        End Sub

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Span
            End Get
        End Property

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim sender As String = "$find('" & ClientID & "')"
            Dim allowed As String = "[" & String.Join(",", Array.ConvertAll(AllowedFileExtensions, Function(x) "'" & x.ToLowerInvariant() & "'")) & "]"
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "file")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID & "file0")
            writer.AddAttribute(HtmlTextWriterAttribute.Title, Localization.Select)
            If AllowedFileExtensions.Length > 0 Then writer.AddAttribute("accept", String.Join(",", AllowedFileExtensions))
            ' OnClientFileUploaded fires here right after selection, before anything reaches the
            ' server, while the real control calls it only after its asynchronous upload has
            ' finished.
            writer.AddAttribute(HtmlTextWriterAttribute.Onchange,
                "var name = this.value.replace(/^.*[\\\/]/, ''); if (!name) return; " &
                "var args = { get_fileName: function () { return name; }, get_message: function () { return 'The file type of ' + name + ' is not allowed.'; } }; " &
                ClientEventCall(OnClientFileSelected, sender, "args") &
                "var ext = name.lastIndexOf('.') < 0 ? '' : name.substring(name.lastIndexOf('.')).toLowerCase(); var allowed = " & allowed & "; " &
                "if (allowed.length && allowed.indexOf(ext) < 0) { this.value = ''; " & ClientEventCall(OnClientFileUploadFailed, sender, "args") & " return; } " &
                ClientEventCall(OnClientFileUploaded, sender, "args"))
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
            writer.Write(" ")
            writer.AddAttribute(HtmlTextWriterAttribute.Href, "javascript:void(0)")
            writer.AddAttribute(HtmlTextWriterAttribute.Onclick,
                "var input = document.getElementById('" & ClientID & "file0'); var name = input.value.replace(/^.*[\\\/]/, ''); input.value = ''; " &
                ClientEventCall(OnClientFileUploadRemoved, sender, "{ get_fileName: function () { return name; } }"))
            writer.RenderBeginTag(HtmlTextWriterTag.A)
            writer.WriteEncodedText(Localization.Remove)
            writer.RenderEndTag()
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            MyBase.Render(writer)
            RenderClientObject(writer, "")
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Not Page.IsPostBack Then Return
            Dim posted As HttpPostedFile = Page.Request.Files(UniqueID)
            If posted Is Nothing OrElse posted.ContentLength = 0 OrElse String.IsNullOrEmpty(posted.FileName) Then Return
            Dim file As New UploadedFile(posted)
            If Not IsAllowed(file.GetName()) Then
                InvalidFiles.Add(file)
                Return
            End If
            If Not String.IsNullOrEmpty(TargetFolder) Then
                Dim folder As String = Page.Server.MapPath(TargetFolder)
                Directory.CreateDirectory(folder)
                file.SaveAs(Path.Combine(folder, file.GetName()))
            End If
        End Sub
    End Class

End Namespace
