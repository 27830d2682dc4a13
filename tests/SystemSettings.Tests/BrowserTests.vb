Imports System.IO
Imports OpenQA.Selenium
Imports OpenQA.Selenium.Chrome
Imports Xunit

''' <summary>
''' Loads the served page in headless Chromium and drives the page's own client script: the head script
''' (the page's string resource), the files it links and the stand-in controls' client objects.
''' </summary>
Public Class BrowserTests
    Inherits StoreTestBase

    <Fact>
    Public Sub PageScriptRunsWithoutErrorsAndDrivesTheForm()
        Dim profile As String = Path.Combine(Path.GetTempPath(), "chromium-" & Guid.NewGuid().ToString("N"))
        Dim service As ChromeDriverService = ChromeDriverService.CreateDefaultService("/usr/bin", "chromedriver")
        service.HideCommandPromptWindow = True
        Dim options As New ChromeOptions With {.BinaryLocation = "/usr/bin/chromium"}
        options.AddArguments("--headless", "--no-sandbox", "--disable-gpu", "--disable-dev-shm-usage",
                             "--disable-background-networking", "--disable-component-update", "--disable-sync",
                             "--no-first-run", "--user-data-dir=" & profile)
        options.SetLoggingPreference(LogType.Browser, LogLevel.All)
        Dim driver As New ChromeDriver(service, options, TimeSpan.FromSeconds(60))
        Try
            driver.Navigate().GoToUrl(PageClient.SiteUrl & PageClient.PagePath)
            Dim js As IJavaScriptExecutor = driver
            Dim run = Function(script As String, args As Object()) js.ExecuteScript(script, args)
            Dim eval = Function(expression As String) js.ExecuteScript("return " & expression & ";")
            ' Elements on tabs that are not shown are clicked from script, as the user would after opening the tab.
            Dim click = Sub(id As String) run("document.getElementById(arguments[0]).click();", New Object() {id})
            Dim display = Function(id As String) CStr(run("return $('#' + arguments[0]).css('display');", New Object() {id}))

            ' Loaded without a script error or a missing file; the linked libraries and the images are there.
            Dim severe = driver.Manage().Logs.GetLog(LogType.Browser).Where(Function(e) e.Level = LogLevel.Severe).Select(Function(e) e.Message).ToList()
            Assert.True(severe.Count = 0, String.Join(Environment.NewLine, severe))
            Assert.Equal(True, eval("typeof jQuery === 'function' && typeof ace === 'object' && typeof checkPageValid === 'function'"))
            Assert.Equal(0L, eval("$('img').filter(function () { return this.getAttribute('src') && (!this.complete || this.naturalWidth === 0); }).length"))
            Assert.Equal(True, eval("ace.edit('editor').session.getMode().$id === 'ace/mode/powershell'"))
            ' Every function the page's markup calls is defined.
            Dim handlers As String = "checkPageValid mobileAccessClicked showHideAccountSettings showHidePasswordsOptions TestEmailSettings " &
                "DownloadSelfDestructInstructions DownloadSelfDestructInstaller onFileSelected onUploadFailed onFileUploaded1 onFileUploaded2 " &
                "onFileUploaded3 onFileUploaded4 OnFileUploadRemoved1 OnFileUploadRemoved2 OnFileUploadRemoved3 OnFileUploadRemoved4 " &
                "restoreButton1Pressed restoreButton2Pressed restoreButton3Pressed clearBackgrounButtonPressed imageNavigate setRadVal"
            Assert.Equal("", CStr(run("return arguments[0].split(' ').filter(function (n) { return typeof window[n] !== 'function'; }).join(' ');", New Object() {handlers})))

            ' As the site ships, the page passes its own validation: a new key and Save go through at once, with no message box.
            ' (A postback from script is not waited for: the check polls until the new page answers it.)
            Dim waitFor = Function(expression As String)
                              For i As Integer = 1 To 50
                                  If CBool(eval(expression)) Then Exit For
                                  Threading.Thread.Sleep(200)
                              Next
                              Return eval(expression)
                          End Function
            click("GenerateNewKeyButton")
            Assert.Equal(True, waitFor("/^[0-9a-f]{32}$/.test($('#APIKey').val())"))
            click("SaveButton")
            Assert.Equal(True, waitFor("/saved/.test($('.statusMessage').text())"))

            ' Mobile access No: the default permission is set to No and disabled; Yes enables it again.
            click("MobileAccessEnabled_1")
            Assert.Equal(True, eval("$('#MobileAccessPermissionsDefault_1').prop('checked')"))
            Assert.Equal(True, eval("$('#MobileAccessPermissionsDefault_0').prop('disabled') && $('#MobileAccessPermissionsDefault_1').prop('disabled')"))
            click("MobileAccessEnabled_0")
            Assert.Equal(False, eval("$('#MobileAccessPermissionsDefault input').is(':disabled')"))

            ' The mailbox settings show only while a mailbox sends the emails.
            click("UseMailboxtoSend_0")
            Assert.NotEqual("none", display("MailboxSettings"))
            click("UseMailboxtoSend_1")
            Assert.Equal("none", display("MailboxSettings"))

            ' Each hide-passwords option shows its own block.
            Dim blocks As String() = {"HP_SetTime", "HP_Complexity", "HP_Length"}
            For i As Integer = 2 To 0 Step -1
                click("HidePasswordsRadioButton_" & i)
                For b As Integer = 0 To blocks.Length - 1
                    Assert.Equal(If(b = i, "block", "none"), display(blocks(b)))
                Next
            Next

            ' Clicking a gallery image stores its index.
            run("$('#RadImageGallery1 img.rigThumbnail')[2].click();", New Object() {})
            Assert.Equal("2", CStr(eval("document.getElementById('BrandingImageIndex').value")))
            ' ... and the stored index selects the image again on load.
            Assert.Equal(1L, eval("(document.getElementById('BrandingImageIndex').value = '1', initBackgroundGallery(), $find('RadImageGallery1').get_currentItemIndex())"))

            ' An empty required field: Save shows the validation summary (a message box on this page) and posts nothing.
            run("window.notReloaded = true; document.getElementById('InactivityTimeout').value = '';", New Object() {})
            driver.FindElement(By.Id("SaveButton")).Click()
            Dim summary As IAlert = driver.SwitchTo().Alert()
            Assert.Contains("Inactivity Time Out is a required field", summary.Text)
            summary.Accept()
            Threading.Thread.Sleep(1000)
            Assert.Equal(True, eval("window.notReloaded === true"))
        Finally
            driver.Quit()
            Try
                Directory.Delete(profile, True)
            Catch ex As IOException
            End Try
        End Try
    End Sub

End Class
