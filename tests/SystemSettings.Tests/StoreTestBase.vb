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
End Class
