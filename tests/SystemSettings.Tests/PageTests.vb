' Opens the settings page and checks that it renders twenty tabs, each with its own view. It then
' switches tabs by a postback from the tab strip, checks that the selection markers move to the
' chosen tab and view, and checks that values typed before the switch come back unchanged.
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class PageTests

    <Fact>
    Public Sub PageOpensWithItsTabsAndKeepsTypedValuesWhenATabSwitches()
        Dim page As PageClient = New PageClient().Open()
        Assert.Equal(Net.HttpStatusCode.OK, page.LastResponse.StatusCode)
        Dim tabs = page.Document.QuerySelectorAll("#RadTabStrip1 a.rtsLink")
        Assert.Equal(20, tabs.Length)
        Assert.Equal("Active Directory Options", tabs(0).TextContent)
        Assert.Equal(20, page.Document.QuerySelectorAll("#RadMultiPage1 > div.rmpView").Length)
        Assert.NotNull(page.ById("InactivityTimeout"))
        Assert.NotNull(page.ById("MobileAuthenticationOption"))

        page.SetValue("SecurityGroupSyncPause", "7").SetValue("MobileAuthenticationOption", "19")
        ' Argument "12" is a zero-based tab index, so the thirteenth list item and the mobile
        ' access view should be the ones marked selected.
        page.PostBack("RadTabStrip1", "12")

        Assert.Equal(Net.HttpStatusCode.OK, page.LastResponse.StatusCode)
        Assert.Contains("rmpSelected", page.ById("MobileAccessPage").ClassName)
        Assert.DoesNotContain("rmpSelected", page.ById("ActiveDirectoryOptionsPage").ClassName)
        Assert.Contains("rtsSelected", page.Document.QuerySelectorAll("#RadTabStrip1 li")(12).ClassName)
        ' Nothing was saved, so these values can only come from the form state carried through the
        ' postback.
        Assert.Equal("7", page.Value("SecurityGroupSyncPause"))
        Assert.Equal("19", page.Value("MobileAuthenticationOption"))
    End Sub

End Class
