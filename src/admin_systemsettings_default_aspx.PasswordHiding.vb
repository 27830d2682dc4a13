' Builds the server controls for one section of a system settings page that governs how passwords
' are shown and hidden. Each builder method creates a single control and sets its ID, size,
' attributes and list items. Named inputs are also stored in page fields, so page code can read
' what the user entered. LiteralControl builders carry the fixed HTML between the inputs:
' headings, notes, line breaks and table tags. Container builders call their child builders in a
' fixed order and append each result, so the order of calls is the order of the rendered markup.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Returns a static HTML fragment. It starts with the note "specify 0 to disable", then adds
    ''' line breaks and the bold heading for the fixed-length password masking option. Where this
    ''' text sits relative to the inputs depends on the parent that adds it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1031() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl

    __ctrl = New System.Web.UI.LiteralControl
    ' ChrW(13) & ChrW(10) is a CR LF pair, and the runs of spaces only indent the emitted HTML.
    ' The markup the browser uses is the &nbsp;, the <br /> tags and the <strong> heading.
    __ctrl.Text = "&nbsp;specify 0 to disable" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <strong>For the Passwords column " &
        "in grids, show a fixed character length for the password i.e all records set to " &
        "***********:</strong><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "

    ' Every builder in this class passes its new control to __PageInspector_SetTraceData before
    ' returning it, with fixed numeric arguments and a flag. The flag is True for LiteralControl
    ' fragments and False for input and container controls.
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 210652, 266, True)

    Return __ctrl
End Function

    ''' <summary>
    ''' Creates the TextBox for the masking length and stores it in the PasswordMaskingLength field.
    ''' Code elsewhere on the page reads and writes the setting through that field. The literal
    ''' built by __BuildControl__control1032 carries its hint "specify 0 to show actual length".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordMaskingLength() As Global.System.Web.UI.WebControls.TextBox
    Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

    __ctrl = New Global.System.Web.UI.WebControls.TextBox
    ' The field is assigned to the same instance that is returned. This keeps the page's reference
    ' and the control placed in the tree as one object, so values posted back to it can be read
    ' through the field.
    Me.PasswordMaskingLength = __ctrl
    ' ApplyStyleSheetSkin applies the page's style sheet theme skin first. Properties set on the
    ' lines after it then take precedence over any skin value for the same property.
    Me.PasswordMaskingLength.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "PasswordMaskingLength"
    ' MaxLength limits the characters the browser lets the user type to 100. It does not check
    ' that the entry is a number, so a non-numeric or negative value has to be handled by whatever
    ' code parses this field.
    __ctrl.MaxLength = 100
    __ctrl.Width = New System.Web.UI.WebControls.Unit(150.0!, System.Web.UI.WebControls.UnitType.Pixel)
    ' IAttributeAccessor.SetAttribute writes a raw HTML attribute, here an inline style. It is
    ' emitted as given, separately from the typed Width property set above.
    CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 7px;")

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 210918, 124, False)

    Return __ctrl
