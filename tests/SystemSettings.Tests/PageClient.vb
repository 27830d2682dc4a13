' Each PostBack sends the whole current form as multipart data. It then replaces Document, Values
' and the attached files with those of the answer, so changes made with SetValue, SetChecked or
' AttachFile last for one post only. Setters return the client, so calls chain. Cookies are kept
' for the life of one client, and redirects are not followed. An answer other than 200 leaves the
' previous page's state in place, with only LastResponse updated. Tests open a new client to see
' what a fresh visit gets.
Imports System.Net.Http
Imports AngleSharp.Dom
Imports AngleSharp.Html.Dom
Imports AngleSharp.Html.Parser

''' <summary>
''' Drives the served page over HTTP the way a browser posts its form: it keeps the last page's form
''' values (inputs, checked boxes, selected options, text areas), lets a test change them, and posts
''' them back with an event target, as __doPostBack does.
''' </summary>
Public Class PageClient
    ''' <summary>
    ''' The SITE_URL environment variable overrides the local default address.
    ''' </summary>
    Public Shared ReadOnly Property SiteUrl As String = If(Environment.GetEnvironmentVariable("SITE_URL"), "http://127.0.0.1:8080")
    Public Const PagePath As String = "/admin/systemsettings/Default.aspx"

    Private ReadOnly _http As HttpClient
    Private ReadOnly _files As New Dictionary(Of String, Tuple(Of String, Byte()))
    Public Property Document As IHtmlDocument
    Public Property Values As List(Of KeyValuePair(Of String, String))
    Public Property LastResponse As HttpResponseMessage

    Public Sub New()
        ' With redirects off, a redirect stays in LastResponse instead of being followed. Cookies
        ' keep the session between Open and the later posts.
        _http = New HttpClient(New HttpClientHandler With {.AllowAutoRedirect = False, .UseCookies = True}) With {.BaseAddress = New Uri(SiteUrl)}
    End Sub

    Public Function Open() As PageClient
        Return Load(_http.GetAsync(PagePath).Result)
    End Function

    Private Function Load(response As HttpResponseMessage) As PageClient
        LastResponse = response
        Dim html As String = response.Content.ReadAsStringAsync().Result
        ' The body is read before this check, but Document, Values and attached files stay as they
        ' were.
        If response.StatusCode <> Net.HttpStatusCode.OK Then Return Me
        Document = New HtmlParser().ParseDocument(html)
        Values = New List(Of KeyValuePair(Of String, String))
        _files.Clear()
        ' Only named fields inside form1 are collected, matching what that form posts.
        For Each element As IElement In Document.QuerySelectorAll("#form1 input[name], #form1 select[name], #form1 textarea[name]")
            Dim name As String = element.GetAttribute("name")
            ' Disabled fields are skipped, as browsers do not post them.
            If element.HasAttribute("disabled") Then Continue For
            Select Case element.LocalName
                Case "input"
                    Dim type As String = If(element.GetAttribute("type"), "text").ToLowerInvariant()
                    ' File inputs go through AttachFile. Buttons post only when they are the one
                    ' clicked, so tests add them through PostBack's target or coordinate fields.
                    If type = "file" OrElse type = "button" OrElse type = "submit" OrElse type = "image" Then Continue For
                    If (type = "radio" OrElse type = "checkbox") AndAlso Not element.HasAttribute("checked") Then Continue For
                    ' A missing type counts as text. A checked box or radio button without a value
                    ' posts "on", as a browser does.
                    Values.Add(New KeyValuePair(Of String, String)(name, If(element.GetAttribute("value"), If(type = "checkbox" OrElse type = "radio", "on", ""))))
                Case "select"
                    ' Only the first of SelectedOptions is posted, and nothing when it is empty.
                    Dim selected As IHtmlOptionElement = DirectCast(element, IHtmlSelectElement).SelectedOptions.FirstOrDefault()
                    If selected IsNot Nothing Then Values.Add(New KeyValuePair(Of String, String)(name, selected.Value))
                Case "textarea"
                    Values.Add(New KeyValuePair(Of String, String)(name, element.TextContent))
            End Select
        Next
        Return Me
    End Function

    ''' <summary>The value the form would post for a control's name, or Nothing.</summary>
    Public Function Value(name As String) As String
        ' When a name occurs more than once, the first entry wins.
        Dim found = Values.Where(Function(v) v.Key = name).ToList()
        Return If(found.Count = 0, Nothing, found(0).Value)
    End Function

    Public Function AllValues(name As String) As List(Of String)
        Return Values.Where(Function(v) v.Key = name).Select(Function(v) v.Value).ToList()
    End Function

    Public Function SetValue(name As String, value As String) As PageClient
        ' Every entry of that name is removed first, so the name holds at most one value. Passing
        ' Nothing drops the field from the post.
        Values.RemoveAll(Function(v) v.Key = name)
        If value IsNot Nothing Then Values.Add(New KeyValuePair(Of String, String)(name, value))
        Return Me
    End Function

    ''' <summary>Ticks exactly these boxes of a check box list (named name$0, name$1, ...).</summary>
    Public Function SetChecked(listName As String, ParamArray indexes As Integer()) As PageClient
        ' Matches by prefix: SetChecked("Roles", 0, 2) removes every Roles$ entry and posts
        ' Roles$0=on and Roles$2=on.
        Values.RemoveAll(Function(v) v.Key.StartsWith(listName & "$"))
        For Each i As Integer In indexes
            Values.Add(New KeyValuePair(Of String, String)(listName & "$" & i, "on"))
        Next
        Return Me
    End Function

    Public Function AttachFile(name As String, fileName As String, content As Byte()) As PageClient
        ' One file per field name; a second call for the same name replaces the first.
        _files(name) = Tuple.Create(fileName, content)
        Return Me
    End Function

    Public Function PostBack(Optional eventTarget As String = "", Optional eventArgument As String = "") As PageClient
        ' An empty target posts the form without naming a control as the event source.
        SetValue("__EVENTTARGET", eventTarget)
        SetValue("__EVENTARGUMENT", eventArgument)
        Dim form As New MultipartFormDataContent()
        For Each pair In Values
            form.Add(New StringContent(pair.Value), pair.Key)
        Next
        For Each file In _files
            ' Each file is posted as a part with the field name and the file name given to
            ' AttachFile.
            form.Add(New ByteArrayContent(file.Value.Item2), file.Key, file.Value.Item1)
        Next
        Return Load(_http.PostAsync(PagePath, form).Result)
    End Function

    Public Function ById(id As String) As IElement
        ' Looks up the current Document, which is the last page answered with 200.
        Return Document.GetElementById(id)
    End Function
End Class
