' Builds the authentication section of the system settings admin page: a Telerik combo listing
' authentication methods, followed by Yes/No radio lists separated by static HTML prompts. Every
' builder creates a fresh control, applies the page's stylesheet skin, sets its properties, passes
' it to the page inspector trace hook where it makes that call, and returns it to its caller. Item
' builders return unattached items, and the collection fillers add those items in a fixed order,
' which is also the order they display in. Each named control is also stored in a page field of
' the same name, so the page's other code reads the admin's choices from those fields.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds one entry of the authentication-method combo. The skin is applied before Text and
    ''' Value are set, so these explicit values override anything the page's stylesheet theme
    ''' supplies. The item is returned unattached, and __BuildControl__control289 adds it to the
    ''' combo's Items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control295() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Manual AD and Email Temporary Pin Code"
        ' Among these items, each 'Manual AD and X' value is one below the plain 'X' value: 9/10
        ' for the emailed pin, then 11/12, 13/14, 15/16, 17/18 and 20/21. Keep these pairs in step
        ' when adding or renumbering an option.
        item.Value = "9"
        ' The trace array holds the item, a Nothing slot, two fixed numbers and a Boolean. Each
        ' control builder passes its own pair of numbers. Only the LiteralControl builders pass
        ' True as the last element, and the ListItem builders make no trace call at all.
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 73553, 83, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control296() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Manual AD and AuthAnvil Authentication"
        item.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 73690, 84, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control297() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Manual AD and Duo Authentication"
        item.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 73828, 78, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control298() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Manual AD and SafeNet Authentication"
        item.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 73960, 82, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control299() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Manual AD and One-Time Password"
        item.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 74096, 77, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control300() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Manual AD and RADIUS Authentication"
        ' The RADIUS pair uses 20 and 21 because 19 is already taken by the SAML2 entry further
        ' down. Values therefore do not follow display order and must never be derived from an
        ' item's index.
        item.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 74227, 81, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control301() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Google Authenticator"
        ' Value 5 is the lowest in this combo, yet this item is added after the six 'Manual AD
        ' and' entries above it. A stored selection must therefore be matched by Value, not by
        ' position.
        item.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 74362, 65, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control302() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "RSA SecurID Authentication"
        item.Value = "6"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 74481, 71, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control303() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ScramblePad Authentication"
        item.Value = "7"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 74606, 71, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control304() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Email Temporary Pin Code"
        ' Pairs with the value 9 used by the 'Manual AD and Email Temporary Pin Code' entry.
        item.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 74731, 70, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control305() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AuthAnvil Authentication"
        item.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 74855, 70, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control306() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Duo Authentication"
        item.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 74979, 64, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control307() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SafeNet Authentication"
        item.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 75097, 68, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control308() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "One-Time Password"
        item.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 75219, 63, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control309() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Separate Password"
        ' Values 5, 6, 7, 8 and 19 have no 'Manual AD and' counterpart among these items, so the
        ' one-below pairing holds only for the six paired methods.
        item.Value = "8"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 75336, 62, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control310() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SAML2 Authentication"
        item.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 75452, 66, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control311() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "RADIUS Authentication"
        ' At 21 this is the highest value in the items built here.
        item.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 75572, 67, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the authentication combo's item collection in one fixed sequence. It adds five items
    ''' from the builders numbered 290 to 294, then seventeen from 295 to 311, for 22 Add calls in
    ''' all. Collection order is display order, so moving an Add call reorders the dropdown without
    ''' changing any item's Value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control289(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        ' The first five entries precede every item built in this part of the class; their texts
        ' and values are set in their own builders.
        Dim item290 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control290()
        __ctrl.Add(item290)
        Dim item291 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control291()
        __ctrl.Add(item291)
        Dim item292 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control292()
        __ctrl.Add(item292)
        Dim item293 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control293()
        __ctrl.Add(item293)
        Dim item294 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control294()
        __ctrl.Add(item294)
        Dim item295 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control295()
        __ctrl.Add(item295)
        Dim item296 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control296()
        __ctrl.Add(item296)
        Dim item297 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control297()
        __ctrl.Add(item297)
        Dim item298 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control298()
        __ctrl.Add(item298)
        Dim item299 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control299()
        __ctrl.Add(item299)
        Dim item300 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control300()
        __ctrl.Add(item300)
        ' From item301 onward, the entries' texts lack the 'Manual AD and' prefix, so the paired
        ' variants appear as two separate runs in the list.
        Dim item301 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control301()
        __ctrl.Add(item301)
        Dim item302 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control302()
        __ctrl.Add(item302)
        Dim item303 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control303()
        __ctrl.Add(item303)
        Dim item304 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control304()
        __ctrl.Add(item304)
        Dim item305 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control305()
        __ctrl.Add(item305)
        Dim item306 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control306()
        __ctrl.Add(item306)
        Dim item307 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control307()
        __ctrl.Add(item307)
        Dim item308 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control308()
        __ctrl.Add(item308)
        Dim item309 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control309()
        __ctrl.Add(item309)
        Dim item310 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control310()
        __ctrl.Add(item310)
        Dim item311 As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control311()
        __ctrl.Add(item311)
    End Sub

    ''' <summary>
    ''' Creates the authentication-method combo and stores it in the AuthenticationOption field at
    ''' once, so the rest of the page works with this same instance. It then styles the combo and
    ''' fills it through __BuildControl__control289 before the trace call and the return. The caller
    ''' decides where the combo sits in the page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationOption() As Telerik.Web.UI.RadComboBox
        Dim comboBox As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
        AuthenticationOption = comboBox
        ' The page skin goes first so the ID, Skin, size and style settings below take precedence
        ' over it.
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "AuthenticationOption"
        ' Metro names a Telerik skin for the combo's look, separate from the page-theme skin
        ' applied above.
        comboBox.Skin = "Metro"
        ' With CausesValidation False, a postback raised by this combo skips the page's
        ' validators, so invalid input elsewhere on the settings page does not block it.
        comboBox.CausesValidation = False
        ' Unit is a structure, so assigning it to Width copies it. Reassigning size to 300 pixels
        ' for MaxHeight afterwards leaves the width at 330 pixels.
        Dim size As Unit = New Unit(330.0R, UnitType.Pixel)
        comboBox.Width = size
        size = New Unit(300.0R, UnitType.Pixel)
        ' The 300 pixel cap on the dropdown keeps the 22-entry list from growing past that height.
        comboBox.MaxHeight = size
        ' Going through IAttributeAccessor writes a raw style attribute onto the rendered element,
        ' giving 5 pixels of top padding.
        CType(comboBox, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        ' Items are added after the combo's own properties are set, into the instance already held
        ' by AuthenticationOption.
        __BuildControl__control289(comboBox.Items)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 72622, 3147, False})
        Return comboBox
    End Function

    ''' <summary>
    ''' Emits fixed markup that first closes a table cell, row and table, so it must render after
    ''' the markup that opened them. It then adds spacing and the bold prompt about filling the
    ''' UserID field from the logged-in account. The text is sent to the browser exactly as written,
    ''' including its line breaks and indentation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control312() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        </table>" & vbCrLf & "                                        <br /><br />" & vbCrLf & vbCrLf & "                                        <strong>If one of the Manual AD Authentication options are selected, auto-populate the UserID field based on the current logged in Active Directory account:</strong> (only possible if the Anonymous Authentication is disabled in IIS)" & vbCrLf & "                                        <br />" & vbCrLf & vbCrLf & "                                         ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 75769, 571, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the Yes option of the auto-populate list. It is the only Yes/No item in this part of
    ''' the class marked Selected, so this list alone starts with Yes checked. The other four lists
    ''' start with neither button checked until other code picks one.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control314() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        ' The values are the strings "True" and "False", so a selected value converts with
        ' Boolean.Parse. The Text shown to the admin is kept separate from the Value.
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control315() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes then No, so Yes renders first and sits at index 0. Each Yes/No list below repeats
    ''' this pattern with its own pair of item builders.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control313(ByVal __ctrl As ListItemCollection)
        Dim yesItem As System.Web.UI.WebControls.ListItem = __BuildControl__control314()
        __ctrl.Add(yesItem)
        Dim noItem As System.Web.UI.WebControls.ListItem = __BuildControl__control315()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Creates the auto-populate radio list and saves it to the AutoPopManualUserID field, where
    ''' the page reads the choice. It applies the page skin before setting the ID and layout, then
    ''' fills the list through __BuildControl__control313.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAutoPopManualUserID() As RadioButtonList
        Dim list As RadioButtonList = New RadioButtonList()
        AutoPopManualUserID = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "AutoPopManualUserID"
        ' Horizontal layout places Yes and No side by side under the prompt.
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control313(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 76340, 353, False})
        Return list
    End Function

    ''' <summary>
    ''' Markup for the domains-dropdown prompt. Unlike the first literal, it closes no tags; it only
    ''' adds a line break, the bold question and a trailing break.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control316() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                        <br />" & vbCrLf & vbCrLf & "                                        <strong>If one of the Manual AD Authentication options are selected, show a 'Domains' dropdown list to form part of the UserName field:</strong><br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 76693, 326, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control318() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control319() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Uses item builders 318 and 319, which create new ListItem instances. No ListItem object is
    ''' shared between the radio lists, so selecting in one list cannot affect another.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control317(ByVal __ctrl As ListItemCollection)
        Dim yesItem As System.Web.UI.WebControls.ListItem = __BuildControl__control318()
        __ctrl.Add(yesItem)
        Dim noItem As System.Web.UI.WebControls.ListItem = __BuildControl__control319()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Creates the list controlling whether login screens show a domains dropdown, and stores it in
    ''' ShowDomainsLoginScreens. It matches the other Yes/No list builders, including the horizontal
    ''' layout, except for its ID, field and item filler.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlShowDomainsLoginScreens() As RadioButtonList
        Dim list As RadioButtonList = New RadioButtonList()
        ShowDomainsLoginScreens = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ShowDomainsLoginScreens"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control317(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 77019, 340, False})
        Return list
    End Function

    ''' <summary>
    ''' Prompt for the two-step option, where the account check and the additional method happen on
    ''' separate screens. Its text limits the option to the AD integrated setup without passthrough.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control320() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                        <br />" & vbCrLf & vbCrLf & "                                        <strong>If using the AD Integrated Authentication version of Passwordstate, and Passthrough Authentication is not selected, make the authentication a two-step process where the user first validates their AD Account, and then the additional Authentication option on the following screen:</strong><br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 77359, 477, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control322() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control323() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control321(ByVal __ctrl As ListItemCollection)
        Dim yesItem As System.Web.UI.WebControls.ListItem = __BuildControl__control322()
        __ctrl.Add(yesItem)
        Dim noItem As System.Web.UI.WebControls.ListItem = __BuildControl__control323()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Creates the two-step radio list and stores it in TwoStepADAuthentication. The ID string must
    ''' stay unique within its naming container, because FindControl and the posted form data locate
    ''' the control by it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTwoStepADAuthentication() As RadioButtonList
        Dim list As RadioButtonList = New RadioButtonList()
        TwoStepADAuthentication = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "TwoStepADAuthentication"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control321(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 77836, 340, False})
        Return list
    End Function

    ''' <summary>
    ''' Prompt for locking the UserID field on authentication screens when only Windows
    ''' Authentication is enabled.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control324() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                        <br />" & vbCrLf & vbCrLf & "                                        <strong>If using the AD Integrated Authentication version of Passwordstate, and only Windows Authentication is enabled in IIS, disable the UserID field on authentication screens so it cannot be changed:</strong><br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 78176, 393, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control326() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control327() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control325(ByVal __ctrl As ListItemCollection)
        Dim yesItem As System.Web.UI.WebControls.ListItem = __BuildControl__control326()
        __ctrl.Add(yesItem)
        Dim noItem As System.Web.UI.WebControls.ListItem = __BuildControl__control327()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Creates the radio list for that lock and stores it in AuthDisableADUserID, with Yes before
    ''' No and no default selection.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthDisableADUserID() As RadioButtonList
        Dim list As RadioButtonList = New RadioButtonList()
        AuthDisableADUserID = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "AuthDisableADUserID"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control325(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 78569, 336, False})
        Return list
    End Function

    ''' <summary>
    ''' Prompt for turning off the regular login password change for forms-based and local login
    ''' accounts.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control328() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                        <br />" & vbCrLf & vbCrLf & "                                        <strong>If using the Forms Based Authentication version of Passwordstate, or 'Local Login Accounts' within Passwordstate, disable the feature where users need to regularly change their login password:</strong><br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 78905, 391, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control330() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control331() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control329(ByVal __ctrl As ListItemCollection)
        Dim yesItem As System.Web.UI.WebControls.ListItem = __BuildControl__control330()
        __ctrl.Add(yesItem)
        Dim noItem As System.Web.UI.WebControls.ListItem = __BuildControl__control331()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Yes answers the prompt's 'disable' question. A selected value of "True" therefore means the
    ''' periodic password change is switched off, not on.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDisableFormsPasswordResets() As RadioButtonList
        Dim list As RadioButtonList = New RadioButtonList()
        DisableFormsPasswordResets = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "DisableFormsPasswordResets"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control329(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 79296, 343, False})
        Return list
    End Function

    ''' <summary>
    ''' Prompt asking which password strength policy forms-based and local login passwords must
    ''' follow.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control332() As LiteralControl
        ' The leading spaces and line breaks are HTML whitespace, so they change the page source
        ' but not the rendered layout.
        Dim literal As LiteralControl = New LiteralControl("     " & vbCrLf & "                                        " & vbCrLf & "                                        <br />" & vbCrLf & vbCrLf & "                                        <strong>For either Forms Based authentication accounts, or Local Login accounts, select which Password Strength Policy the user's login passwords must adhere to:</strong><br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 79639, 357, True})
        Return literal
    End Function

End Class
End Namespace