End Function

    ''' <summary>
    ''' Static fragment holding the "specify 0 to show actual length" hint, followed by the bold
    ''' heading for the fields to hide when users request access to passwords.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1032() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl

    __ctrl = New System.Web.UI.LiteralControl
    __ctrl.Text = "&nbsp;specify 0 to show actual length" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <strong>When users are 'Requesting A" &
        "ccess' to passwords, hide the following fields due to possible sensitive informat" &
        "ion being stored in them:</strong><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 211042, 294, True)

    Return __ctrl
End Function

    ''' <summary>
    ''' First item of the HideFieldsRequestAccess check box list, labelled UserName.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1034() As System.Web.UI.WebControls.ListItem
    Dim __ctrl As System.Web.UI.WebControls.ListItem

    __ctrl = New System.Web.UI.WebControls.ListItem
    ' All three items in this check box list share the Value "True". Code reading the selection
    ' cannot tell them apart by Value and must use each item's Text or its position in Items.
    __ctrl.Value = "True"
    __ctrl.Text = "UserName"

    Return __ctrl
End Function

''' <summary>
''' Second check box item, labelled Description, with the same shared Value.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()>
Private Function __BuildControl__control1035() As System.Web.UI.WebControls.ListItem
    Dim __ctrl As System.Web.UI.WebControls.ListItem

    __ctrl = New System.Web.UI.WebControls.ListItem
    __ctrl.Value = "True"
    __ctrl.Text = "Description"

    Return __ctrl
End Function

''' <summary>
''' Third check box item, labelled Notes, with the same shared Value.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()>
Private Function __BuildControl__control1036() As System.Web.UI.WebControls.ListItem
    Dim __ctrl As System.Web.UI.WebControls.ListItem

    __ctrl = New System.Web.UI.WebControls.ListItem
    __ctrl.Value = "True"
    __ctrl.Text = "Notes"

    Return __ctrl
End Function

''' <summary>
''' Fills the list item collection it is given with the UserName, Description and Notes items. It
''' adds nothing if called on a list that already has items, so calling it twice would duplicate all
''' three.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()>
Private Sub __BuildControl__control1033(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
    Dim listItem As System.Web.UI.WebControls.ListItem

    ' The Add order fixes the indexes: UserName at 0, Description at 1, Notes at 2. Any code that
    ' picks items by index depends on this order.
    listItem = Me.__BuildControl__control1034()
    __ctrl.Add(listItem)

    listItem = Me.__BuildControl__control1035()
    __ctrl.Add(listItem)

    listItem = Me.__BuildControl__control1036()
    __ctrl.Add(listItem)

End Sub

''' <summary>
''' Creates the CheckBoxList of fields to hide during access requests and stores it in
''' HideFieldsRequestAccess. None of its items is preselected, so with no saved state all three
''' boxes render unchecked.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()>
Private Function __BuildControlHideFieldsRequestAccess() As Global.System.Web.UI.WebControls.CheckBoxList
    Dim __ctrl As Global.System.Web.UI.WebControls.CheckBoxList

    __ctrl = New Global.System.Web.UI.WebControls.CheckBoxList
    Me.HideFieldsRequestAccess = __ctrl
    Me.HideFieldsRequestAccess.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "HideFieldsRequestAccess"
    ' Horizontal direction lays the three check boxes out in a single row instead of stacking
    ' them.
    __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
    ' Items are filled after ID and layout are set. The list's own Items collection is passed in,
    ' so the helper adds directly to this control.
    Me.__BuildControl__control1033(__ctrl.Items)

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 211336, 376, False)

    Return __ctrl
End Function

    ''' <summary>
    ''' Static fragment with spacing and the bold question of whether users with only Guest
    ''' permissions to a Password List may create password records. The trailing &amp;nbsp;
    ''' separates it from the info icon that Image5 provides.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1037() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl

    __ctrl = New System.Web.UI.LiteralControl
    __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />       " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         <strong>Allow users to create password" &
        " records when they only have Guest permissions to the Password List:</strong>&nbs" &
        "p;"

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 211712, 197, True)

    Return __ctrl
End Function

    ''' <summary>
    ''' Creates the info icon shown beside the Guest permissions question and stores it in the
    ''' Image5 field. The "~/" in ImageUrl is resolved against the application root when the control
    ''' renders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage5() As Global.System.Web.UI.WebControls.Image
    Dim __ctrl As Global.System.Web.UI.WebControls.Image

    __ctrl = New Global.System.Web.UI.WebControls.Image
    Me.Image5 = __ctrl
    Me.Image5.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "Image5"
    __ctrl.ImageUrl = "~/images/comment.png"
    __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsMiddle
    ' The tooltip is the only place on this icon that explains when Guest permissions apply. It
    ' appears when the user hovers over the image.
    __ctrl.ToolTip = "Guest permissions are applied to a Password List when access to individual passwor" &
        "d records is granted"

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 211909, 208, False)

    Return __ctrl
End Function

    ''' <summary>
    ''' Static fragment holding a line break and indentation, placing the following radio list on
    ''' its own line.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1038() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl

    __ctrl = New System.Web.UI.LiteralControl
    __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 212117, 58, True)

    Return __ctrl
