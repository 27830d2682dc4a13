' Builds one stretch of the system-settings admin page's control tree: the last few settings of
' the password-list options tab, the text between tabs, and the start of the password options
' block. The same steps repeat for each setting. Small builders return single ListItem or Telerik
' RadComboBoxItem objects. A filler method appends them to a control's Items collection in a fixed
' order. A control builder creates the RadioButtonList or RadComboBox, stores it in the page field
' of the same name, applies the page skin, sets ID and layout, fills the items and records trace
' data. The page-view builder then calls these builders in sequence, so the order of its calls is
' the order the settings appear on screen.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' The value is the string "False", not a Boolean, so code reading SelectedValue gets text to
    ''' compare or parse. Neither item in this list sets Selected, so this list starts with no
    ''' choice made.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control969() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' ListItemCollection.Add appends, so the item from control968 lands at index 0 and this "No"
    ''' item at index 1. Index-based reads of the list rely on that order.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control967(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control968()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control969()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' The new control is assigned to the page field before it is configured, so the field and the
    ''' returned object are the same instance. ApplyStyleSheetSkin runs before the explicit property
    ''' assignments so that values set afterwards win over any stylesheet-theme skin values.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlNestedPasswordLists() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        NestedPasswordLists = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NestedPasswordLists"
        ' Horizontal places the Yes and No options side by side instead of stacking them.
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control967(ctrl.Items)
        ' Hands the finished control and its fixed numbers to page-inspector tracing. The numbers
        ' are passed as they stand and nothing here reads them back.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 199906, 288, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Static markup rendered verbatim, including its line breaks. Because the page view adds it
    ''' just before AllowMultiplePermissions, it serves as that list's heading.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control970() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                         <strong>Allow permissions to be applied multiple times for a user/security group to the same Password or Password List:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 200194, 253, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Same value convention as the other lists: "True" for Yes and "False" for No, stored as
    ''' strings.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control972() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control973() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Same Yes-then-No order as the other Boolean lists, so index 0 is always "True" here.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control971(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control972()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control973()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Uses the same create, assign field, skin, ID, layout and fill sequence as
    ''' NestedPasswordLists. None of this list's items is preselected.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlAllowMultiplePermissions() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        AllowMultiplePermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AllowMultiplePermissions"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control971(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 200447, 293, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Heading markup that precedes AllowViewPasswordListPermissions in the page view's child
    ''' order.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control974() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />    " & vbCrLf & vbCrLf & "                        <strong>Allow users to view Password List and Folder permissions when they are not Administrators of the Password List:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 200740, 232, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control976() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control977() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Appends Yes then No. The item builders return fresh ListItem objects on every call, so each
    ''' list gets its own items.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control975(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control976()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control977()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the third Boolean list in the same way. The field assignment happens first so page
    ''' code can reach the control through AllowViewPasswordListPermissions.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlAllowViewPasswordListPermissions() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        AllowViewPasswordListPermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AllowViewPasswordListPermissions"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control975(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 200972, 301, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Heading for the admin-access combo box. The &amp;nbsp; and the following &lt;br /&gt; put
    ''' the combo on its own line under the bold label.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control978() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />                                                " & vbCrLf & vbCrLf & "                        <strong>When new Shared Password Lists are created, grant Security Administrators with the selected role below admin rights to the Password List:</strong>&nbsp;" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 201273, 334, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Combo item values are strings: "0", "1" and "PL". Code reading the selection compares or
    ''' parses text. The "~/" image path is resolved against the application root when rendered.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control980() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Do Not Provide Admin Access"
        item.ImageUrl = "~/images/black-thumbs-down-16.png"
        item.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 201785, 117, False})
        Return item
    End Function

    ''' <summary>
    ''' Value "1" is numeric text like "0", but its sibling "PL" below is not.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control981() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Security Administrators"
        item.ImageUrl = "~/images/black-thumbs-up-16.png"
        item.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 201932, 115, False})
        Return item
    End Function

    ''' <summary>
    ''' "PL" is not numeric, so any code that converts this combo's Value to a number has to handle
    ''' this item separately, or Integer.Parse would throw on it.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control982() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Lists"
        item.ImageUrl = "~/images/black-password-lists-16.png"
        item.Value = "PL"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 202077, 108, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds the three options in the order 0, 1, PL. The display order and index positions follow
    ''' these Add calls.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control979(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim noAccessItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control980()
        __ctrl.Add(noAccessItem)
        Dim allAdminsItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control981()
        __ctrl.Add(allAdminsItem)
        Dim passwordListsItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control982()
        __ctrl.Add(passwordListsItem)
    End Sub

    ''' <summary>
    ''' Two separate styling mechanisms apply here. ApplyStyleSheetSkin applies the ASP.NET page
    ''' theme, while Skin = "Metro" selects one of the Telerik control's own built-in skins. Width
    ''' is fixed at 225 pixels.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlAutoListAdminAccess() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        AutoListAdminAccess = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AutoListAdminAccess"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(225.0, UnitType.Pixel)
        ' IAttributeAccessor.SetAttribute writes a raw style attribute onto the rendered control,
        ' adding top padding without going through a Style property.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        __BuildControl__control979(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 201607, 684, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Heading for the deletion-alert combo. The trailing whitespace after &lt;br /&gt; only shapes
    ''' the rendered HTML source.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control983() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>When a Password List is deleted, send an email alert to Security Administrators with the following role:</strong>&nbsp;<br />" & vbCrLf & "                         ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 202291, 224, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Reuses the value codes of the admin-access list ("1" and "PL"), so both combos can be read
    ''' the same way. This list has no "0" item.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control985() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Security Administrators"
        item.ImageUrl = "~/images/black-thumbs-up-16.png"
        item.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 202706, 115, False})
        Return item
    End Function

    ''' <summary>
    ''' Same text, icon and "PL" value as the matching admin-access item, but built as a separate
    ''' object because an item can belong to only one collection.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control986() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Lists"
        item.ImageUrl = "~/images/black-password-lists-16.png"
        item.Value = "PL"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 202855, 108, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds only two options, so this combo offers no "do not send" choice among its items.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control984(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim allAdminsItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control985()
        __ctrl.Add(allAdminsItem)
        Dim passwordListsItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control986()
        __ctrl.Add(passwordListsItem)
    End Sub

    ''' <summary>
    ''' Styled like AutoListAdminAccess (Metro skin, 225 px, 10 px top padding) so the two combos
    ''' line up visually.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlDeletedPasswordListAlert() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        DeletedPasswordListAlert = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DeletedPasswordListAlert"
        ctrl.Skin = "Metro"
        ctrl.Width = New Unit(225.0, UnitType.Pixel)
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        __BuildControl__control984(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 202515, 534, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Emits the closing &lt;/div&gt; and spacing after the last setting, ending this tab's markup
    ''' block.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control987() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                    </div>" & vbCrLf & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 203049, 88, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Assembles the password-list options tab. The field is set first. Each AddParsedSubObject
    ''' call appends a child to the page view, so children render in exactly this call order: mostly
    ''' a literal label followed by its input control. A new setting therefore needs both its
    ''' literal and its control inserted at the matching point.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlPasswordListOptionsPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As New Global.Telerik.Web.UI.RadPageView()
        PasswordListOptionsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordListOptionsPage"
        ' The introductory literal becomes the first child. It is built before the parser cast,
        ' but added in the same order as if built inline.
        Dim introText As LiteralControl = __BuildControl__control728()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(introText)
        parser.AddParsedSubObject(__BuildControlExportPrivatePasswordLists())
        parser.AddParsedSubObject(__BuildControl__control732())
        parser.AddParsedSubObject(__BuildControlExportSharedPasswordLists())
        parser.AddParsedSubObject(__BuildControl__control736())
        parser.AddParsedSubObject(__BuildControlCodePage())
        parser.AddParsedSubObject(__BuildControl__control880())
        parser.AddParsedSubObject(__BuildControlCreatePLParentAccess())
        parser.AddParsedSubObject(__BuildControl__control884())
        parser.AddParsedSubObject(__BuildControlModifyPermission())
        parser.AddParsedSubObject(__BuildControl__control889())
        parser.AddParsedSubObject(__BuildControlPreventSecAdminPLPermissions())
        parser.AddParsedSubObject(__BuildControl__control893())
        parser.AddParsedSubObject(__BuildControlAddCreatorToTemplatePermissions())
        parser.AddParsedSubObject(__BuildControl__control897())
        parser.AddParsedSubObject(__BuildControlHideInbuiltTemplates())
        parser.AddParsedSubObject(__BuildControl__control901())
        parser.AddParsedSubObject(__BuildControlCopyTemplateFields())
        parser.AddParsedSubObject(__BuildControl__control905())
        parser.AddParsedSubObject(__BuildControlShowAllTemplates())
        parser.AddParsedSubObject(__BuildControl__control909())
        parser.AddParsedSubObject(__BuildControlAllowImageChangeLinkingTemplate())
        parser.AddParsedSubObject(__BuildControl__control913())
        parser.AddParsedSubObject(__BuildControlOverrideNewSharedPasswordListSettings())
        parser.AddParsedSubObject(__BuildControl__control917())
        parser.AddParsedSubObject(__BuildControlOverrideNewPrivatePasswordListSettings())
        parser.AddParsedSubObject(__BuildControl__control921())
        parser.AddParsedSubObject(__BuildControlAutoSelectLinkTemplate())
        parser.AddParsedSubObject(__BuildControl__control925())
        parser.AddParsedSubObject(__BuildControlAllowUnlinkingTemplate())
        parser.AddParsedSubObject(__BuildControl__control929())
        parser.AddParsedSubObject(__BuildControlImage8())
        parser.AddParsedSubObject(__BuildControl__control930())
        parser.AddParsedSubObject(__BuildControlCopyMoveForViewAccess())
        parser.AddParsedSubObject(__BuildControl__control934())
        parser.AddParsedSubObject(__BuildControlCopyMoveViewAllLists())
        parser.AddParsedSubObject(__BuildControl__control938())
        parser.AddParsedSubObject(__BuildControlImage4())
        parser.AddParsedSubObject(__BuildControl__control939())
        parser.AddParsedSubObject(__BuildControlRestrictUserSearchToCommonGroups())
        parser.AddParsedSubObject(__BuildControl__control943())
        parser.AddParsedSubObject(__BuildControlAddPrivatePasswordList())
        parser.AddParsedSubObject(__BuildControl__control947())
        parser.AddParsedSubObject(__BuildControlPrivatePasswordListTitle())
        parser.AddParsedSubObject(__BuildControl__control948())
        parser.AddParsedSubObject(__BuildControlAddSharedPasswordList())
        parser.AddParsedSubObject(__BuildControl__control952())
        parser.AddParsedSubObject(__BuildControlSharedPasswordListTitle())
        parser.AddParsedSubObject(__BuildControl__control953())
        parser.AddParsedSubObject(__BuildControlShowAccountTypeLabel())
        parser.AddParsedSubObject(__BuildControl__control957())
        parser.AddParsedSubObject(__BuildControlHideLastUpdatedColumn())
        parser.AddParsedSubObject(__BuildControl__control961())
        parser.AddParsedSubObject(__BuildControlNewPasswordListPermissions())
        parser.AddParsedSubObject(__BuildControl__control966())
        ' The four settings built above join the tab here, each right after its heading literal:
        ' NestedPasswordLists, AllowMultiplePermissions, AllowViewPasswordListPermissions,
        ' AutoListAdminAccess and DeletedPasswordListAlert, closed by control987.
        parser.AddParsedSubObject(__BuildControlNestedPasswordLists())
        parser.AddParsedSubObject(__BuildControl__control970())
        parser.AddParsedSubObject(__BuildControlAllowMultiplePermissions())
        parser.AddParsedSubObject(__BuildControl__control974())
        parser.AddParsedSubObject(__BuildControlAllowViewPasswordListPermissions())
        parser.AddParsedSubObject(__BuildControl__control978())
        parser.AddParsedSubObject(__BuildControlAutoListAdminAccess())
        parser.AddParsedSubObject(__BuildControl__control983())
        parser.AddParsedSubObject(__BuildControlDeletedPasswordListAlert())
        parser.AddParsedSubObject(__BuildControl__control987())
        ' Tracing is recorded only after all children are added, so the page view is complete when
        ' it is handed over.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 164330, 38829, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Literal text that sits between tab page views. It carries only HTML comments and whitespace,
    ''' marking where one tab's markup ends and the next begins.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control988() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                <!-- End of Password List Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Password Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 203159, 139, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opening markup for the password options block: a padded div, an introductory sentence, and
    ''' the bold label of the sync setting. The label is followed by the Image7 help icon and then
    ''' the radio list.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control989() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                        Please select appropriate options for Password records in Passwordstate.<br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>Synchronize the 'Deleted' status of Linked Password records across all affected Password Lists:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 203359, 346, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Help icon whose ToolTip explains the scope of the sync setting. AbsMiddle centres the icon
    ''' vertically against the label text it follows.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlImage7() As Image
        Dim ctrl As New Image()
        Image7 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image7"
        ctrl.ImageUrl = "~/images/comment.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ctrl.ToolTip = "This includes deleting and restoring password records, but excludes the option to unlink them. Deleting an entire Password List will not delete linked Passwords in other Password Lists as well."
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 203705, 299, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Line break placed after the help icon so the SyncLinkedPasswordDeleteStatus radio list
    ''' starts on its own line.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control990() As LiteralControl
        Dim ctrl As New LiteralControl("<br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 204004, 32, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' This is the only item built here with Selected set, so the sync setting renders with Yes
    ''' chosen unless other page code changes the selection.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control992() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control993() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Yes goes at index 0 and No at index 1. The preselected Yes item keeps its Selected flag when
    ''' it is added.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control991(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control992()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control993()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Built like the other Boolean lists, except that its first item comes preselected.
    ''' SyncLinkedPasswordDeleteStatus therefore has a value from the first render, unlike the lists
    ''' above.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlSyncLinkedPasswordDeleteStatus() As RadioButtonList
        Dim ctrl As New RadioButtonList()
        SyncLinkedPasswordDeleteStatus = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SyncLinkedPasswordDeleteStatus"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control991(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 204036, 316, False})
        Return ctrl
    End Function

End Class
End Namespace
