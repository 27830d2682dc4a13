' Builds the API settings part of the admin system settings page as a run of server controls mixed
' with static HTML literals. Each Yes/No setting is a horizontal RadioButtonList. A helper fills
' it with two ListItems whose values are the strings "True" and "False". Text boxes hold the
' system-wide, Hosts and Password Generator API keys, and the first two sit beside a "Generate New
' Key" LinkButton whose caption is a child literal. Each control builder stores its control in the
' matching page field, applies the page's stylesheet skin before setting its own properties, and
' passes a five-slot array to __PageInspector_SetTraceData before returning. The literals open and
' close fieldset, table and cell tags across several methods, so the markup is only well formed
' when the pieces are added in the order the methods appear.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Returns the markup that opens the padded container and the General API Settings fieldset,
    ''' ending just before the AllowPreventAuditing list. The fieldset stays open until the literal
    ''' from __BuildControl__control210 closes it. DebuggerNonUserCode, used on every builder here,
    ''' makes the debugger step over these methods.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control202() As LiteralControl
        Dim result As LiteralControl
        ' The leading vbCrLf and the runs of spaces are part of the literal text, so they appear
        ' verbatim in the page source between the surrounding controls.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">   " & vbCrLf &
            "                        <br />" & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">General API Settings</legend>" & vbCrLf &
            "                                <strong>Allow the use of the 'PreventAuditing' parameter when retrieving passwords via the API:</strong>&nbsp;<br />" & vbCrLf &
            "                                ")
        Dim page As admin_systemsettings_default_aspx = Me
        ' Every builder fills this array the same way: slot 0 holds the built object, slot 1 stays
        ' Nothing, slots 2 and 3 hold fixed integers, and slot 4 is True for each literal and
        ' False for each server control in this file.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 54140
        traceData(3) = 408
        traceData(4) = True
        ' The array is handed over before the literal is returned, so it is passed even though the
        ' caller has not yet placed the literal in the control tree.
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Builds the Yes option of AllowPreventAuditing. Its Value is the string "True", so code
    ''' reading SelectedValue must compare against that exact text, not a Boolean.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control204() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Builds the No option paired with __BuildControl__control204, giving the list exactly one
    ''' item for each Boolean state, stored as the text "False".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control205() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Adds Yes, then No, to the given collection. With RepeatDirection.Horizontal the add order is
    ''' the left-to-right display order. Calling this twice on the same collection would leave four
    ''' items, so it belongs to one list only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control203(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control204()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control205()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Creates the AllowPreventAuditing radio list, which holds the setting on whether the
    ''' PreventAuditing parameter may be used when passwords are retrieved through the API.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowPreventAuditing() As RadioButtonList
        Dim result As RadioButtonList
        Dim control As RadioButtonList = New RadioButtonList()
        ' The page field is assigned before any property is set, so the field and the returned
        ' object are the same instance from the start of configuration.
        AllowPreventAuditing = control
        ' Applying the stylesheet skin first lets the ID, RepeatDirection and items set below
        ' override any skin values for the same properties.
        control.ApplyStyleSheetSkin(DirectCast(Me, Page))
        control.ID = "AllowPreventAuditing"
        control.RepeatDirection = RepeatDirection.Horizontal
        ' Passes the list's own Items collection, so the list already holds its two options when
        ' its trace data is recorded.
        __BuildControl__control203(control.Items)
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 54548
        traceData(3) = 349
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Returns the break and prompt for ShowAPIToggleAdmins. The prompt says that No gives every
    ''' user the Web API ID visibility menu regardless of rights, and that is how the stored "False"
    ''' value should be read.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control206() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                                 <br />" & vbCrLf &
            "                                <strong>Enable the 'Toggle Visibility of Web API IDs' menu for users with Modify or Admin rights to the Password List only</strong> (if set to No, all users, regardless of their access rights, will also have access to this menu):" & vbCrLf &
            "                            ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 54897
        traceData(3) = 336
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control208() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control209() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Fills ShowAPIToggleAdmins in the same Yes-then-No order as __BuildControl__control203, so
    ''' index 0 is "True" and index 1 is "False".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control207(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control208()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control209()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Creates the ShowAPIToggleAdmins list. The steps match __BuildControlAllowPreventAuditing,
    ''' with only the field, ID and item helper changed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowAPIToggleAdmins() As RadioButtonList
        Dim result As RadioButtonList
        Dim control As RadioButtonList = New RadioButtonList()
        ShowAPIToggleAdmins = control
        control.ApplyStyleSheetSkin(DirectCast(Me, Page))
        control.ID = "ShowAPIToggleAdmins"
        control.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control207(control.Items)
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 55233
        traceData(3) = 300
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Closes the General API Settings fieldset, then opens the Anonymous API Settings fieldset,
    ''' ending at the AnonAPIAllowed prompt. The prompt text says the anonymous API depends on
    ''' either per-list keys or the system-wide key entered further down.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control210() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        </fieldset>" & vbCrLf & vbCrLf &
            "                        <br /> " & vbCrLf & vbCrLf &
            "                         <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Anonymous API Settings & Key</legend>" & vbCrLf &
            "                             <strong>Allow users to make calls to the Anonymous API:</strong>&nbsp;(The Anonymous API Requires the use of API Keys - either per Password List API Key, or System Wide API Key below.)<br />" & vbCrLf &
            "                                ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 55533
        traceData(3) = 479
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control212() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control213() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Fills AnonAPIAllowed with Yes ("True") first and No ("False") second.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control211(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control212()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control213()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Creates the AnonAPIAllowed list. Its field is set before skinning, like the other radio
    ''' lists, so page code sees a configured instance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAnonAPIAllowed() As RadioButtonList
        Dim result As RadioButtonList
        Dim control As RadioButtonList = New RadioButtonList()
        AnonAPIAllowed = control
        control.ApplyStyleSheetSkin(DirectCast(Me, Page))
        control.ID = "AnonAPIAllowed"
        control.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control211(control.Items)
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 56012
        traceData(3) = 343
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Opens a table, its first row and a 65-pixel-wide top-aligned cell that holds Label2. The row
    ''' and table stay open until the literal from __BuildControl__control218 closes them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control214() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                             <br />" & vbCrLf & vbCrLf &
            "                            <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""top"" style=""height: 35px; width: 65px;"">")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 56355
        traceData(3) = 238
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Builds the caption for the system-wide key. Unlike Label1 and Label3, it sets Font.Bold, so
    ''' only this "API Key" caption is bold.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel2() As Label
        Dim result As Label
        Dim control As Label = New Label()
        Label2 = control
        control.ApplyStyleSheetSkin(DirectCast(Me, Page))
        control.ID = "Label2"
        control.Text = "API Key"
        control.Font.Bold = True
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 56593
        traceData(3) = 82
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Closes the caption cell and opens the second cell. That cell holds the APIKey text box, the
    ''' spacing literal, GenerateNewKeyButton and the warning text, in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control215() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf &
            "                                    <td valign=""top"" style=""height: 35px;"">")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 56675
        traceData(3) = 120
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Creates the APIKey text box for the system-wide key. No text, mode or length limit is set
    ''' here, so the box starts empty unless page code fills it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAPIKey() As TextBox
        Dim result As TextBox
        Dim control As TextBox = New TextBox()
        APIKey = control
        control.ApplyStyleSheetSkin(DirectCast(Me, Page))
        control.ID = "APIKey"
        ' Width is fixed at 300 pixels. HostsAPIKey and PasswordGeneratorAPIKey use the same Unit,
        ' so all three key boxes line up.
        Dim width As Unit = New Unit(300.0, UnitType.Pixel)
        control.Width = width
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 56795
        traceData(3) = 68
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Only a line break and indentation, keeping the text box and the link button on separate
    ''' source lines inside the same cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control216() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                            ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 56863
        traceData(3) = 46
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Caption text for GenerateNewKeyButton. It becomes the button's child rather than a
    ''' page-level literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control217() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("Generate New Key")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 56985
        traceData(3) = 16
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Creates GenerateNewKeyButton, the link that sits next to the system-wide key. It uses the
    ''' shared stLink2 CSS class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenerateNewKeyButton() As LinkButton
        Dim result As LinkButton
        Dim control As LinkButton = New LinkButton()
        GenerateNewKeyButton = control
        control.ApplyStyleSheetSkin(DirectCast(Me, Page))
        control.ID = "GenerateNewKeyButton"
        control.CssClass = "stLink2"
        Dim literal As LiteralControl = __BuildControl__control217()
        ' Casting to IParserAccessor and calling AddParsedSubObject makes the caption literal a
        ' child of the button, which is how the link gets its visible text. The Text property is
        ' not set in this method.
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(literal)
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 56909
        traceData(3) = 109
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Follows the key button: a non-breaking space and a warning that resetting the key breaks
    ''' existing clients. It then closes the cell, row and table opened by
    ''' __BuildControl__control214 and prints the PreventAPIKeyQS prompt, which contrasts
    ''' query-string keys with header keys.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control218() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("&nbsp;" & vbCrLf &
            "                                            <strong>Warning:</strong> Resetting the API Key will break existing applications using it." & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            "            " & vbCrLf &
            "                             <br />" & vbCrLf & vbCrLf &
            "                             <strong>Prevent API Keys being included in the QueryString of the API Method call, instead of in the Header Request:</strong>&nbsp;<br />" & vbCrLf &
            "                                    (Note: Specifying the API Keys in the QueryString is less secure than the Header Request)" & vbCrLf &
            "                                ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 57018
        traceData(3) = 644
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' This list puts No first: the item with Value "False" is built before the Yes item, which
    ''' reverses the order used by the other three Yes/No lists.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control220() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control221() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Adds No, then Yes, so index 0 here is "False" while index 0 of AllowPreventAuditing is
    ''' "True". Code that selects by index instead of by value would pick opposite meanings for the
    ''' two lists.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control219(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control220()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control221()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Creates the PreventAPIKeyQS list with the reversed No/Yes item order. The rest of the setup
    ''' matches the other radio lists.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventAPIKeyQS() As RadioButtonList
        Dim result As RadioButtonList
        Dim control As RadioButtonList = New RadioButtonList()
        PreventAPIKeyQS = control
        control.ApplyStyleSheetSkin(DirectCast(Me, Page))
        control.ID = "PreventAPIKeyQS"
        control.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control219(control.Items)
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 57662
        traceData(3) = 308
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Closes the Anonymous API fieldset and opens the Windows Integrated API Settings fieldset
    ''' with an inner padded div. It ends on a non-breaking space so Img1 stays on the prompt line.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control222() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        </fieldset>" & vbCrLf &
            "                               " & vbCrLf &
            "                         <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Windows Integrated API Settings</legend>" & vbCrLf &
            "                             <div style=""padding: 10px;"">" & vbCrLf &
            "                               <strong>Allow users to make calls to the Windows Integrated API:</strong>&nbsp;(The Windows Integrated API does not use API Keys, instead the calling script must pass the authenticated user)." & vbCrLf &
            "                                  &nbsp;")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 57970
        traceData(3) = 548
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Creates the Img1 information icon, shown inline after the Windows Integrated API prompt.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImg1() As ImageButton
        Dim result As ImageButton
        Dim control As ImageButton = New ImageButton()
        Img1 = control
        control.ApplyStyleSheetSkin(DirectCast(Me, Page))
        control.ID = "Img1"
        ' src and style are written through IAttributeAccessor.SetAttribute as raw attributes, not
        ' through ImageUrl or typed style properties. The 16 by 16 size and the negative bottom
        ' margin come only from this style string.
        CType(control, IAttributeAccessor).SetAttribute("src", "/images/black-information-16.png")
        ' The tooltip tells the admin that, once this API is enabled, the Feature Access screen
        ' can restrict which users may call it.
        control.ToolTip = "When this option is enabled, you can further restrict which users are allowed to make calls to this API on the Feature Access screen."
        CType(control, IAttributeAccessor).SetAttribute("style", "width: 16px; height: 16px; border-style: none; margin-bottom: -2px;")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 58518
        traceData(3) = 303
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Puts a line break between the prompt with its icon and the WinAPIAllowed list, so the
    ''' options start on their own line.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control223() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                 <br />" & vbCrLf &
            "                                ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 58821
        traceData(3) = 75
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control225() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control226() As ListItem
        Dim result As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Fills WinAPIAllowed with Yes ("True") first and No ("False") second, matching every list
    ''' except PreventAPIKeyQS.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control224(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control225()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control226()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Creates the WinAPIAllowed list. Its prompt says this API uses no keys and relies on the
    ''' caller passing the authenticated user.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlWinAPIAllowed() As RadioButtonList
        Dim result As RadioButtonList
        Dim control As RadioButtonList = New RadioButtonList()
        WinAPIAllowed = control
        control.ApplyStyleSheetSkin(DirectCast(Me, Page))
        control.ID = "WinAPIAllowed"
        control.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control224(control.Items)
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 58896
        traceData(3) = 342
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Closes the inner div and the Windows fieldset, then opens the Hosts API Key fieldset with
    ''' its explanation. It also opens a table and a 65-pixel caption cell laid out the same way as
    ''' __BuildControl__control214.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control227() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                " & vbCrLf &
            "                              </div>" & vbCrLf & vbCrLf &
            "                            </fieldset>" & vbCrLf &
            "                                " & vbCrLf &
            "                         <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Hosts API Key</legend>" & vbCrLf &
            "                             By creating a Hosts API Key below, you can create/delete Hosts records via the API.<br /><br />" & vbCrLf &
            "                             <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td valign=""top"" style=""height: 35px; width: 65px;"">")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 59238
        traceData(3) = 598
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Builds the Hosts key caption. It has the same "API Key" text as Label2 but no bold setting,
    ''' so it renders in the skin or default weight.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As Label
        Dim result As Label
        Dim control As Label = New Label()
        Label1 = control
        control.ApplyStyleSheetSkin(DirectCast(Me, Page))
        control.ID = "Label1"
        control.Text = "API Key"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 59836
        traceData(3) = 65
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Closes the Hosts caption cell and opens the cell for HostsAPIKey and its button. The
    ''' indentation is shallower than __BuildControl__control215, with the same tags.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control228() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                </td>" & vbCrLf &
            "                                <td valign=""top"" style=""height: 35px;"">")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 59901
        traceData(3) = 112
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Creates HostsAPIKey, holding the key that the explanation says allows creating and deleting
    ''' Hosts records through the API.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHostsAPIKey() As TextBox
        Dim result As TextBox
        Dim control As TextBox = New TextBox()
        HostsAPIKey = control
        control.ApplyStyleSheetSkin(DirectCast(Me, Page))
        control.ID = "HostsAPIKey"
        Dim width As Unit = New Unit(300.0, UnitType.Pixel)
        control.Width = width
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 60013
        traceData(3) = 73
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Whitespace between HostsAPIKey and its button. It is a separate literal, so it is not shared
    ''' with __BuildControl__control216.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control229() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 60086
        traceData(3) = 42
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Caption for GenerateNewHostsKeyButton, with the same text as __BuildControl__control217 but
    ''' a distinct instance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control230() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("Generate New Key")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 60209
        traceData(3) = 16
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Creates the Hosts key button with the same CSS class and child-caption setup as
    ''' GenerateNewKeyButton.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenerateNewHostsKeyButton() As LinkButton
        Dim result As LinkButton
        Dim control As LinkButton = New LinkButton()
        GenerateNewHostsKeyButton = control
        control.ApplyStyleSheetSkin(DirectCast(Me, Page))
        control.ID = "GenerateNewHostsKeyButton"
        control.CssClass = "stLink2"
        Dim literal As LiteralControl = __BuildControl__control230()
        Dim parser As IParserAccessor = control
        ' Attaches __BuildControl__control230's literal as the link's only content. Without this
        ' call the link would render with no text.
        parser.AddParsedSubObject(literal)
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 60128
        traceData(3) = 114
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Adds two breaks and the Hosts reset warning, then closes the Hosts table and fieldset. It
    ''' opens the Password Generator API Key fieldset, whose text says this separate key avoids
    ''' handing out the full-access key just to generate passwords, and ends at a new 65-pixel
    ''' caption cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control231() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                    <br /><br />" & vbCrLf &
            "                                    <strong>Warning:</strong> Resetting the API Key will break existing applications using it." & vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "           " & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Password Generator API Key</legend>" & vbCrLf &
            "                             By creating a Password Generator API Key below, you can generate random passwords via the API. A separate API Key is used for this purpose, so the API Key above which allows full access for making changes to password records, does not need to be given out just for the purpose of generating random passwords. <br /><br />" & vbCrLf &
            "                             <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td valign=""top"" style=""height: 35px; width: 65px;"">")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 60242
        traceData(3) = 1023
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Builds the Password Generator key caption. Like Label1, it sets text only and no font
    ''' weight.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel3() As Label
        Dim result As Label
        Dim control As Label = New Label()
        Label3 = control
        control.ApplyStyleSheetSkin(DirectCast(Me, Page))
        control.ID = "Label3"
        control.Text = "API Key"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 61265
        traceData(3) = 65
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Closes the Password Generator caption cell and opens the cell that holds
    ''' PasswordGeneratorAPIKey.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control232() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                </td>" & vbCrLf &
            "                                <td valign=""top"" style=""height: 35px;"">")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 61330
        traceData(3) = 112
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Creates PasswordGeneratorAPIKey at the same 300-pixel width as the other key boxes, with no
    ''' initial value set here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordGeneratorAPIKey() As TextBox
        Dim result As TextBox
        Dim control As TextBox = New TextBox()
        PasswordGeneratorAPIKey = control
        control.ApplyStyleSheetSkin(DirectCast(Me, Page))
        control.ID = "PasswordGeneratorAPIKey"
        Dim width As Unit = New Unit(300.0, UnitType.Pixel)
        control.Width = width
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = control
        traceData(1) = Nothing
        traceData(2) = 61442
        traceData(3) = 85
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Whitespace between PasswordGeneratorAPIKey and the caption literal that follows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control233() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 61527
        traceData(3) = 42
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' A third "Generate New Key" caption built as its own instance. A control can belong to only
    ''' one parent's Controls collection, so each link needs its own literal rather than a shared
    ''' one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control234() As LiteralControl
        Dim result As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("Generate New Key")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 61647
        traceData(3) = 16
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function
End Class
End Namespace
