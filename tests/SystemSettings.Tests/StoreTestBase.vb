Imports System.IO

''' <summary>For tests that save: puts the settings store (and uploaded logos) back as they were found.</summary>
Public MustInherit Class StoreTestBase
    Implements IDisposable

    Protected Shared ReadOnly SiteFolder As String = Path.Combine(AppContext.BaseDirectory, "..", "..", "..", "..", "..", "site")
    Protected Shared ReadOnly StoreFile As String = Path.Combine(SiteFolder, "App_Data", "SystemSettings.xml")
    Protected ReadOnly SavedStore As String = File.ReadAllText(StoreFile)

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        File.WriteAllText(StoreFile, SavedStore)
    End Sub

    ''' <summary>Gives every empty or zero number box a value that the page's validators take, so that Save goes through.</summary>
    Protected Shared Function FillRequired(page As PageClient) As PageClient
        For Each box In page.Document.QuerySelectorAll("#form1 input[type=text]")
            Dim name As String = box.GetAttribute("name")
            If name.StartsWith("Hidden") OrElse name.EndsWith("Changed") OrElse name = "BrandingImageIndex" Then Continue For
            If page.Value(name) = "" OrElse page.Value(name) = "0" Then page.SetValue(name, "5")
        Next
        Return page
    End Function
End Class
