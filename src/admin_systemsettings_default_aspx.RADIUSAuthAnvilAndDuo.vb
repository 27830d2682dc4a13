' Builds a run of the system settings page's control tree: text boxes and Yes/No radio lists for
' RADIUS settings, three token-based login provider sections and an email temporary pin code
' section, joined by literal HTML fragments. Each input function creates one control, stores it in
' the matching page field so the base class can read it, applies the page's style sheet skin, sets
' ID and layout, and returns the control to its caller. Radio lists are filled by a helper Sub
' that adds a True/Yes item and then a False/No item, each built by its own function, and default
' choices come from the Selected flags on those items. The literal functions hold the markup
' between inputs, and many leave a tag such as "<td>" or a fieldset open for the next control to
' sit inside. The returned controls must therefore be added to the parent in this document's
' sequence, or the rendered table and fieldset nesting breaks.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the RADIUSTTL text box, 400 pixels wide, inside the cell left open by the preceding
    ''' markup. ApplyStyleSheetSkin runs before the explicit property assignments, so those
    ''' assignments take precedence over any skin values for the same properties.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSTTL() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        ' Stores the new box in the page field before configuring it, so the field and the tree
        ' always refer to the same instance.
        Me.RADIUSTTL = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RADIUSTTL"
        ' MaxLength is rendered as the input's maxlength attribute, which limits typing in the
        ' browser; the TextBox itself does not trim a longer posted value.
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(400.0R, UnitType.Pixel)
        ' The box starts empty; on a postback the posted value replaces this during the page's
        ' load of post data.
        __ctrl.Text = ""
        ' Passes the control and fixed position data to the page inspector hook; input controls
        ' pass False as the last element, literal fragments pass True.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95378, 95, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the RADIUS cell, row and table, then labels the read-only choice whose radio list
    ''' follows. It has to be added after RADIUSTTL and before RADIUSUsernameReadOnly so that the
    ''' "&lt;td&gt;" left open earlier is the one closed here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control375() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>   " & vbCrLf & "                            " & vbCrLf & "                            <br />" & vbCrLf & "                            <strong>Make the RADIUS Username field on the login screen read only:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95473, 329, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes item for RADIUSUsernameReadOnly; neither this item nor its No partner sets Selected, so
    ''' the list renders with no choice made and SelectedIndex is -1 until something selects an
    ''' item.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control377() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control378() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the two items to the supplied collection in a fixed order, Yes first and No second.
    ''' With the horizontal layout Yes therefore appears on the left, and index 0 means True and
    ''' index 1 means False.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control376(ByVal __ctrl As ListItemCollection)
        Dim __item1 As ListItem = Me.__BuildControl__control377()
        __ctrl.Add(__item1)
        Dim __item2 As ListItem = Me.__BuildControl__control378()
        __ctrl.Add(__item2)
    End Sub

    ''' <summary>
    ''' Builds RADIUSUsernameReadOnly as a horizontal two-choice list. Its items are added through
    ''' the Items collection after the skin and ID are set, so the list is complete before it is
    ''' registered and returned.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSUsernameReadOnly() As RadioButtonList
        Dim __ctrl As RadioButtonList = New RadioButtonList()
        Me.RADIUSUsernameReadOnly = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RADIUSUsernameReadOnly"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control376(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95802, 307, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the RADIUS div and fieldset, opens the next provider's fieldset with a two-row table,
    ''' and leaves the first value cell open for AuthAnvilURL.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control379() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("                    " & vbCrLf & "                        </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & "                        " & vbCrLf & "                    <br />" & vbCrLf & "                                                                " & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">AuthAnvil Two-Factor Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            <strong>Specify your AuthAnvil Web Services URL and SiteID here:</strong> (the AuthAnvil URL is generally in the format of https://yourFullyQualifiedDomain.com/AuthAnvil/sas.asmx)" & vbCrLf & "                            <br /><br />" & vbCrLf & "                                <table style=""border: 0px; padding: 0px;"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 110px;""><strong>AuthAnvil URL</strong>:&nbsp;</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 96109, 923, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds AuthAnvilURL, a 300 pixel text box placed in the open cell; its value arrives as
    ''' plain text with no format check on the control.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthAnvilURL() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.AuthAnvilURL = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AuthAnvilURL"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97032, 98, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Ends the URL row and starts the SiteID row, again leaving a "&lt;td&gt;" open that
    ''' AuthAnvilSiteID fills and the next literal closes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control380() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 110px;""><strong>AuthAnvil SiteID</strong>:&nbsp;</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97130, 233, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds AuthAnvilSiteID with the same 300 pixel width and 100 character browser limit as the
    ''' URL box above it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthAnvilSiteID() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.AuthAnvilSiteID = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AuthAnvilSiteID"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97363, 101, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the SiteID cell and the table, then labels the auto-populate choice that comes next.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control381() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                            <strong>Auto-populate the AuthAnvil Username field for the user:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97464, 331, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' This Yes item is preselected, so AuthAnvilUsernameAutoPop renders with Yes chosen
    ''' (SelectedValue "True") on a first request.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control383() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "True"
        __ctrl.Selected = True
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control384() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the auto-populate list with Yes then No, the same order as every other list in this
    ''' section.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control382(ByVal __ctrl As ListItemCollection)
        Dim __item1 As ListItem = Me.__BuildControl__control383()
        __ctrl.Add(__item1)
        Dim __item2 As ListItem = Me.__BuildControl__control384()
        __ctrl.Add(__item2)
    End Sub

    ''' <summary>
    ''' Builds AuthAnvilUsernameAutoPop; the Selected flag set on its first item gives the list its
    ''' default before any saved setting is applied.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthAnvilUsernameAutoPop() As RadioButtonList
        Dim __ctrl As RadioButtonList = New RadioButtonList()
        Me.AuthAnvilUsernameAutoPop = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AuthAnvilUsernameAutoPop"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control382(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97795, 325, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Plain label markup between the two radio lists of this section; unlike the earlier fragments
    ''' it opens no table cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control385() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                            <strong>Make the AuthAnvil Username field on the login screen read only:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98120, 219, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control387() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' The No item is the preselected one here, so this section starts as auto-populate Yes and
    ''' read-only No; a first-time form post with no changes would submit "True" and "False".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control388() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "False"
        __ctrl.Selected = True
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control386(ByVal __ctrl As ListItemCollection)
        Dim __item1 As ListItem = Me.__BuildControl__control387()
        __ctrl.Add(__item1)
        Dim __item2 As ListItem = Me.__BuildControl__control388()
        __ctrl.Add(__item2)
    End Sub

    ''' <summary>
    ''' Builds AuthAnvilUsernameReadOnly, a horizontal list whose default comes from the No item
    ''' built just above.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthAnvilUsernameReadOnly() As RadioButtonList
        Dim __ctrl As RadioButtonList = New RadioButtonList()
        Me.AuthAnvilUsernameReadOnly = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AuthAnvilUsernameReadOnly"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control386(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98339, 326, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the previous fieldset and opens the Duo section with its own table. The first row's
    ''' value cell is left open for DuoIntegrationKey.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control389() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                            " & vbCrLf & "                        </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">Duo Security Two-Factor Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            Enter your Duo Security Authentication API settings below." & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <table style=""border: 0px; padding: 0px;"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 110px;""><strong>Integration Key</strong>&nbsp;:&nbsp;</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98665, 733, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds DuoIntegrationKey as an ordinary visible text box, 300 pixels wide, in the open cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDuoIntegrationKey() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.DuoIntegrationKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DuoIntegrationKey"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99398, 103, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Ends the integration key row and opens the Secret Key row with its value cell left open.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control390() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 110px;""><strong>Secret Key</strong>&nbsp;:&nbsp;</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99501, 233, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds DuoSecretKey as a password box. A TextBox in Password mode masks typing and does not
    ''' render its Text into the value attribute, so text assigned in code or posted back does not
    ''' reappear in the box on the next render.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDuoSecretKey() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.DuoSecretKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DuoSecretKey"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        __ctrl.TextMode = TextBoxMode.Password
        __ctrl.Text = ""
        ' AutoCompleteType.Disabled and an explicit autocomplete="off" attribute both ask the
        ' browser not to offer stored entries. The cast works because TextBox, as a WebControl,
        ' implements IAttributeAccessor, and the attribute is written out as given.
        __ctrl.AutoCompleteType = AutoCompleteType.Disabled
        CType(__ctrl, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99734, 165, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace only, so the toggle image sits in the same cell as DuoSecretKey, separated by a
    ''' line break and indentation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control391() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99899, 42, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds ToggleDuoSecretKeyButton as an image button next to the secret box. The "~/" image
    ''' path resolves against the application root, and CausesValidation False lets a click post
    ''' back without running the page's validators.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlToggleDuoSecretKeyButton() As ImageButton
        Dim __ctrl As ImageButton = New ImageButton()
        Me.ToggleDuoSecretKeyButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ToggleDuoSecretKeyButton"
        __ctrl.ImageUrl = "~/images/zoomin.png"
        __ctrl.ImageAlign = ImageAlign.AbsMiddle
        __ctrl.ToolTip = "Click to toggle visibility"
        __ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99941, 180, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the secret key cell and row, then opens the API HostName row and leaves its value
    ''' cell open.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control392() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 110px;""><strong>API HostName</strong>&nbsp;:&nbsp;</td>" & vbCrLf & "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100121, 273, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds DuoAPIHostName with the same width and length limit as the integration key box.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDuoAPIHostName() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.DuoAPIHostName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DuoAPIHostName"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100394, 100, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the table and labels the read-only choice for this section.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control393() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & vbCrLf & "                             <br /> " & vbCrLf & "                            <strong>Make the Duo Username field on the login screen read only:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100494, 335, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes is preselected here, the opposite of AuthAnvilUsernameReadOnly, where No is preselected,
    ''' and of RADIUSUsernameReadOnly, where nothing is; DuoUsernameReadOnly therefore starts with
    ''' SelectedValue "True".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control395() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "True"
        __ctrl.Selected = True
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control396() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes then No, so index 0 means read-only in this list too.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control394(ByVal __ctrl As ListItemCollection)
        Dim __item1 As ListItem = Me.__BuildControl__control395()
        __ctrl.Add(__item1)
        Dim __item2 As ListItem = Me.__BuildControl__control396()
        __ctrl.Add(__item2)
    End Sub

    ''' <summary>
    ''' Builds DuoUsernameReadOnly; like the other lists it takes its default only from its item's
    ''' Selected flag.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDuoUsernameReadOnly() As RadioButtonList
        Dim __ctrl As RadioButtonList = New RadioButtonList()
        Me.DuoUsernameReadOnly = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DuoUsernameReadOnly"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control394(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100829, 320, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the Duo fieldset and opens the SafeNet one. This section has no table, only labelled
    ''' radio lists, starting with the auto-populate label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control397() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                         </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">SafeNet Two-Factor Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            <strong>Auto-populate the SafeNet UserName field for the user:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101149, 510, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes is preselected, matching the auto-populate default of the earlier section.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control399() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "True"
        __ctrl.Selected = True
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control400() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills SafeNetUsernameAutoPop in the shared Yes-then-No order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control398(ByVal __ctrl As ListItemCollection)
        Dim __item1 As ListItem = Me.__BuildControl__control399()
        __ctrl.Add(__item1)
        Dim __item2 As ListItem = Me.__BuildControl__control400()
        __ctrl.Add(__item2)
    End Sub

    ''' <summary>
    ''' Builds SafeNetUsernameAutoPop as a horizontal list placed right after the label fragment.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSafeNetUsernameAutoPop() As RadioButtonList
        Dim __ctrl As RadioButtonList = New RadioButtonList()
        Me.SafeNetUsernameAutoPop = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SafeNetUsernameAutoPop"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control398(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101659, 323, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label for the SafeNet read-only choice, placed between its two radio lists.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control401() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                            <strong>Make the SafeNet UserName field on the login screen read only:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101982, 217, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control403() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' No is preselected, so this section, like the AuthAnvil one, starts with auto-populate Yes
    ''' and read-only No.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control404() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "False"
        __ctrl.Selected = True
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control402(ByVal __ctrl As ListItemCollection)
        Dim __item1 As ListItem = Me.__BuildControl__control403()
        __ctrl.Add(__item1)
        Dim __item2 As ListItem = Me.__BuildControl__control404()
        __ctrl.Add(__item2)
    End Sub

    ''' <summary>
    ''' Builds SafeNetUsernameReadOnly; its items come from the helper just above, in Yes-then-No
    ''' order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSafeNetUsernameReadOnly() As RadioButtonList
        Dim __ctrl As RadioButtonList = New RadioButtonList()
        Me.SafeNetUsernameReadOnly = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SafeNetUsernameReadOnly"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control402(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102199, 324, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the SafeNet fieldset and opens the email pin code fieldset and div, ending on the
    ''' inline "Pin Code Length" label. The div and fieldset are still open when this function
    ''' returns, so TempPinCodeLength is placed inside them.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control405() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                        </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & vbCrLf & "                    <br />" & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">Email Temporary Pin Code Settings</legend>" & vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        Please specify appropriate settings below for when one of the Email Temporary Pin Code authentication options are used." & vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>Pin Code Length</strong>&nbsp;:&nbsp;" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102523, 618, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds TempPinCodeLength, a 70 pixel text box following the label inline. As a TextBox it
    ''' yields a string, and the control does no numeric check, so any conversion to a number
    ''' happens where the value is read.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTempPinCodeLength() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.TempPinCodeLength = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "TempPinCodeLength"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(70.0R, UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103141, 102, False})
        Return __ctrl
    End Function
End Class
End Namespace