End Function

    ''' <summary>
    ''' "Yes" item of the GuestCanCreatePasswords list, preselected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1040() As System.Web.UI.WebControls.ListItem
    Dim __ctrl As System.Web.UI.WebControls.ListItem

    __ctrl = New System.Web.UI.WebControls.ListItem
    __ctrl.Value = "True"
    ' Selected = True makes "Yes" the checked option whenever no other value is loaded into the
    ' list. Because of this a page that never sets the list still submits "True".
    __ctrl.Selected = True
    __ctrl.Text = "Yes"

    Return __ctrl
End Function

''' <summary>
''' "No" item of the guest radio list, with Value "False".
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()>
Private Function __BuildControl__control1041() As System.Web.UI.WebControls.ListItem
    Dim __ctrl As System.Web.UI.WebControls.ListItem

    __ctrl = New System.Web.UI.WebControls.ListItem
    __ctrl.Value = "False"
    __ctrl.Text = "No"

    Return __ctrl
End Function

''' <summary>
''' Adds the Yes ("True") and No ("False") items to the given collection in that order. This places
''' Yes at index 0 and No at index 1.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()>
Private Sub __BuildControl__control1039(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
    Dim listItem As System.Web.UI.WebControls.ListItem

    listItem = Me.__BuildControl__control1040()
    __ctrl.Add(listItem)

    listItem = Me.__BuildControl__control1041()
    __ctrl.Add(listItem)

End Sub

''' <summary>
''' Creates the radio list for the Guest question and stores it in GuestCanCreatePasswords. A
''' RadioButtonList allows only one selection, so reading its SelectedValue yields "True" or
''' "False".
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()>
Private Function __BuildControlGuestCanCreatePasswords() As Global.System.Web.UI.WebControls.RadioButtonList
    Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

    __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
    Me.GuestCanCreatePasswords = __ctrl
    Me.GuestCanCreatePasswords.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "GuestCanCreatePasswords"
    __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
    ' The list is built empty and then filled by __BuildControl__control1039, which supplies the
    ' preselected Yes item.
    Me.__BuildControl__control1039(__ctrl.Items)

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 212175, 308, False)

    Return __ctrl
End Function

    ''' <summary>
    ''' Static fragment with the bold question of whether users with only View permissions may
    ''' create password records, followed by a line break before its radio list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1042() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl

    __ctrl = New System.Web.UI.LiteralControl
    __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <strong>Allow users to create pass" &
        "word records when they only have View permissions to the Password List:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 212483, 240, True)

    Return __ctrl
End Function

    ''' <summary>
    ''' "Yes" item of the ViewCanCreatePasswords list, preselected like its Guest counterpart.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1044() As System.Web.UI.WebControls.ListItem
    Dim __ctrl As System.Web.UI.WebControls.ListItem

    __ctrl = New System.Web.UI.WebControls.ListItem
    __ctrl.Value = "True"
    __ctrl.Selected = True
    __ctrl.Text = "Yes"

    Return __ctrl
End Function

''' <summary>
''' "No" item of the View radio list, with Value "False".
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()>
Private Function __BuildControl__control1045() As System.Web.UI.WebControls.ListItem
    Dim __ctrl As System.Web.UI.WebControls.ListItem

    __ctrl = New System.Web.UI.WebControls.ListItem
    __ctrl.Value = "False"
    __ctrl.Text = "No"

    Return __ctrl
End Function

''' <summary>
''' Adds Yes then No to the View list's items, mirroring __BuildControl__control1039 but with
''' separate ListItem instances, since one item cannot be shared between two lists.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()>
Private Sub __BuildControl__control1043(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
    Dim listItem As System.Web.UI.WebControls.ListItem

    listItem = Me.__BuildControl__control1044()
    __ctrl.Add(listItem)

    listItem = Me.__BuildControl__control1045()
    __ctrl.Add(listItem)

End Sub

''' <summary>
''' Creates the View-permission radio list and stores it in ViewCanCreatePasswords. Its items
''' default to "True" in the same way as the Guest list.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()>
Private Function __BuildControlViewCanCreatePasswords() As Global.System.Web.UI.WebControls.RadioButtonList
    Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

    __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
    Me.ViewCanCreatePasswords = __ctrl
    Me.ViewCanCreatePasswords.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "ViewCanCreatePasswords"
    __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
    Me.__BuildControl__control1043(__ctrl.Items)

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 212723, 307, False)

    Return __ctrl
