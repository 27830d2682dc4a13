' Builds one stretch of the system settings page's control tree: setting captions as literal HTML,
' help icons with hover text, Yes/No radio lists, a three-way permission list and two list-name
' text boxes. Each __BuildControl method makes a new control, stores it in the page member of the
' same name, applies the page's stylesheet skin and then sets its own properties. Item-filling
' subs take a ListItemCollection and add new ListItem instances in display order, so the first
' item added is the leftmost radio button. Some literal strings open table markup that a later
' literal closes, so the pieces must be rendered in sequence.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger treat this builder as non-user code, so with Just My
    ''' Code it is stepped over rather than into.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlAllowUnlinkingTemplate() As RadioButtonList
        Dim ctrl As RadioButtonList = New RadioButtonList()
        ' The member is assigned before any property is set, so code using AllowUnlinkingTemplate
        ' works with this same instance.
        AllowUnlinkingTemplate = ctrl
        ' The stylesheet skin is applied first, so the ID, direction and items set below take
        ' precedence over any skin values.
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "AllowUnlinkingTemplate"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' The items come from __BuildControl__control926, which receives the list's own Items
        ' collection and fills it in place.
        Me.__BuildControl__control926(ctrl.Items)
        ' Passes the control, Nothing, three fixed numbers and a flag to
        ' __PageInspector_SetTraceData; every builder here makes the same call just before
        ' returning.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 192364, 291, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control929() As LiteralControl
        ' Closes the previous setting with two line breaks and opens the caption for the
        ' View-access copy/move option; the trailing &nbsp; keeps Image8 on the same line as the
        ' caption.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to copy/move/link passwords to Password Lists which they have View access to:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 192655, 180, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Help icon for the View-access copy/move setting; it has no click behavior and only shows
    ''' hover text.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlImage8() As Image
        Dim ctrl As Image = New Image()
        Image8 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "Image8"
        ' The "~/" prefix resolves from the application root, so the icon path does not depend on
        ' where this page sits.
        ctrl.ImageUrl = "~/images/comment.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ' ToolTip is rendered as the image's title attribute, which browsers show on hover.
        ctrl.ToolTip = "If you select No for this option, the users can only copy/move/link to Password Lists they have Modify or Admin rights to"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 192835, 227, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control930() As LiteralControl
        ' A single line break so the radio list starts on its own line below the caption and icon.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 193062, 58, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Value "True" is what SelectedValue reports when Yes is picked; "Yes" is only display text.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control932() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control933() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        ' Marking No as Selected makes it the checked default, so SelectedValue is "False" until
        ' the user picks Yes.
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes then No; the order sets both the left-to-right layout and the item indexes (Yes is
    ''' 0, No is 1).
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control931(ByVal __ctrl As ListItemCollection)
        __ctrl.Add(Me.__BuildControl__control932())
        __ctrl.Add(Me.__BuildControl__control933())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlCopyMoveForViewAccess() As RadioButtonList
        Dim ctrl As RadioButtonList = New RadioButtonList()
        ' CopyMoveForViewAccess now points at this list for code that reads the setting.
        CopyMoveForViewAccess = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "CopyMoveForViewAccess"
        ' Horizontal direction lays Yes and No side by side rather than stacking them.
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control931(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 193120, 306, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control934() As LiteralControl
        ' The caption text says this option supersedes the one above; the lists are separate
        ' controls, so that precedence is not enforced here.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br /> " & vbCrLf & vbCrLf & "                        <strong>When copying/moving/linking passwords between Password Lists, allow users to view all Password Lists, not just the ones they have access to (this will supersede the previous option above):</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 193426, 332, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control936() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control937() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control935(ByVal __ctrl As ListItemCollection)
        ' Fresh ListItem objects are built on each call, so no two radio lists share item
        ' instances.
        __ctrl.Add(Me.__BuildControl__control936())
        __ctrl.Add(Me.__BuildControl__control937())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlCopyMoveViewAllLists() As RadioButtonList
        ' Same pattern as CopyMoveForViewAccess, with its own item set from
        ' __BuildControl__control935.
        Dim ctrl As RadioButtonList = New RadioButtonList()
        CopyMoveViewAllLists = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "CopyMoveViewAllLists"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control935(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 193758, 305, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control938() As LiteralControl
        ' Caption for restricting user search to shared Security Groups, ending in &nbsp; so
        ' Image4 sits inline after it.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When searching for users in order to grant them access to Password Lists, only show users who are in the same Security Groups as the person granting the access:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 194063, 251, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlImage4() As Image
        Dim ctrl As Image = New Image()
        Image4 = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "Image4"
        ctrl.ImageUrl = "~/images/comment.png"
        ctrl.ImageAlign = ImageAlign.AbsMiddle
        ' The hover text limits this setting to the regular user interface, not Security
        ' Administrators in the Administration area.
        ctrl.ToolTip = "This only applies to the main interface that regular users have access to, and does not affect Security Administrators whilst working in the 'Administration' area"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 194314, 268, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control939() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 194582, 58, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control941() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control942() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        ' No is the default here as well, so the search restriction starts off unless the user
        ' picks Yes.
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control940(ByVal __ctrl As ListItemCollection)
        __ctrl.Add(Me.__BuildControl__control941())
        __ctrl.Add(Me.__BuildControl__control942())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlRestrictUserSearchToCommonGroups() As RadioButtonList
        Dim ctrl As RadioButtonList = New RadioButtonList()
        ' RestrictUserSearchToCommonGroups is filled with Yes/No by __BuildControl__control940.
        RestrictUserSearchToCommonGroups = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "RestrictUserSearchToCommonGroups"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control940(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 194640, 317, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control943() As LiteralControl
        ' Opens a borderless table and a first cell that holds AddPrivatePasswordList; the row and
        ' table stay open until the literal from __BuildControl__control948.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                                                                      " & vbCrLf & "                        <strong>When a new User Account is added to Passwordstate, automatically create a Private Password List for the user:</strong><br />" & vbCrLf & "                        <table style=""border: 0px; padding: 0px;"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""vertical-align: top;"">" & vbCrLf & "                                     ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 194957, 478, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control945() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control946() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        ' No is pre-selected, so a private list is not created by default.
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control944(ByVal __ctrl As ListItemCollection)
        __ctrl.Add(Me.__BuildControl__control945())
        __ctrl.Add(Me.__BuildControl__control946())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlAddPrivatePasswordList() As RadioButtonList
        Dim ctrl As RadioButtonList = New RadioButtonList()
        ' AddPrivatePasswordList sits in the first table cell opened by the preceding literal.
        AddPrivatePasswordList = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "AddPrivatePasswordList"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' Setting "style" through IAttributeAccessor writes a raw style attribute on the rendered
        ' element, floating the radio list left inside its cell.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
        ' Items are added after the float style is set; the two steps are independent, and the
        ' order does not change the result.
        Me.__BuildControl__control944(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 195435, 364, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control947() As LiteralControl
        ' Ends the radio-list cell, adds a narrow spacer cell of three non-breaking spaces, then
        ' opens a vertically centered cell for the name prompt and text box.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""vertical-align: top; width: 15px;"">&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                <td style=""vertical-align: middle;"">" & vbCrLf & "                                    And name the Private Password List:" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 195799, 323, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPrivatePasswordListTitle() As TextBox
        ' Text box for the private list's name, placed in the third table cell.
        Dim ctrl As TextBox = New TextBox()
        PrivatePasswordListTitle = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "PrivatePasswordListTitle"
        ' MaxLength becomes the input's maxlength attribute, so the 50-character limit is applied
        ' by the browser, not checked on the server here.
        ctrl.MaxLength = 50
        ' A fixed pixel width of 330 keeps the box the same size regardless of the page's font
        ' size.
        ctrl.Width = New Unit(330.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 196122, 101, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control948() As LiteralControl
        ' Finishes the private-list row with help text about [FirstName] and [Surname], closes the
        ' table, then opens a second identical table for the shared-list setting.
        Dim ctrl As LiteralControl = New LiteralControl(" Variables [FirstName] and [Surname] can be used" & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                  " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When a new User Account is added to Passwordstate, automatically create a Shared Password List for the user:</strong><br />" & vbCrLf & "                        <table style=""border: 0px; padding: 0px;"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""vertical-align: top;"">" & vbCrLf & "                                     ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 196223, 581, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control950() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control951() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control949(ByVal __ctrl As ListItemCollection)
        __ctrl.Add(Me.__BuildControl__control950())
        __ctrl.Add(Me.__BuildControl__control951())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlAddSharedPasswordList() As RadioButtonList
        Dim ctrl As RadioButtonList = New RadioButtonList()
        ' AddSharedPasswordList mirrors AddPrivatePasswordList: floated left, default No, items
        ' from __BuildControl__control949.
        AddSharedPasswordList = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "AddSharedPasswordList"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' Same raw float style as the private-list radio list, so both rows line up the same way.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
        Me.__BuildControl__control949(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 196804, 363, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control952() As LiteralControl
        ' Matches __BuildControl__control947 cell for cell, changing only the prompt text to the
        ' shared list.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""vertical-align: top; width: 15px;"">&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                <td style=""vertical-align: middle;"">" & vbCrLf & "                                    And name the Shared Password List:" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 197167, 322, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlSharedPasswordListTitle() As TextBox
        Dim ctrl As TextBox = New TextBox()
        ' Same 50-character browser-side limit and 330-pixel width as PrivatePasswordListTitle.
        SharedPasswordListTitle = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "SharedPasswordListTitle"
        ctrl.MaxLength = 50
        ctrl.Width = New Unit(330.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 197489, 100, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control953() As LiteralControl
        ' Closes the shared-list table; after these two literals every table opened in this file
        ' is closed, then the caption for the Account Types label begins.
        Dim ctrl As LiteralControl = New LiteralControl(" Variables [FirstName] and [Surname] can be used" & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                  " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Show the Account Types label next to the Image within each of the Password Grids:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 197589, 398, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control955() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control956() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control954(ByVal __ctrl As ListItemCollection)
        __ctrl.Add(Me.__BuildControl__control955())
        __ctrl.Add(Me.__BuildControl__control956())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlShowAccountTypeLabel() As RadioButtonList
        Dim ctrl As RadioButtonList = New RadioButtonList()
        ' ShowAccountTypeLabel follows the plain Yes/No pattern, defaulting to No.
        ShowAccountTypeLabel = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "ShowAccountTypeLabel"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control954(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 197987, 305, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control957() As LiteralControl
        ' Caption for hiding the Password Last Updated column in the password grids.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Hide the 'Password Last Updated' column on each of the Password Grids:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 198292, 213, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control959() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control960() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        ' Neither item is marked Selected, unlike the other Yes/No lists, so SelectedIndex stays
        ' -1 unless it is set elsewhere before rendering.
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control958(ByVal __ctrl As ListItemCollection)
        __ctrl.Add(Me.__BuildControl__control959())
        __ctrl.Add(Me.__BuildControl__control960())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlHideLastUpdatedColumn() As RadioButtonList
        Dim ctrl As RadioButtonList = New RadioButtonList()
        ' HideLastUpdatedColumn has no preset choice, so neither radio button renders checked
        ' unless its selection is set elsewhere.
        HideLastUpdatedColumn = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "HideLastUpdatedColumn"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control958(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 198505, 290, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control961() As LiteralControl
        ' Caption for the permission given to the user who creates a new Shared Password List.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When a new Shared Password List is created, apply the following permission to the user who created the list:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 198795, 251, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control963() As ListItem
        Dim item As ListItem = New ListItem()
        ' Single-letter values stand for the permission levels: A for List Administrator, M for
        ' Modify, V for View.
        item.Value = "A"
        ' List Administrator is the default, so SelectedValue is "A" unless the user picks Modify
        ' or View.
        item.Selected = True
        item.Text = "List Administrator"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control964() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "M"
        item.Text = "Modify"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control965() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "V"
        item.Text = "View"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control962(ByVal __ctrl As ListItemCollection)
        ' Added in the order A, M, V, so the indexes run 0, 1, 2 from the highest permission to
        ' the lowest.
        __ctrl.Add(Me.__BuildControl__control963())
        __ctrl.Add(Me.__BuildControl__control964())
        __ctrl.Add(Me.__BuildControl__control965())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlNewPasswordListPermissions() As RadioButtonList
        Dim ctrl As RadioButtonList = New RadioButtonList()
        ' NewPasswordListPermissions is the only three-choice list here; choosing Modify makes
        ' SelectedValue "M".
        NewPasswordListPermissions = ctrl
        ctrl.ApplyStyleSheetSkin(CType(Me, Page))
        ctrl.ID = "NewPasswordListPermissions"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control962(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 199046, 396, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control966() As LiteralControl
        ' Caption for allowing Password Lists and Folders to be nested under other Password Lists,
        ' with a warning that it blocks the Load On Demand option for the navigation tree.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to nest Password Lists and Folders beneath other Password Lists:</strong> (generally this is not recommended, as it can cause confusion between Folders and Password Lists, and it will prevent you from using the 'Load On Demand' feature for the Passwords Navigation Tree)" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 199442, 464, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Yes item for the nesting setting, with value "True" and no Selected flag.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control968() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

End Class
End Namespace
