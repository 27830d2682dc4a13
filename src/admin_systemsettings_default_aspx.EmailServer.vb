' Builds the server controls for the email server section of a system settings page. Each builder
' creates one control, stores it in the page field of the same name where there is one, styles it
' and returns it to its caller. The static HTML is cut into literal controls, and a tag opened in
' one literal is closed in a later one, so the order in which callers add literals and inputs
' decides whether the markup nests correctly. The parent builders for ExportPasswordsAlert,
' UseMailboxtoSend, MailTLS, MailboxSettings and TestButton pull in their children in a fixed
' order. The other builders return their controls for a caller to place.
Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the second entry of the alert combo box. Its Value "1" is what a selection reports;
    ''' Text and ImageUrl only change what is shown. The skin is applied first so that the
    ''' properties set after it override any skin values.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control532() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Security Administrators"
        item.ImageUrl = "~/images/black-thumbs-up-16.png"
        item.Value = "1"
        ' Passes the new item to the page inspector hook with fixed numbers. The last flag is
        ' False here and for every other non-literal control in this file, and True for every
        ' literal.
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 131012, 115, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds the third combo entry. Its value "PL" is not numeric, unlike "1", so code that reads
    ''' the selected value can't assume a number.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control533() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Lists"
        item.ImageUrl = "~/images/black-password-lists-16.png"
        item.Value = "PL"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 131157, 108, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the combo's item collection in display order: first the item from control531, then
    ''' "1", then "PL". RadComboBox lists items in collection order, so reordering these Add calls
    ''' reorders the dropdown.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control530(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim firstItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control531()
        __ctrl.Add(firstItem)
        Dim secondItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control532()
        __ctrl.Add(secondItem)
        Dim thirdItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control533()
        __ctrl.Add(thirdItem)
    End Sub

    ''' <summary>
    ''' Builds the ExportPasswordsAlert combo box. The field is assigned before configuration, so
    ''' the page field and the returned object are the same instance, and the caller gets it with
    ''' its items already added.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlExportPasswordsAlert() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As New Global.Telerik.Web.UI.RadComboBox()
        Me.ExportPasswordsAlert = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "ExportPasswordsAlert"
        comboBox.Skin = "Metro"
        comboBox.Width = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Writes the padding as a raw style attribute through IAttributeAccessor instead of a
        ' typed property, so it is rendered as written.
        CType(comboBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        Me.__BuildControl__control530(comboBox.Items)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 130695, 676, False})
        Return comboBox
    End Function

    ''' <summary>
    ''' Opens the email settings block. After spacing and a heading it starts a table, its first
    ''' row, and the label and separator cells. It leaves the third cell open so that the
    ''' EmailServer text box placed next lands inside it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control534() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                    <br /><br /><br />" & vbCrLf &
            "                                            " & vbCrLf &
            "                    <strong>Use the following settings to send emails from within Passwordstate:</strong>" & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    <table class=""style1"">" & vbCrLf &
            "                         <tr>" & vbCrLf &
            "                             <td class=""style12"">" & vbCrLf &
            "                                 Email Server Host Name</td>" & vbCrLf &
            "                             <td class=""style3"">" & vbCrLf &
            "                                 :</td>" & vbCrLf &
            "                             <td>" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 131371, 572, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the host name box. MaxLength 100 renders as the browser's maxlength, which limits
    ''' typing in the page but does not bound a value posted by other means. The 170 px width
    ''' matches every text box in both tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlEmailServer() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        Me.EmailServer = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "EmailServer"
        textBox.MaxLength = 100
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(170.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 131943, 89, False})
        Return textBox
    End Function

    ''' <summary>
    ''' Closes the cell and row left open by control534, then opens the port row and leaves its
    ''' value cell open for PortNumber.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control535() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                             </td>" & vbCrLf &
            "                         </tr>" & vbCrLf &
            "                         <tr>" & vbCrLf &
            "                             <td class=""style12"">" & vbCrLf &
            "                                 Email Server Port Number</td>" & vbCrLf &
            "                             <td class=""style3"">" & vbCrLf &
            "                                 :</td>" & vbCrLf &
            "                             <td>" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 132032, 375, True})
        Return literal
    End Function

    ''' <summary>
    ''' The port is a plain text box with the same 100 limit as the host name, so its value arrives
    ''' as a string in PortNumber.Text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPortNumber() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        Me.PortNumber = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "PortNumber"
        textBox.MaxLength = 100
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(170.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 132407, 88, False})
        Return textBox
    End Function

    ''' <summary>
    ''' Closes the port row and opens the sender address row, whose open cell takes MB_SMTPAddress.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control536() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                             </td>" & vbCrLf &
            "                         </tr>" & vbCrLf &
            "                         <tr>" & vbCrLf &
            "                             <td class=""style12"">" & vbCrLf &
            "                                 Send From Email Address</td>" & vbCrLf &
            "                             <td class=""style3"">" & vbCrLf &
            "                                 :</td>" & vbCrLf &
            "                             <td>" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 132495, 374, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the sender address box with the same 100 character limit and 170 px width as the host
    ''' and port boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlMB_SMTPAddress() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        Me.MB_SMTPAddress = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "MB_SMTPAddress"
        textBox.MaxLength = 100
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(170.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 132869, 92, False})
        Return textBox
    End Function

    ''' <summary>
    ''' Closes the sender row and opens the Use Mailbox to Send row, whose open cell takes the
    ''' UseMailboxtoSend radio list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control537() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                             </td>" & vbCrLf &
            "                         </tr>" & vbCrLf &
            "                         <tr>" & vbCrLf &
            "                             <td class=""style12"">" & vbCrLf &
            "                                 Use Mailbox to Send</td>" & vbCrLf &
            "                             <td class=""style3"">" & vbCrLf &
            "                                 :</td>" & vbCrLf &
            "                             <td>" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 132961, 370, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the Yes option with the string value "True", so the list's SelectedValue is "True" or
    ''' "False" depending on the choice.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control539() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' The No option is marked Selected, so unless a posted value or other code changes it, the
    ''' list renders with No chosen.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control540() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Selected = True
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes and then No. They render side by side in that order, so index 0 is Yes and index 1
    ''' is No.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control538(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control539()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control540()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the mailbox radio list. The field is set before configuration so that page code reads
    ''' this same instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlUseMailboxtoSend() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim radioList As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.UseMailboxtoSend = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "UseMailboxtoSend"
        ' Puts a raw onclick attribute on the list's outer element. A click on either radio button
        ' bubbles up to it and runs showHideAccountSettings() in the browser; this attribute by
        ' itself causes no server round trip.
        CType(radioList, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "showHideAccountSettings();")
        radioList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control538(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 133331, 365, False})
        Return radioList
    End Function

    ''' <summary>
    ''' Closes the mailbox row and opens the Send Mail via TLS row, whose open cell takes the
    ''' MailTLS list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control541() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                             </td>" & vbCrLf &
            "                         </tr>" & vbCrLf &
            "                        <tr>" & vbCrLf &
            "                             <td class=""style12"">" & vbCrLf &
            "                                 Send Mail via TLS</td>" & vbCrLf &
            "                             <td class=""style3"">" & vbCrLf &
            "                                 :</td>" & vbCrLf &
            "                             <td>" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 133696, 367, True})
        Return literal
    End Function

    ''' <summary>
    ''' The TLS Yes option is a new object instead of a reuse of control539. Selected is stored on
    ''' the item, so sharing items would link the two lists' choices.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control543() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' As in the mailbox list, No is preselected, so TLS renders as No unless a posted value or
    ''' other code changes it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control544() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Selected = True
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes and then No, giving MailTLS the same index layout as UseMailboxtoSend: Yes is 0 and
    ''' No is 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control542(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control543()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control544()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds MailTLS. Unlike UseMailboxtoSend it has no onclick attribute, so changing it starts
    ''' no client script from this control.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlMailTLS() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim radioList As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.MailTLS = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "MailTLS"
        radioList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control542(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 134063, 319, False})
        Return radioList
    End Function

    ''' <summary>
    ''' Closes the last row and the first settings table, leaving whitespace before the next
    ''' sibling.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control545() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                             </td>" & vbCrLf &
            "                         </tr>" & vbCrLf &
            "                     </table>" & vbCrLf &
            vbCrLf &
            "                     ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 134382, 124, True})
        Return literal
    End Function

    ''' <summary>
    ''' The first child of the MailboxSettings div: a line break placed before the info icon.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control546() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                         <br />" & vbCrLf &
            "                         ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 134592, 60, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the info icon. AbsBottom lines up the image's bottom with the bottom of the text
    ''' line, so the icon sits level with the note text after it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlImage9() As Global.System.Web.UI.WebControls.Image
        Dim image As New Global.System.Web.UI.WebControls.Image()
        Me.Image9 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image9"
        image.ImageUrl = "~/images/red-info-16.png"
        image.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 134652, 99, False})
        Return image
    End Function

    ''' <summary>
    ''' The note starts with a non-breaking space to separate it from the icon. This literal then
    ''' opens the account table and leaves the User Name value cell open.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control547() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(
            "&nbsp;Note: If you have the account below stored in a Password List and the account is configured for Password Resets, then the password below will also be updated once the reset occurs." & vbCrLf &
            "                         <br /><br />" & vbCrLf &
            "                        <table class=""style1"" style=""vertical-align: top;"">" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td class=""style12"">" & vbCrLf &
            "                                    User Name</td>" & vbCrLf &
            "                                <td class=""style3"">" & vbCrLf &
            "                                    :</td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 134751, 615, True})
        Return literal
    End Function

    ''' <summary>
    ''' The user name box allows 50 characters, half the limit of the server boxes above. Like them,
    ''' this limit is only the browser's maxlength.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlUserName() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        Me.UserName = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "UserName"
        textBox.MaxLength = 50
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(170.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 135366, 85, False})
        Return textBox
    End Function

    ''' <summary>
    ''' Closes the user name row and opens the password row, leaving its value cell open for the
    ''' Password box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control548() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td class=""style12"">" & vbCrLf &
            "                                    Password</td>" & vbCrLf &
            "                                <td class=""style3"">" & vbCrLf &
            "                                    :</td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 135451, 386, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the account password box. It uses the same 50 limit and 170 px width as the other
    ''' account fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPassword() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        Me.Password = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "Password"
        textBox.MaxLength = 50
        ' In Password mode the box renders as a password input, and ASP.NET does not write Text
        ' back into the markup. On each postback the box is therefore rendered empty, even if a
        ' value was typed before.
        textBox.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        ' Both the AutoCompleteType setting and the explicit autocomplete="off" attribute ask the
        ' browser not to suggest or remember entries for this field.
        textBox.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        CType(textBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(170.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 135837, 152, False})
        Return textBox
    End Function

    ''' <summary>
    ''' Closes the password row and opens the domain row, leaving its value cell open for
    ''' DomainName.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control549() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td class=""style12"">Domain Name</td>" & vbCrLf &
            "                                <td class=""style3"">" & vbCrLf &
            "                                    :</td>" & vbCrLf &
            "                                <td>" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 135989, 351, True})
        Return literal
    End Function

    ''' <summary>
    ''' The domain name box shares the 50 character limit and 170 px width of the other two account
    ''' fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlDomainName() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        Me.DomainName = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "DomainName"
        textBox.MaxLength = 50
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(170.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 136340, 87, False})
        Return textBox
    End Function

    ''' <summary>
    ''' Closes the domain row and the account table. It is the last child of the MailboxSettings
    ''' div.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control550() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 136427, 130, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the MailboxSettings div, which holds the account fields. Its children are added in
    ''' render order: break, icon, note and table opening, user name, password, domain, then the
    ''' table closing. Literals and inputs alternate so that each input falls into the cell left
    ''' open by the literal before it, and swapping two calls would break the table structure.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlMailboxSettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.MailboxSettings = div
        div.ID = "MailboxSettings"
        ' The inline style gives display: block at first render, whatever the radio list's
        ' default. Nothing in this file changes the style on the server.
        CType(div, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block; vertical-align: top;")
        Dim leadingLiteral As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control546()
        Dim noteImage As Global.System.Web.UI.WebControls.Image
        Dim noteLiteral As Global.System.Web.UI.LiteralControl
        Dim userNameBox As Global.System.Web.UI.WebControls.TextBox
        Dim passwordLiteral As Global.System.Web.UI.LiteralControl
        Dim passwordBox As Global.System.Web.UI.WebControls.TextBox
        Dim domainLiteral As Global.System.Web.UI.LiteralControl
        Dim domainNameBox As Global.System.Web.UI.WebControls.TextBox
        Dim closingLiteral As Global.System.Web.UI.LiteralControl
        ' Adding through IParserAccessor puts each child into the div's control tree the way
        ' parsed markup would be, in call order.
        Dim parser As Global.System.Web.UI.IParserAccessor = div
        parser.AddParsedSubObject(leadingLiteral)
        noteImage = Me.__BuildControlImage9()
        parser.AddParsedSubObject(noteImage)
        noteLiteral = Me.__BuildControl__control547()
        parser.AddParsedSubObject(noteLiteral)
        userNameBox = Me.__BuildControlUserName()
        parser.AddParsedSubObject(userNameBox)
        passwordLiteral = Me.__BuildControl__control548()
        parser.AddParsedSubObject(passwordLiteral)
        passwordBox = Me.__BuildControlPassword()
        parser.AddParsedSubObject(passwordBox)
        domainLiteral = Me.__BuildControl__control549()
        parser.AddParsedSubObject(domainLiteral)
        domainNameBox = Me.__BuildControlDomainName()
        parser.AddParsedSubObject(domainNameBox)
        closingLiteral = Me.__BuildControl__control550()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 134506, 2057, False})
        Return div
    End Function

    ''' <summary>
    ''' After the settings comes a break and then a 370 px right-aligned div, opened here to hold
    ''' TestButton and closed by control553.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control551() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                    <br />" & vbCrLf &
            "                    <div style=""width: 370px; text-align: right;"">" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 136563, 122, True})
        Return literal
    End Function

    ''' <summary>
    ''' The visible text of the test link, handed to TestButton as its only parsed child.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control552() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl("Test Email")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 136795, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the TestButton link with the stLink2 CSS class. The field is assigned before
    ''' configuration so that page code sees this instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlTestButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim linkButton As New Global.System.Web.UI.WebControls.LinkButton()
        Me.TestButton = linkButton
        linkButton.ApplyStyleSheetSkin(Me)
        linkButton.ID = "TestButton"
        linkButton.CssClass = "stLink2"
        ' OnClientClick runs TestEmailSettings('Start') in the browser before the link's postback.
        ' The script string does not return false, so the postback still follows unless the script
        ' itself prevents it.
        linkButton.OnClientClick = "TestEmailSettings('Start');"
        Dim textLiteral As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control552()
        Dim parser As Global.System.Web.UI.IParserAccessor = linkButton
        ' A LinkButton with no child controls takes a parsed literal as its Text, so the link
        ' renders "Test Email" as its own text rather than holding a child control.
        parser.AddParsedSubObject(textLiteral)
        Me.__PageInspector_SetTraceData(New Object() {linkButton, Nothing, 136685, 137, False})
        Return linkButton
    End Function

    ''' <summary>
    ''' Closes the right-aligned button div from control551 and one more enclosing div after it.
    ''' These two closing tags must stay matched with the openings before them, or every later
    ''' element nests wrongly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control553() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                    </div>" & vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 136822, 74, True})
        Return literal
    End Function
End Class
End Namespace