End Function

    ''' <summary>
    ''' Static fragment with the bold heading for automatically hiding visible passwords. It states
    ''' that the condition values are measured in seconds.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1046() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl

    __ctrl = New System.Web.UI.LiteralControl
    __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                           " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <strong>Automatically" &
        " hide visible passwords based on the following conditions (in seconds):</strong>" &
        "&nbsp;<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 213030, 250, True)

    Return __ctrl
End Function

    ''' <summary>
    ''' "Set Time" item of the hide-mode radio list, Value "T", preselected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1048() As System.Web.UI.WebControls.ListItem
    Dim __ctrl As System.Web.UI.WebControls.ListItem

    __ctrl = New System.Web.UI.WebControls.ListItem
    __ctrl.Value = "T"
    ' Preselecting "T" matches the initial panel state. HP_SetTime renders visible, while
    ' HP_Complexity carries display: none.
    __ctrl.Selected = True
    __ctrl.Text = "Set Time"

    Return __ctrl
End Function

''' <summary>
''' "Password Complexity" item, Value "C".
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()>
Private Function __BuildControl__control1049() As System.Web.UI.WebControls.ListItem
    Dim __ctrl As System.Web.UI.WebControls.ListItem

    __ctrl = New System.Web.UI.WebControls.ListItem
    __ctrl.Value = "C"
    __ctrl.Text = "Password Complexity"

    Return __ctrl
End Function

''' <summary>
''' "Password Length" item, Value "L".
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()>
Private Function __BuildControl__control1050() As System.Web.UI.WebControls.ListItem
    Dim __ctrl As System.Web.UI.WebControls.ListItem

    __ctrl = New System.Web.UI.WebControls.ListItem
    __ctrl.Value = "L"
    __ctrl.Text = "Password Length"

    Return __ctrl
End Function

''' <summary>
''' Adds the three hide modes in the order T, C, L. These single-letter values are what the list
''' submits as SelectedValue.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()>
Private Sub __BuildControl__control1047(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
    Dim listItem As System.Web.UI.WebControls.ListItem

    listItem = Me.__BuildControl__control1048()
    __ctrl.Add(listItem)

    listItem = Me.__BuildControl__control1049()
    __ctrl.Add(listItem)

    listItem = Me.__BuildControl__control1050()
    __ctrl.Add(listItem)

End Sub

''' <summary>
''' Creates the radio list that chooses how passwords auto-hide and stores it in
''' HidePasswordsRadioButton. Its selected mode decides which option panel the user should see.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()>
Private Function __BuildControlHidePasswordsRadioButton() As Global.System.Web.UI.WebControls.RadioButtonList
    Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

    __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
    Me.HidePasswordsRadioButton = __ctrl
    Me.HidePasswordsRadioButton.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "HidePasswordsRadioButton"
    __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
    ' The onclick attribute calls the client function showHidePasswordsOptions() on every click
    ' inside the rendered list. Switching panels therefore happens in the browser without a
    ' postback, and that function must exist in the page's script.
    CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "showHidePasswordsOptions();")
    Me.__BuildControl__control1047(__ctrl.Items)

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 213280, 447, False)

    Return __ctrl
End Function

    ''' <summary>
    ''' Whitespace-only fragment (two CR LF pairs and indentation). It affects only the layout of
    ''' the HTML source.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1051() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl

    __ctrl = New System.Web.UI.LiteralControl
    __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 213727, 28, True)

    Return __ctrl
