' Checks branding end to end through PageClient. An upload is a multipart file plus the hidden
' file-name field and the changed flag, followed by a postback to RadAjaxManager1 whose argument
' names the image. Each change is checked on the page that answered. After SaveButton it is
' checked again on a newly opened page, so both the preview and the stored setting are covered.
' Dispose runs the base cleanup first and then deletes the two uploaded files from the site's
' images/logos folder.
Imports System.IO
Imports Xunit

''' <summary>Logos, background, colour palettes and the self-destruct gallery, through the served page.</summary>
Public Class BrandingTests
    Inherits StoreTestBase

    ''' <summary>
    ''' Fixed names, so Dispose knows which files in the logos folder to delete.
    ''' </summary>
    Private Const UploadName As String = "test-title-logo.png"
    Private Const BackgroundName As String = "test-background.png"
    ' A 1 x 1 PNG.
    Private Shared ReadOnly Png As Byte() = Convert.FromBase64String("iVBORw0KGgoAAAANSUhEUgAAAAEAAAABCAYAAAAfFcSJAAAADUlEQVR42mP8z8DwHwAFBQIAX8jx0gAAAABJRU5ErkJggg==")

    ''' <summary>
    ''' File.Delete does not throw for a file that does not exist, so tests that never upload these
    ''' files are fine here.
    ''' </summary>
    Public Overrides Sub Dispose()
        MyBase.Dispose()
        File.Delete(Path.Combine(SiteFolder, "images", "logos", UploadName))
        File.Delete(Path.Combine(SiteFolder, "images", "logos", BackgroundName))
    End Sub

    Private Shared Function LogoSource(page As PageClient) As String
        Return page.ById("PasswordstateLogo").GetAttribute("src")
    End Function

    <Fact>
    Public Sub UploadedLogoIsStoredAndRestoreBringsBackTheDefault()
        Dim page As PageClient = New PageClient().Open()
        page.AttachFile("AsyncUpload1", UploadName, Png).SetValue("HiddenTitleLogoFileName", UploadName).SetValue("TitleLogoChanged", "True")
        ' The event argument names the image the request is for; Background is used the same way
        ' below.
        page.PostBack("RadAjaxManager1", "TitleLogo")
        Assert.EndsWith("images/logos/" & UploadName, LogoSource(page))
        page.PostBack("SaveButton")
        Assert.EndsWith("images/logos/" & UploadName, LogoSource(New PageClient().Open()))

        ' Restoring shows the default logo at once, but it is only kept after the following Save.
        page.PostBack("RestoreLogoButton")
        Assert.EndsWith("default-logo.png", LogoSource(page))
        page.PostBack("SaveButton")
        Assert.EndsWith("default-logo.png", LogoSource(New PageClient().Open()))
    End Sub

    <Fact>
    Public Sub AFileThatIsNotAnImageIsRefused()
        Dim page As PageClient = New PageClient().Open()
        page.AttachFile("AsyncUpload1", "notes.txt", Text.Encoding.ASCII.GetBytes("not an image")) _
            .SetValue("HiddenTitleLogoFileName", "notes.txt").SetValue("TitleLogoChanged", "True")
        page.PostBack("RadAjaxManager1", "TitleLogo")
        Assert.Contains("refused", page.Document.QuerySelector(".statusMessage").TextContent)
        Assert.EndsWith("default-logo.png", LogoSource(page))
        ' Besides the message and the unchanged logo, the refused file must not remain in the
        ' logos folder.
        Assert.False(File.Exists(Path.Combine(SiteFolder, "images", "logos", "notes.txt")))
    End Sub

    Private Shared Function BackgroundHidden(page As PageClient) As Boolean
        ' Spaces are removed, so both display: none and display:none count as hidden.
        Return page.ById("LoginScreenBackground").GetAttribute("style").Replace(" ", "").Contains("display:none")
    End Function

    <Fact>
    Public Sub UploadedBackgroundShowsAtOnceAndClearHidesIt()
        Dim page As PageClient = New PageClient().Open()
        Assert.True(BackgroundHidden(page))
        page.AttachFile("AsyncUpload4", BackgroundName, Png).SetValue("HiddenBackgroundFileName", BackgroundName).SetValue("BackgroundImageChanged", "True")
        page.PostBack("RadAjaxManager1", "Background")
        Assert.EndsWith("images/logos/" & BackgroundName, page.ById("LoginScreenBackground").GetAttribute("src"))
        Assert.False(BackgroundHidden(page))
        page.PostBack("SaveButton")
        Assert.EndsWith("logos/" & BackgroundName, New PageClient().Open().ById("LoginScreenBackground").GetAttribute("src"))

        ' Clearing is an empty file name with the changed flag set; the image then loses its src
        ' and is hidden again.
        page.SetValue("HiddenBackgroundFileName", "").SetValue("BackgroundImageChanged", "True").PostBack("RadAjaxManager1", "Background")
        Assert.Null(page.ById("LoginScreenBackground").GetAttribute("src"))
        Assert.True(BackgroundHidden(page))
        page.PostBack("SaveButton")
        Assert.Null(New PageClient().Open().ById("LoginScreenBackground").GetAttribute("src"))
    End Sub

    <Fact>
    Public Sub ChosenPaletteAndColourAreKept()
        Dim page As PageClient = New PageClient().Open()
        Dim before As String = page.ById("BasePalettePreview").InnerHtml
        page.SetValue("BaseColorPalette", "Civic").PostBack("BaseColorPalette")
        Assert.NotEqual(before, page.ById("BasePalettePreview").InnerHtml)
        ' BasePalettePreview is read here as a posted form value as well as the container of the
        ' swatches.
        page.SetValue("BasePalettePreview", "#123456").PostBack("SaveButton")

        Dim fresh As PageClient = New PageClient().Open()
        Assert.Equal("Civic", fresh.Value("BaseColorPalette"))
        Assert.Equal("#123456", fresh.Value("BasePalettePreview"))
        ' A new visit must show the same palette: the same number of swatches and the same colour
        ' on the first one.
        Assert.Equal(page.ById("BasePalettePreview").QuerySelectorAll(".rcpSwatch").Length, fresh.ById("BasePalettePreview").QuerySelectorAll(".rcpSwatch").Length)
        Assert.Equal(page.ById("BasePalettePreview").QuerySelector(".rcpSwatch").GetAttribute("data-color"),
                     fresh.ById("BasePalettePreview").QuerySelector(".rcpSwatch").GetAttribute("data-color"))
    End Sub

    <Fact>
    Public Sub PickedGalleryImageOpensSelected()
        Dim page As PageClient = New PageClient().Open()
        ' Posts the index directly in the hidden field, as clicking the third thumbnail would set
        ' it.
        page.SetValue("BrandingImageIndex", "2").PostBack("SaveButton")
        Dim fresh As PageClient = New PageClient().Open()
        Assert.Equal("2", fresh.Value("BrandingImageIndex"))
        ' The saved index must also appear in the head markup as the quoted literal '2' followed
        ' by a semicolon.
        Assert.Contains("'2';", fresh.Document.Head.InnerHtml)
    End Sub

    <Fact>
    Public Sub GeneratorListOffersPersonalSettingsUnlessPrevented()
        Dim page As PageClient = New PageClient().Open()
        ' The check box is posted as its own event target, and the generator list is rebuilt
        ' without or with the Personal entry.
        page.SetValue("PreventPersonalGenerator", "True").PostBack("PreventPersonalGenerator")
        Assert.DoesNotContain("Personal", page.ById("DefaultPasswordGenerator").TextContent)
        page.SetValue("PreventPersonalGenerator", "False").PostBack("PreventPersonalGenerator")
        Assert.Contains("Personal", page.ById("DefaultPasswordGenerator").TextContent)
    End Sub

End Class
