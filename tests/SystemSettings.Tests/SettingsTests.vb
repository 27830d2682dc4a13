' Drives the served page through save and reload. Values set on one client must reappear on a new
' client, invalid input must leave the store file unchanged, and Save and Close must store and
' then redirect. The base class restores the store file on dispose, so saves do not leak between
' tests.
Imports System.IO
Imports Xunit

''' <summary>Load and save through the served page.</summary>
Public Class SettingsTests
    Inherits StoreTestBase

    <Fact>
    Public Sub SavedSettingsShowWhenThePageOpensAnew()
        Dim page As PageClient = New PageClient().Open()
        page.SetValue("ADSyncAutoAddUsers", "True") _
            .SetChecked("CreatePLParentAccess", 1) _
            .SetValue("MobileAuthenticationOption", "19") _
            .SetValue("InactivityTimeout", "45") _
            .SetValue("AllowedIPRanges", "10.0.0.1-10.0.0.9" & vbLf & "127.0.0.1") _
            .SetValue("HiddenUsageTrackingCode", "Write-Host 'tracked'") _
            .SetValue("ProxyPassword", "s3cret")
        ' The option is picked by its visible text; the raw store check below expects 3584, which
        ' is 3.5 × 1024, so the stored size is in kilobytes.
        Dim threeAndAHalfMegabytes = page.Document.QuerySelectorAll("#MaxReportSize option").First(Function(o) o.TextContent.Trim() = "3.5 MB")
        page.SetValue("MaxReportSize", threeAndAHalfMegabytes.GetAttribute("value"))
        page.PostBack("SaveButton")
        Assert.Contains("saved", page.Document.QuerySelector(".statusMessage")?.TextContent)

        Dim fresh As PageClient = New PageClient().Open()
        Assert.Equal("True", fresh.Value("ADSyncAutoAddUsers"))
        ' Ticking item 1 of the checkbox list posts a "$1" field; item 0 stays unticked and reads
        ' as null.
        Assert.Equal({"True"}, fresh.AllValues("CreatePLParentAccess$1"))
        Assert.Null(fresh.Value("CreatePLParentAccess$0"))
        Assert.Equal("19", fresh.Value("MobileAuthenticationOption"))
        Assert.Equal("45", fresh.Value("InactivityTimeout"))
        ' Carriage returns are stripped because the text area may render the line break as CRLF
        ' while the input used a bare LF.
        Assert.Equal("10.0.0.1-10.0.0.9" & vbLf & "127.0.0.1", fresh.Value("AllowedIPRanges").Replace(vbCr, ""))
        Assert.Equal("Write-Host 'tracked'", fresh.Value("HiddenUsageTrackingCode"))
        Assert.Equal("s3cret", fresh.Value("ProxyPassword"))
        Assert.Contains("<Setting name=""MaxReportSize"">3584</Setting>", File.ReadAllText(StoreFile))
    End Sub

    <Fact>
    Public Sub InvalidValuesAreRefusedAndNothingIsStored()
        Dim page As PageClient = New PageClient().Open()
        ' The valid auto-add change is mixed with the bad fields, so an unchanged store shows that
        ' a failed save rejects the whole set.
        page.SetValue("InactivityTimeout", "").SetValue("BruteForceAttempts", "abc").SetValue("ADSyncAutoAddUsers", "True")
        page.PostBack("SaveButton")

        Dim summary As String = page.ById("ValidationSummary1").TextContent
        Assert.Contains("Inactivity Time Out is a required field", summary)
        Assert.Null(page.Document.QuerySelector(".statusMessage"))
        Assert.Equal(SavedStore, File.ReadAllText(StoreFile))
    End Sub

    <Fact>
    Public Sub SaveAndCloseStoresAndLeavesThePage()
        Dim page As PageClient = New PageClient().Open()
        page.SetValue("SecurityGroupSyncPause", "3").PostBack("SaveCloseButton")
        ' The response is a redirect with no page to inspect, so a new client checks that the
        ' value was stored.
        Assert.Equal(Net.HttpStatusCode.Redirect, page.LastResponse.StatusCode)
        Assert.EndsWith("/admin/", page.LastResponse.Headers.Location.ToString())
        Assert.Equal("3", New PageClient().Open().Value("SecurityGroupSyncPause"))
    End Sub

End Class