End Function

    ''' <summary>
    ''' Whitespace fragment placed first inside the HP_SetTime div, ahead of the AutoHidePasswords
    ''' box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1052() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl

    __ctrl = New System.Web.UI.LiteralControl
    __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 213851, 30, True)

    Return __ctrl
End Function

    ''' <summary>
    ''' Creates the TextBox for the Set Time option and stores it in AutoHidePasswords. The heading
    ''' from __BuildControl__control1046 gives its unit as seconds, and the next fragment says 0
    ''' disables it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAutoHidePasswords() As Global.System.Web.UI.WebControls.TextBox
    Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

    __ctrl = New Global.System.Web.UI.WebControls.TextBox
    Me.AutoHidePasswords = __ctrl
    Me.AutoHidePasswords.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "AutoHidePasswords"
    __ctrl.MaxLength = 100
    __ctrl.Width = New System.Web.UI.WebControls.Unit(150.0!, System.Web.UI.WebControls.UnitType.Pixel)
    CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 7px;")

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 213881, 120, False)

    Return __ctrl
End Function

    ''' <summary>
    ''' Fragment placed after AutoHidePasswords inside HP_SetTime, holding the "specify 0 to
    ''' disable" hint.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1053() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl

    __ctrl = New System.Web.UI.LiteralControl
    __ctrl.Text = "&nbsp;specify 0 to disable" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 214001, 52, True)

    Return __ctrl
End Function

''' <summary>
''' Builds the div panel for the Set Time mode and stores it in HP_SetTime. It holds the seconds box
''' between a leading whitespace fragment and the trailing hint.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()>
Private Function __BuildControlHP_SetTime() As System.Web.UI.HtmlControls.HtmlGenericControl
    Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

    __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
    Me.HP_SetTime = __ctrl
    Me.HP_SetTime.ID = "HP_SetTime"
    ' Visible = True keeps this panel in the rendered output. Setting Visible = False would leave
    ' it out of the HTML entirely, so client script would have nothing to show.
    Me.HP_SetTime.Visible = True
    CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; padding-left: 7px;")

    ' Children are appended through IParserAccessor.AddParsedSubObject, which places each one in
    ' the div's Controls collection in call order.
    Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

    ' The order here is whitespace, text box, hint. Swapping the calls would move the hint in
    ' front of the input.
    __parser.AddParsedSubObject(Me.__BuildControl__control1052())

    ' The local variable only holds the box briefly before appending it. The AutoHidePasswords
    ' field already refers to the same instance.
    Dim throwAwayAutoHidePasswords As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlAutoHidePasswords()
    __parser.AddParsedSubObject(throwAwayAutoHidePasswords)

    __parser.AddParsedSubObject(Me.__BuildControl__control1053())

    ' The panel itself is registered last, after all three children have been appended.
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 213755, 304, False)

    Return __ctrl
End Function

    ''' <summary>
    ''' Whitespace fragment of two CR LF pairs and indentation.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1054() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl

    __ctrl = New System.Web.UI.LiteralControl
    __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 214059, 28, True)

    Return __ctrl
End Function

    ''' <summary>
    ''' Opens the table for the complexity panel. The first row holds five 75-pixel header cells,
    ''' Very Poor through Excellent, about 375 pixels across. The fragment then opens the second row
    ''' and its first &lt;td&gt;, which is left unclosed so the next control lands inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1055() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl

    __ctrl = New System.Web.UI.LiteralControl
    ' ChrW(34) is the double quote character, used to write the quoted HTML attribute values such
    ' as cellpadding="0".
    __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <table cellpadding=" & Global.Microsoft.VisualBasic.ChrW(34) & "0" & Global.Microsoft.VisualBasic.ChrW(34) & " cellspacing = " & Global.Microsoft.VisualBasic.ChrW(34) & "0" & Global.Microsoft.VisualBasic.ChrW(34) & " border=" & Global.Microsoft.VisualBasic.ChrW(34) & "0" & Global.Microsoft.VisualBasic.ChrW(34) & ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                " &
        "                <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td valign=" & Global.Microsoft.VisualBasic.ChrW(34) & "top" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "width: 75px; height: 15px;" & Global.Microsoft.VisualBasic.ChrW(34) & ">Very Poor</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td valig" &
        "n=" & Global.Microsoft.VisualBasic.ChrW(34) & "top" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "width: 75px; height: 15px;" & Global.Microsoft.VisualBasic.ChrW(34) & ">Weak</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td valign=" & Global.Microsoft.VisualBasic.ChrW(34) & "top" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "width: 75px; height:" &
        " 15px;" & Global.Microsoft.VisualBasic.ChrW(34) & ">Average</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td valign=" & Global.Microsoft.VisualBasic.ChrW(34) & "top" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "width: 75px; height: 15px;" & Global.Microsoft.VisualBasic.ChrW(34) & ">Strong</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " &
        "                      <td valign=" & Global.Microsoft.VisualBasic.ChrW(34) & "top" & Global.Microsoft.VisualBasic.ChrW(34) & " style=" & Global.Microsoft.VisualBasic.ChrW(34) & "width: 75px; height: 15px;" & Global.Microsoft.VisualBasic.ChrW(34) & ">Excellent</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                              " &
        "  <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td>"

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 214186, 749, True)

    Return __ctrl
End Function

''' <summary>
''' Creates the Very Poor input and stores it in VeryPoorComplexity. It sits in the first cell of
''' the second row, under the Very Poor header.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()>
Private Function __BuildControlVeryPoorComplexity() As Global.System.Web.UI.WebControls.TextBox
    Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

    __ctrl = New Global.System.Web.UI.WebControls.TextBox
    Me.VeryPoorComplexity = __ctrl
    Me.VeryPoorComplexity.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "VeryPoorComplexity"
    __ctrl.MaxLength = 100
    ' Each complexity box is 50 pixels wide, narrower than its 75-pixel header cell, so each input
    ' fits inside its column.
    __ctrl.Width = New System.Web.UI.WebControls.Unit(50.0!, System.Web.UI.WebControls.UnitType.Pixel)

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 214935, 95, False)

    Return __ctrl
