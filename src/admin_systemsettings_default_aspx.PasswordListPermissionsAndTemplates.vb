' Builds the part of the system settings page that holds Password List permission and Template
' options, as a run of literal HTML captions each followed by a CheckBoxList or RadioButtonList.
' Each list builder creates its control, stores it in the matching page field, applies the style
' sheet skin, and sets its ID and horizontal layout, plus AutoPostBack for some lists. It then
' passes the control's Items collection to a fill method. Each fill method appends items from
' single-item factories in a fixed order, so an item's index follows the order of the calls.
' Literal and list builders both end by passing the new control to __PageInspector_SetTraceData
' and returning it to the caller.
Namespace ASP
Partial Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the CreatePLParentAccess check box list. Its items come from
    ''' __BuildControl__control881, so their order and values are set there, not here. The
    ''' DebuggerNonUserCode attribute makes the debugger step over this method by default.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCreatePLParentAccess() As Global.System.Web.UI.WebControls.CheckBoxList
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBoxList
        __ctrl = New Global.System.Web.UI.WebControls.CheckBoxList
        ' The page field is set before any property is configured, so code-behind that refers to
        ' CreatePLParentAccess holds this exact instance.
        Me.CreatePLParentAccess = __ctrl
        ' The skin is applied before the ID and layout are set, so the explicit assignments below
        ' win over any skin value for the same property. Moving this call later would let the skin
        ' override them.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID set here is the name that server code and posted form data use to match this
        ' control, so renaming it breaks that match.
        __ctrl.ID = "CreatePLParentAccess"
        ' Horizontal direction lays the check boxes out side by side in one row instead of
        ' stacked.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' AutoPostBack makes each tick or untick submit the form at once, so server-side change
        ' handling runs on every click and not only when the page is saved.
        __ctrl.AutoPostBack = True
        ' Items are appended to the collection this control owns, so the helper only adds entries
        ' and never creates a list of its own.
        Me.__BuildControl__control881(__ctrl.Items)
        ' The array carries the control, Nothing, two integers and False. Every list builder in
        ' this section passes False in the last slot, while every literal builder passes True.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 185578, 307, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the HTML that heads the ModifyPermission check boxes: two line breaks and a bold
    ''' caption followed by a non-breaking space, so the boxes follow on the same line.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control884() As Global.System.Web.UI.LiteralControl

        ' Each ChrW(13) and ChrW(10) pair is a carriage return plus line feed, and the runs of
        ' spaces are kept verbatim. The output therefore repeats the page source's indentation
        ' exactly, and only the br, strong and nbsp parts change what the browser shows.
        Dim __ctrl As New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <strong>Modify permissions for Password Lists can:</strong>&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")
        ' Like every literal builder here, this one passes True as the last element, unlike the
        ' list builders, which pass False.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 185885, 157, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Add Passwords item. Its Value is "True", like the other two permission items, so server code
    ''' must tell the three apart by index or Text, not by Value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control886() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Add Passwords"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Edit Passwords item, second in the list at index 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control887() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Edit Passwords"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Delete Passwords item, third at index 2. None of the three permission items is preselected,
    ''' so all start unticked.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control888() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Delete Passwords"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills ModifyPermission's items in a fixed order: Add at index 0, Edit at 1, Delete at 2.
    ''' Reordering these calls changes which index maps to which permission for any code that reads
    ''' Items by position.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control885(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        ' One local is reused for each item, but every factory call returns a new ListItem, so no
        ' item instance is shared between adds.
        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control886()
        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control887()
        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control888()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Builds the ModifyPermission check box list with the same steps as CreatePLParentAccess:
    ''' field assignment, skin, ID, horizontal layout, AutoPostBack, then items.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlModifyPermission() As Global.System.Web.UI.WebControls.CheckBoxList
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBoxList
        __ctrl = New Global.System.Web.UI.WebControls.CheckBoxList
        Me.ModifyPermission = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ModifyPermission"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' With AutoPostBack on, each change to ModifyPermission posts back per click, just as
        ' CreatePLParentAccess does.
        __ctrl.AutoPostBack = True
        ' After the three permission entries are added here, SelectedItem returns the lowest-index
        ' ticked entry, or Nothing when none is ticked.
        Me.__BuildControl__control885(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 186042, 408, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the bold caption for PreventSecAdminPLPermissions, with a single br after it so the
    ''' radio buttons start on the next line.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control889() As Global.System.Web.UI.LiteralControl

        ' The caption is split across continuation lines with & _, and the pieces are joined into
        ' one string, so breaks in the middle of words do not affect the output.
        Dim __ctrl As New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                              " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <strong>When administering Password List permissions from within the 'Administration'" & _
            " area, prevent Security Administrators from granting themselves permissions to p" & _
            "asswords - either via their own account, or security groups which they are a mem" & _
            "ber of:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 186450, 433, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes item with Value "True", preselected, so PreventSecAdminPLPermissions starts on Yes
    ''' unless something else changes the selection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control891() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Selected = True
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' No item with Value "False". With Yes preselected, this one starts cleared.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control892() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes at index 0 and No at index 1, so SelectedValue reads "True" for Yes and "False" for
    ''' No.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control890(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control891()
        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control892()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Builds the PreventSecAdminPLPermissions radio list. AutoPostBack is not set, so a change
    ''' reaches the server only when the form is submitted some other way.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPreventSecAdminPLPermissions() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.PreventSecAdminPLPermissions = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PreventSecAdminPLPermissions"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Because the Yes item is preselected, SelectedValue is "True" and SelectedIndex is 0 on
        ' first render.
        Me.__BuildControl__control890(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 186883, 313, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the caption for AddCreatorToTemplatePermissions: whether the creating user also gets
    ''' permissions when permissions are copied from another Password List or Template.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control893() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         <strong>When users create a Password List and copy permissions from another" & _
            " Password List or Template, also add permissions for the user creating the Passw" & _
            "ord List:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 187196, 300, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes, Value "True", preselected, which makes adding the creator the starting choice.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control895() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Selected = True
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' No, Value "False", not preselected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control896() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes then No, matching the other Yes/No lists, so index 0 is the "True" choice here too.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control894(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control895()
        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control896()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Builds AddCreatorToTemplatePermissions as a horizontal radio list without AutoPostBack, so
    ''' the selection travels only with a later form submit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAddCreatorToTemplatePermissions() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.AddCreatorToTemplatePermissions = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AddCreatorToTemplatePermissions"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control894(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 187496, 316, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the caption for HideInbuiltTemplates. It ends in a non-breaking space, so the radio
    ''' buttons follow on the same line.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control897() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <strong>Hide the Inbuilt Password List Templates from all users:</strong>&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 187812, 197, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes, Value "True". Unlike the Yes items of the earlier radio lists, it is not preselected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control899() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' No, Value "False", also not preselected, so HideInbuiltTemplates starts with neither button
    ''' chosen.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control900() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes then No. With neither selected, SelectedIndex stays -1 and SelectedValue is an
    ''' empty string until a value is chosen or assigned.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control898(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control899()
        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control900()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Builds HideInbuiltTemplates. AutoPostBack is on, so choosing Yes or No submits the page
    ''' immediately.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHideInbuiltTemplates() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.HideInbuiltTemplates = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HideInbuiltTemplates"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.AutoPostBack = True
        Me.__BuildControl__control898(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 188009, 309, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the caption for CopyTemplateFields, including the note that the copy does not apply
    ''' to the Add Password List Wizard.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control901() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <strong>When copying settings from a Template to a Password List, also copy" & _
            " the following field values:</strong>&nbsp;(not applicable to Add Password List " & _
            "Wizard)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 188318, 256, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Password List Name check box, Value "True".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control903() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Password List Name"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Description check box, also Value "True". Because both items share a Value, the field meant
    ''' is known only from its index (0 for name, 1 for description) or its Text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control904() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Description"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills CopyTemplateFields with the name at index 0 and the description at index 1, neither
    ''' ticked at first.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control902(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control903()
        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control904()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Builds CopyTemplateFields with AutoPostBack on, so ticking or unticking either field posts
    ''' back immediately.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlCopyTemplateFields() As Global.System.Web.UI.WebControls.CheckBoxList
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBoxList
        __ctrl = New Global.System.Web.UI.WebControls.CheckBoxList
        Me.CopyTemplateFields = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CopyTemplateFields"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.AutoPostBack = True
        Me.__BuildControl__control902(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 188574, 324, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the caption for ShowAllTemplates, ending in a non-breaking space before the buttons.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control905() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <strong>On screens which shows Password List Templates:</strong>&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 188898, 164, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Value "True" means every Template is shown, whatever the user's permissions.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control907() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Show All Templates regardless of the user's permissions"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Value "False" limits the display to Templates the user can access.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control908() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "Show only Templates the user has access to"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the show-all item at index 0 and the access-only item at index 1; neither is
    ''' preselected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control906(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control907()
        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control908()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Builds ShowAllTemplates with AutoPostBack, so switching between the two choices posts back
    ''' at once.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlShowAllTemplates() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.ShowAllTemplates = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ShowAllTemplates"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __ctrl.AutoPostBack = True
        Me.__BuildControl__control906(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 189062, 397, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the caption for AllowImageChangeLinkingTemplate, noting that it does not apply to
    ''' the Add Password List Wizard.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control909() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <strong>When copying settings from a Template to a Password List, allow a di" & _
            "fferent image for the Password List to be selected:</strong>&nbsp;(not applicable" & _
            " to Add Password List Wizard)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 189459, 281, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes, Value "True", preselected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control911() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Selected = True
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' No, Value "False", not preselected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control912() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes at index 0 and No at index 1, so the starting SelectedValue is "True".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control910(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control911()
        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control912()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Builds AllowImageChangeLinkingTemplate as a radio list without AutoPostBack. Yes is the
    ''' starting choice, set by its item factory.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAllowImageChangeLinkingTemplate() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.AllowImageChangeLinkingTemplate = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowImageChangeLinkingTemplate"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control910(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 189740, 316, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the caption for OverrideNewSharedPasswordListSettings, including the note that it is
    ''' ignored when the Linked to Template option is selected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control913() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                           " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         <strong>When creating new Shared Password Lists, if there is a User Account P" & _
            "olicy or a User Preference setting which copies settings/permissions from a Temp" & _
            "late, allow the user to override these setting:</strong>&nbsp;(will be ignored if" & _
            " the Linked to Template option is selected)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 190056, 435, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes, Value "True", not preselected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control915() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' No, Value "False", preselected. This reverses the default of the lists that preselect Yes,
    ''' so overriding starts disallowed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control916() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Selected = True
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes at index 0 and No at index 1. With No preselected, SelectedIndex starts at 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control914(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control915()
        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control916()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Builds OverrideNewSharedPasswordListSettings as a horizontal radio list without
    ''' AutoPostBack.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlOverrideNewSharedPasswordListSettings() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.OverrideNewSharedPasswordListSettings = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OverrideNewSharedPasswordListSettings"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control914(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 190491, 322, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the caption for OverrideNewPrivatePasswordListSettings, the private-list counterpart
    ''' of the shared-list setting above.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control917() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <strong>When creating new Private Password Lists, if there is a User Account " & _
            "Policy setting which copies settings from a Template, allow the user to override" & _
            " these setting:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 190813, 307, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes, Value "True", not preselected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control919() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' No, Value "False", preselected, so this list also starts on No, like the shared-list
    ''' setting.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control920() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Selected = True
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes then No, so the starting SelectedValue is "False" and SelectedIndex is 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control918(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control919()
        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control920()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Builds OverrideNewPrivatePasswordListSettings without AutoPostBack.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlOverrideNewPrivatePasswordListSettings() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.OverrideNewPrivatePasswordListSettings = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "OverrideNewPrivatePasswordListSettings"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control918(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 191120, 323, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the caption for AutoSelectLinkTemplate, which ends in a br so the buttons start on a
    ''' new line.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control921() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <strong>When creating a new Password List, and copying settings from a Templa" & _
            "te, automatically select the option to link the Password List to the Template:</s" & _
            "trong>&nbsp;(not applicable to Add Password List Wizard)<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 191443, 314, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes, Value "True", not preselected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control923() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' No, Value "False", not preselected either.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control924() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes then No. With neither preselected, the list starts with SelectedIndex -1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control922(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control923()
        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control924()
        __ctrl.Add(listItem)

    End Sub

    ''' <summary>
    ''' Builds AutoSelectLinkTemplate as a radio list without AutoPostBack, starting with no choice
    ''' made.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAutoSelectLinkTemplate() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.AutoSelectLinkTemplate = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AutoSelectLinkTemplate"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control922(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 191757, 291, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns the caption for the setting on letting users uncheck the link to a Template, ending
    ''' in a br.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control925() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <strong>When creating a new Password List, and the settings are being Linked " & _
            "to a Template, allow users to uncheck the option for linking it to the Template:<" & _
            "/strong>&nbsp;(not applicable to Add Password List Wizard)<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 192048, 316, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes, Value "True", not preselected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control927() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' No, Value "False", not preselected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control928() As Global.System.Web.UI.WebControls.ListItem

        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the collection it is given with Yes at index 0 and No at index 1, neither selected. It
    ''' appends rather than replaces, so any items already in the collection stay ahead of these
    ''' two.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control926(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim listItem As Global.System.Web.UI.WebControls.ListItem

        listItem = Me.__BuildControl__control927()
        __ctrl.Add(listItem)

        listItem = Me.__BuildControl__control928()
        __ctrl.Add(listItem)

    End Sub

End Class
End Namespace
