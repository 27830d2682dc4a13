' Builds the page's AJAX manager, the whitespace and header markup around it, the script block and
' the tab objects. The manager builder stores the new manager in its page field, applies the theme
' skin, sets the ID, then fills its AjaxSettings collection with seven settings in a fixed order.
' The last of those settings makes a postback from the control with ID "SaveButton" refresh the
' two controls built by __BuildControl__control36 and __BuildControl__control37. Each tab builder
' pairs a visible caption with the ID of the page view it shows. The tab builders apply no skin
' and register no trace data.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP

    ''' <summary>
    ''' The builders that the other parts call and that no other part holds: the AJAX manager and its
    ''' settings, the script block, the header image with its literals, and the twenty tabs of the tab
    ''' strip, one for each page view of RadMultiPage1 in the same order.
    ''' </summary>
    Partial Public Class admin_systemsettings_default_aspx
        Implements System.Web.SessionState.IRequiresSessionState

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control35(ByVal __ctrl As AjaxUpdatedControlsCollection)
            ' The updated controls are added in the order the two builders are called, so
            ' control36's result always comes before control37's in the collection.
            Dim saveButton As AjaxUpdatedControl = __BuildControl__control36()
            __ctrl.Add(saveButton)
            Dim logo As AjaxUpdatedControl = __BuildControl__control37()
            __ctrl.Add(logo)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control34() As AjaxSetting
            ' The setting is keyed only by the string in AjaxControlID. If the control with ID
            ' "SaveButton" is renamed, this string must change with it, or the setting no longer
            ' matches that control.
            Dim setting As New AjaxSetting()
            setting.AjaxControlID = "SaveButton"
            __BuildControl__control35(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control10(ByVal __ctrl As AjaxSettingsCollection)
            __ctrl.Add(__BuildControl__control11())
            __ctrl.Add(__BuildControl__control15())
            __ctrl.Add(__BuildControl__control22())
            __ctrl.Add(__BuildControl__control25())
            __ctrl.Add(__BuildControl__control28())
            __ctrl.Add(__BuildControl__control31())
            __ctrl.Add(__BuildControl__control34())
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
            Dim ctrl As New RadAjaxManager()
            ' The field is assigned before any configuration, so the page member and the returned
            ' manager are the same instance from the start.
            RadAjaxManager1 = ctrl
            ' ApplyStyleSheetSkin runs before ID and AjaxSettings are set, so those explicit
            ' values take precedence over any theme values.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadAjaxManager1"
            __BuildControl__control10(ctrl.AjaxSettings)
            ' The trace array has five slots: the control, Nothing, two integers and a flag. In
            ' this file the flag is False for server controls (manager, script block, image) and
            ' True for each LiteralControl.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 19183, 4102, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control46() As LiteralControl
            ' The literal is only a line break and indentation that separate neighbouring controls
            ' in the rendered HTML. It carries no content.
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23285, 6, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRadScriptBlock1() As RadScriptBlock
            Dim ctrl As New RadScriptBlock()
            ' The field is assigned before the ID, matching the pattern of the other control
            ' builders. No skin is applied to the script block.
            RadScriptBlock1 = ctrl
            ctrl.ID = "RadScriptBlock1"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23291, 60, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control47() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23351, 6, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control48() As LiteralControl
            ' This literal opens the pageHeader div, and the literal from control49 closes it. The
            ' header image must be rendered between the two, and editing one side without the
            ' other leaves the div unbalanced.
            Dim ctrl As New LiteralControl(vbCrLf & "        <div class=""pageHeader"">" & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 29200, 45, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlImage2() As Image
            Dim ctrl As New Image()
            Image2 = ctrl
            ' The skin is applied before ImageUrl and AlternateText, so the explicit path and alt
            ' text override any theme setting.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Image2"
            ' The "~" prefix resolves against the application root, so the icon path does not
            ' depend on the folder that holds this page.
            ctrl.ImageUrl = "~/images/systemsettings-32.png"
            ctrl.AlternateText = "System Settings"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 29245, 96, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control49() As LiteralControl
            ' This text holds the visible page title and the closing tag for the div opened in
            ' control48.
            Dim ctrl As New LiteralControl(vbCrLf & "            <span class=""pageTitle"">System Settings</span>" & vbCrLf & "        </div>" & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 29341, 57, True})
            Return ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control51() As RadTab
            ' Tab builders only create and return the RadTab. Text is the caption the user sees.
            ' PageViewID must equal the ID of the page view the tab selects, so changing a page
            ' view's ID means updating that string here.
            Dim tab As New RadTab()
            ' From control51 to control70, the captions run alphabetically, starting here at
            ' "Active Directory Options" and ending at "User Acceptance Policy".
            tab.Text = "Active Directory Options"
            tab.PageViewID = "ActiveDirectoryOptionsPage"
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control52() As RadTab
            Dim tab As New RadTab()
            tab.Text = "Allowed IP Ranges"
            tab.PageViewID = "AllowedIPPage"
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control53() As RadTab
            Dim tab As New RadTab()
            tab.Text = "API Keys"
            tab.PageViewID = "APIKeyPage"
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control54() As RadTab
            Dim tab As New RadTab()
            tab.Text = "Auditing"
            ' The Auditing tab points to the page view ID "RadPageView1" and not to a name like
            ' its caption. The link holds only while that ID is unchanged.
            tab.PageViewID = "RadPageView1"
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control55() As RadTab
            Dim tab As New RadTab()
            tab.Text = "Authentication Options"
            tab.PageViewID = "AuthenticationPage"
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control56() As RadTab
            Dim tab As New RadTab()
            tab.Text = "Branding"
            tab.PageViewID = "BrandingPage"
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control57() As RadTab
            Dim tab As New RadTab()
            tab.Text = "Check for Updates"
            tab.PageViewID = "CheckUpdatesPage"
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control58() As RadTab
            Dim tab As New RadTab()
            tab.Text = "Email Options"
            tab.PageViewID = "EmailOptionsPage"
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control59() As RadTab
            Dim tab As New RadTab()
            tab.Text = "Folder Options"
            tab.PageViewID = "FolderOptionsPage"
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control60() As RadTab
            Dim tab As New RadTab()
            tab.Text = "High Availability"
            tab.PageViewID = "HighAvailabilityPage"
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control61() As RadTab
            Dim tab As New RadTab()
            tab.Text = "Hosts"
            tab.PageViewID = "HostsPage"
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control62() As RadTab
            Dim tab As New RadTab()
            tab.Text = "Miscellaneous"
            tab.PageViewID = "MiscellaneousPage"
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control63() As RadTab
            Dim tab As New RadTab()
            tab.Text = "Mobile Access"
            tab.PageViewID = "MobileAccessPage"
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control64() As RadTab
            Dim tab As New RadTab()
            tab.Text = "Password List Options"
            tab.PageViewID = "PasswordListOptionsPage"
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control65() As RadTab
            Dim tab As New RadTab()
            tab.Text = "Password Options"
            tab.PageViewID = "PasswordOptionsPage"
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control66() As RadTab
            Dim tab As New RadTab()
            tab.Text = "Password Resets"
            tab.PageViewID = "PasswordResetPage"
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control67() As RadTab
            Dim tab As New RadTab()
            ' This caption contains a literal ampersand, unlike every other tab caption in this
            ' file.
            tab.Text = "Proxy & Syslog Servers"
            tab.PageViewID = "ProxyServerPage"
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control68() As RadTab
            Dim tab As New RadTab()
            tab.Text = "Self Destruct Messages"
            ' Like the Auditing tab, this tab links to a generic page view ID, "RadPageView2".
            tab.PageViewID = "RadPageView2"
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control69() As RadTab
            Dim tab As New RadTab()
            tab.Text = "Usage Tracking"
            tab.PageViewID = "UsageTrackingPage"
            Return tab
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control70() As RadTab
            Dim tab As New RadTab()
            tab.Text = "User Acceptance Policy"
            ' The last caption links to "UAPPage", whose ID is an abbreviation and not the full
            ' caption text.
            tab.PageViewID = "UAPPage"
            Return tab
        End Function
    End Class
End Namespace