End Function

    ''' <summary>
    ''' Closes the current cell and opens the next one. The same "&lt;/td&gt;&lt;td&gt;" fragment is
    ''' repeated between each pair of complexity boxes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1056() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl

    __ctrl = New System.Web.UI.LiteralControl
    __ctrl.Text = "</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td>"

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 215030, 47, True)

    Return __ctrl
End Function

''' <summary>
''' Creates the Weak input and stores it in WeakComplexity, placed in the second column.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()>
Private Function __BuildControlWeakComplexity() As Global.System.Web.UI.WebControls.TextBox
    Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

    __ctrl = New Global.System.Web.UI.WebControls.TextBox
    Me.WeakComplexity = __ctrl
    Me.WeakComplexity.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "WeakComplexity"
    __ctrl.MaxLength = 100
    __ctrl.Width = New System.Web.UI.WebControls.Unit(50.0!, System.Web.UI.WebControls.UnitType.Pixel)

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 215077, 91, False)

    Return __ctrl
End Function

    ''' <summary>
    ''' Cell separator between the Weak and Average boxes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1057() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl

    __ctrl = New System.Web.UI.LiteralControl
    __ctrl.Text = "</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td>"

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 215168, 47, True)

    Return __ctrl
End Function

''' <summary>
''' Creates the Average input and stores it in AverageComplexity, placed in the third column.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()>
Private Function __BuildControlAverageComplexity() As Global.System.Web.UI.WebControls.TextBox
    Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

    __ctrl = New Global.System.Web.UI.WebControls.TextBox
    Me.AverageComplexity = __ctrl
    Me.AverageComplexity.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "AverageComplexity"
    __ctrl.MaxLength = 100
    __ctrl.Width = New System.Web.UI.WebControls.Unit(50.0!, System.Web.UI.WebControls.UnitType.Pixel)

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 215215, 94, False)

    Return __ctrl
End Function

    ''' <summary>
    ''' Cell separator between the Average and Strong boxes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1058() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl

    __ctrl = New System.Web.UI.LiteralControl
    __ctrl.Text = "</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td>"

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 215309, 47, True)

    Return __ctrl
End Function

''' <summary>
''' Creates the Strong input and stores it in StrongComplexity, placed in the fourth column.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()>
Private Function __BuildControlStrongComplexity() As Global.System.Web.UI.WebControls.TextBox
    Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

    __ctrl = New Global.System.Web.UI.WebControls.TextBox
    Me.StrongComplexity = __ctrl
    Me.StrongComplexity.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "StrongComplexity"
    __ctrl.MaxLength = 100
    __ctrl.Width = New System.Web.UI.WebControls.Unit(50.0!, System.Web.UI.WebControls.UnitType.Pixel)

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 215356, 93, False)

    Return __ctrl
End Function

    ''' <summary>
    ''' Cell separator between the Strong and Excellent boxes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1059() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl

    __ctrl = New System.Web.UI.LiteralControl
    __ctrl.Text = "</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td>"

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 215449, 47, True)

    Return __ctrl
End Function

''' <summary>
''' Creates the Excellent input and stores it in ExcellentComplexity, placed in the fifth and last
''' column.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()>
Private Function __BuildControlExcellentComplexity() As Global.System.Web.UI.WebControls.TextBox
    Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

    __ctrl = New Global.System.Web.UI.WebControls.TextBox
    Me.ExcellentComplexity = __ctrl
    Me.ExcellentComplexity.ApplyStyleSheetSkin(Me)
    __ctrl.ID = "ExcellentComplexity"
    __ctrl.MaxLength = 100
    __ctrl.Width = New System.Web.UI.WebControls.Unit(50.0!, System.Web.UI.WebControls.UnitType.Pixel)

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 215496, 96, False)

    Return __ctrl
