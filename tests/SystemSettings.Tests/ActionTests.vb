' Drives the page's server-side buttons through PageClient, and each test opens a fresh page
' before posting the button it checks. Image buttons are clicked by posting coordinate fields,
' which ClickImage adds; key buttons must give a 32-digit lowercase hex key that differs between
' clicks. The email test runs a small SMTP listener on a free loopback port and points the page at
' it. After the listener stops, the test reuses that port to get a refused connection. Downloads
' are judged only by their status and Content-Disposition headers.
Imports System.Net
Imports System.Net.Sockets
Imports System.Text.RegularExpressions
Imports Xunit

''' <summary>The page's server actions: new keys, secret visibility, syslog date example, test email, downloads.</summary>
Public Class ActionTests

    ''' <summary>
    ''' ASP.NET sees an image button's click as the two posted fields name.x and name.y, not as
    ''' __EVENTTARGET, so PostBack is called with an empty target; any coordinates would do.
    ''' </summary>
    Private Shared Function ClickImage(page As PageClient, buttonName As String) As PageClient
        Return page.SetValue(buttonName & ".x", "3").SetValue(buttonName & ".y", "3").PostBack()
    End Function

    <Fact>
    Public Sub EachKeyButtonGivesANewKeyEveryClick()
        Dim page As PageClient = New PageClient().Open()
        ' Maps each key button to the text box it fills.
        Dim buttons As New Dictionary(Of String, String) From {
            {"GenerateNewKeyButton", "APIKey"}, {"GenerateNewHostsKeyButton", "HostsAPIKey"}, {"GenerateNewPGKeyButton", "PasswordGeneratorAPIKey"},
            {"GenerateNewReportingAPIKeyButton", "ReportingAPIKey"}, {"GenerateNewSelfDestructKeyButton", "SelfDestructEncryptionKey"}}
        For Each button In buttons
            ' Each PostBack reloads Values from the answer, so the second click posts the first
            ' key back and must still get a different one.
            Dim first As String = page.PostBack(button.Key).Value(button.Value)
            Dim second As String = page.PostBack(button.Key).Value(button.Value)
            Assert.Matches("^[0-9a-f]{32}$", first)
            Assert.NotEqual(first, second)
        Next
    End Sub

    <Fact>
    Public Sub VisibilityButtonsShowAndHideASecretWithoutLosingIt()
        Dim page As PageClient = New PageClient().Open()
        ' Each pair is an image button and the password box it toggles. The typed value must come
        ' back in the re-rendered box both after switching to text and after switching back.
        For Each pair In {Tuple.Create("ToggleDuoSecretKeyButton", "DuoSecretKey"), Tuple.Create("VisibilityButton", "ProxyPassword")}
            Assert.Equal("password", page.ById(pair.Item2).GetAttribute("type"))
            page.SetValue(pair.Item2, "hidden-" & pair.Item2)
            ClickImage(page, pair.Item1)
            Assert.Equal("text", page.ById(pair.Item2).GetAttribute("type"))
            Assert.Equal("hidden-" & pair.Item2, page.Value(pair.Item2))
            ClickImage(page, pair.Item1)
            Assert.Equal("password", page.ById(pair.Item2).GetAttribute("type"))
            Assert.Equal("hidden-" & pair.Item2, page.Value(pair.Item2))
        Next
    End Sub

    <Fact>
    Public Sub SyslogExampleShowsTodayInTheTypedFormatOrSaysTheFormatIsInvalid()
        Dim page As PageClient = New PageClient().Open()
        ClickImage(page.SetValue("SyslogDateFormat", "yyyy-MM-dd"), "SyslogFormatButton")
        Assert.Equal(DateTime.Now.ToString("yyyy-MM-dd"), page.ById("SysLogDateExample").TextContent)
        ' A lone % is not a valid custom format in .NET, so DateTime.ToString throws a
        ' FormatException. The page is expected to report the format as not valid instead of
        ' failing.
        ClickImage(page.SetValue("SyslogDateFormat", "%"), "SyslogFormatButton")
        Assert.Contains("not valid", page.ById("SysLogDateExample").TextContent)
    End Sub

    ''' <summary>A one-message SMTP listener on 127.0.0.1 that records the sender the client gives.</summary>
    Private Shared Function ListenForOneMessage(listener As TcpListener) As Task(Of String)
        Return Task.Run(Function()
                            Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream(),
                                  reader As New IO.StreamReader(stream), writer As New IO.StreamWriter(stream) With {.AutoFlush = True, .NewLine = vbCrLf}
                                Dim sender As String = Nothing
                                writer.WriteLine("220 test SMTP")
                                Do
                                    Dim line As String = reader.ReadLine()
                                    If line Is Nothing Then Exit Do
                                    ' Uppercased only for matching; the sender is taken from the
                                    ' original line, so its case is kept.
                                    Dim command As String = line.ToUpperInvariant()
                                    If command.StartsWith("EHLO") OrElse command.StartsWith("HELO") Then
                                        writer.WriteLine("250 test")
                                    ElseIf command.StartsWith("MAIL FROM:") Then
                                        sender = Regex.Match(line, "<([^>]*)>").Groups(1).Value
                                        writer.WriteLine("250 OK")
                                    ElseIf command.StartsWith("RCPT TO:") Then
                                        writer.WriteLine("250 OK")
                                    ElseIf command = "DATA" Then
                                        writer.WriteLine("354 go on")
                                        ' The message body ends at a line holding only a dot. A
                                        ' Nothing line means the client closed the connection,
                                        ' which ends the wait instead of looping forever.
                                        Do
                                            line = reader.ReadLine()
                                        Loop Until line Is Nothing OrElse line = "."
                                        writer.WriteLine("250 queued")
                                    ElseIf command = "QUIT" Then
                                        writer.WriteLine("221 bye")
                                        Exit Do
                                    Else
                                        writer.WriteLine("250 OK")
                                    End If
                                Loop
                                Return sender
                            End Using
                        End Function)
    End Function

    <Fact>
    Public Sub TestEmailReachesTheServerOrSaysWhyItFailed()
        ' Port 0 lets the system choose a free port, which is read back from LocalEndpoint once
        ' the listener has started.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = DirectCast(listener.LocalEndpoint, IPEndPoint).Port
        Try
            Dim received As Task(Of String) = ListenForOneMessage(listener)
            Dim page As PageClient = New PageClient().Open()
            page.SetValue("EmailServer", "127.0.0.1").SetValue("PortNumber", port.ToString()).SetValue("MB_SMTPAddress", "admin@example.test").PostBack("TestButton")
            ' The wait is bounded, so a send that never finishes fails the test instead of hanging
            ' it.
            Assert.True(received.Wait(TimeSpan.FromSeconds(30)))
            Assert.Equal("admin@example.test", received.Result)
            Assert.Contains("was sent", page.Document.QuerySelector(".statusMessage").TextContent)
        Finally
            listener.Stop()
        End Try

        ' Nothing listens on the port any more, so this send should fail, and the page must report
        ' that it could not be sent.
        Dim refused As PageClient = New PageClient().Open()
        refused.SetValue("EmailServer", "127.0.0.1").SetValue("PortNumber", port.ToString()).SetValue("MB_SMTPAddress", "admin@example.test").PostBack("TestButton")
        Assert.Contains("could not be sent", refused.Document.QuerySelector(".statusMessage").TextContent)
        ' With the server name blank, the message is expected to name the Email Server field.
        refused.SetValue("EmailServer", "").PostBack("TestButton")
        Assert.Contains("Email Server", refused.Document.QuerySelector(".statusMessage").TextContent)
    End Sub

    <Fact>
    Public Sub SelfDestructDownloadsArriveAsNamedFiles()
        For Each button In {"SelfDestructManualButton", "DownloadSelfDestructButton"}
            ' A download also answers 200, so Load parses the file as if it were the page. A new
            ' client for each button keeps the second post from being built on that text.
            Dim page As PageClient = New PageClient().Open().PostBack(button)
            Assert.Equal(HttpStatusCode.OK, page.LastResponse.StatusCode)
            Assert.Equal("attachment", page.LastResponse.Content.Headers.ContentDisposition.DispositionType)
            Assert.EndsWith(".txt", page.LastResponse.Content.Headers.ContentDisposition.FileName)
        Next
    End Sub

End Class