End Function

    ''' <summary>
    ''' Closes the last cell, the second row and the table that __BuildControl__control1055 opened.
    ''' Together the fragments form one well-formed table only when they are appended in the order
    ''' HP_Complexity uses.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1060() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl

    __ctrl = New System.Web.UI.LiteralControl
    __ctrl.Text = "</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 215592, 108, True)

    Return __ctrl
End Function

''' <summary>
''' Builds the div panel for the Password Complexity mode and stores it in HP_Complexity. It holds
''' the five-column table of per-level inputs.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()>
Private Function __BuildControlHP_Complexity() As System.Web.UI.HtmlControls.HtmlGenericControl
    Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

    __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
    Me.HP_Complexity = __ctrl
    Me.HP_Complexity.ID = "HP_Complexity"
    ' The panel is hidden with CSS display: none rather than Visible = False. Its markup and
    ' inputs are therefore still sent to the browser, where showHidePasswordsOptions can reveal it
    ' when the "C" mode is chosen.
    CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px; padding-left: 7px; display: none;")

    Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

    ' The appends below alternate between markup fragments and text boxes: table opener, box,
    ' separator, box and so on, ending with the closer. Each box must come between the fragments
    ' that open and close its cell, or the table markup breaks.
    __parser.AddParsedSubObject(Me.__BuildControl__control1055())

    Dim throwAwayVeryPoorComplexity As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlVeryPoorComplexity()
    __parser.AddParsedSubObject(throwAwayVeryPoorComplexity)

    __parser.AddParsedSubObject(Me.__BuildControl__control1056())

    Dim throwAwayWeakComplexity As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlWeakComplexity()
    __parser.AddParsedSubObject(throwAwayWeakComplexity)

    __parser.AddParsedSubObject(Me.__BuildControl__control1057())

    Dim throwAwayAverageComplexity As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlAverageComplexity()
    __parser.AddParsedSubObject(throwAwayAverageComplexity)

    __parser.AddParsedSubObject(Me.__BuildControl__control1058())

    Dim throwAwayStrongComplexity As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlStrongComplexity()
    __parser.AddParsedSubObject(throwAwayStrongComplexity)

    __parser.AddParsedSubObject(Me.__BuildControl__control1059())

    Dim throwAwayExcellentComplexity As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlExcellentComplexity()
    __parser.AddParsedSubObject(throwAwayExcellentComplexity)

    ' The closing fragment has to be appended last so that </td>, </tr> and </table> follow the
    ' Excellent box.
    __parser.AddParsedSubObject(Me.__BuildControl__control1060())

    ' The panel is registered only after all eleven children (six fragments and five text boxes)
    ' have been appended.
    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 214087, 1619, False)

    Return __ctrl
End Function

    ''' <summary>
    ''' Whitespace-only fragment of two CR LF pairs and indentation. Its place among the page's
    ''' controls is set by the code that adds it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1061() As System.Web.UI.LiteralControl
    Dim __ctrl As System.Web.UI.LiteralControl

    __ctrl = New System.Web.UI.LiteralControl
    __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "

    Me.__PageInspector_SetTraceData(__ctrl, Nothing, 215706, 28, True)

    Return __ctrl
End Function

End Class
End Namespace
