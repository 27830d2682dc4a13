' Builds the mobile access tab of the admin system settings page: literal HTML fragments for
' headings and help text, two Yes/No radio button lists, a drop-down of authentication methods and
' the entries of a theme list. Each builder creates one new object and applies the page skin
' before setting fixed properties. Builders for the lists and the combo also store the control in
' a page field. Child items are filled in through a helper that adds them in display order, and
' each builder then hands the object to the page's trace method before returning it.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this builder and every other one here. Each
    ''' builder returns a new object per call, so calling one twice yields two separate controls.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control676() As LiteralControl
        ' The text is emitted verbatim with no encoding, so the HTML comments and whitespace go
        ' out exactly as written. It closes the previous tab's markup and opens the mobile access
        ' one.
        Dim literal As New LiteralControl(vbCrLf & "                <!-- End of Miscellaneous Tab -->" & vbCrLf & "                " & vbCrLf & "                <!-- Beginning of Mobile Access Options Tab -->" & vbCrLf & "                ")
        ' Passes the new literal to the page's trace method inside a fixed array. The last flag is
        ' True for literal text and False for the lists, combo and combo items, and nothing in
        ' this file reads the array back.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 157266, 152, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control677() As LiteralControl
        ' Opens a div with 10px padding and prints the intro text plus the label for the enable
        ' setting, so it belongs directly before the MobileAccessEnabled list.
        Dim literal As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & "                    Please specify appropriate settings for Mobile Access to Passwordstate." & vbCrLf & "                    <br /><br /><br />" & vbCrLf & "                                       " & vbCrLf & "                    <strong>Allow Mobile clients to access Passwordstate:</strong>&nbsp;(Permissions needs to be set at the Password List level if this option is enabled)" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 157476, 446, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control679() As ListItem
        Dim item As New ListItem()
        ' Values are the strings "True" and "False", which Boolean.Parse accepts, while Text is
        ' only what the user sees; code reading the choice should compare Value, not Text.
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control680() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control678(items As ListItemCollection)
        ' The order of Add sets the render order, so Yes appears left of No in the horizontal
        ' layout. Neither item is marked Selected, so the list starts with no choice until other
        ' code sets one.
        items.Add(__BuildControl__control679())
        items.Add(__BuildControl__control680())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlMobileAccessEnabled() As RadioButtonList
        Dim list As New RadioButtonList()
        ' The field is assigned before any property is set, so the page's MobileAccessEnabled
        ' member and the returned control are the same instance that later code reads the
        ' selection from.
        MobileAccessEnabled = list
        ' Applying the skin first means the ID, direction and attribute set afterwards win over
        ' any values the skin supplies.
        list.ApplyStyleSheetSkin(Me)
        list.ID = "MobileAccessEnabled"
        list.RepeatDirection = RepeatDirection.Horizontal
        ' SetAttribute writes a raw onclick attribute on the rendered list, so each click runs the
        ' client function mobileAccessClicked. The page must define that function or the click
        ' raises a script error.
        DirectCast(list, IAttributeAccessor).SetAttribute("onclick", "mobileAccessClicked();")
        __BuildControl__control678(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 157922, 309, False})
        Return list
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control681() As LiteralControl
        ' Label for the second Yes/No list. Like the other literals it is plain markup with no
        ' escaping, so any change to the wording must stay valid HTML.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>When adding new permissions to Password Lists, enabled Mobile Access by default:</strong>&nbsp;(Permissions can also be changed in bulk on the page Administration -> Passwordstate Administration -> Password Lists)<br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 158231, 313, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control683() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control684() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control682(items As ListItemCollection)
        items.Add(__BuildControl__control683())
        items.Add(__BuildControl__control684())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlMobileAccessPermissionsDefault() As RadioButtonList
        Dim list As New RadioButtonList()
        ' Same pattern as MobileAccessEnabled but without an onclick attribute, so changing this
        ' choice runs no client script.
        MobileAccessPermissionsDefault = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "MobileAccessPermissionsDefault"
        list.RepeatDirection = RepeatDirection.Horizontal
        ' Each list gets its own pair of new ListItem objects, so selecting Yes in one list does
        ' not mark the Yes of the other.
        __BuildControl__control682(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 158544, 287, False})
        Return list
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control685() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Use the following authentication method for the Mobile Client:</strong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 158831, 167, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control687() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        ' Each RadComboBoxItem gets the page skin before its Text and Value are set, so those
        ' explicit settings override the skin.
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Mobile Pin Number"
        item.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 159225, 62, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control688() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Active Directory Authentication"
        item.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 159317, 76, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control689() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Forms Account Authentication"
        ' Values are numeric strings that do not follow list position. Picking this third entry
        ' gives an index of 2 but a Value of "19", so code must store and match by Value, not by
        ' index.
        item.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 159423, 74, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control690() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Email Temporary Pin Code"
        item.Value = "2"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 159527, 69, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control691() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AuthAnvil Authentication"
        item.Value = "3"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 159626, 69, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control692() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Google Authenticator"
        item.Value = "4"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 159725, 65, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control693() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Duo Authentication"
        item.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 159820, 63, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control694() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SafeNet Authentication"
        item.Value = "6"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 159913, 67, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control695() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "One-Time Password"
        item.Value = "7"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 160010, 62, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control696() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "RADIUS Authentication"
        item.Value = "8"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 160102, 66, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control697() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SecurID Authentication"
        item.Value = "9"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 160198, 67, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control698() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and Mobile Pin Number"
        ' Entries "10" to "18" pair AD with each single method, in the same order as "0" and "2"
        ' to "9". The combined value is 10 for the mobile pin and the single value plus 9 for the
        ' rest, for example RADIUS "8" becomes "17".
        item.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 160295, 70, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control699() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and Email Temporary Pin Code"
        item.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 160395, 77, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control700() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and AuthAnvil Authentication"
        item.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 160502, 77, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control701() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and Google Authenticator"
        item.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 160609, 73, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control702() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and Duo Authentication"
        item.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 160712, 71, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control703() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and SafeNet Authentication"
        item.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 160813, 75, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control704() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and One-Time Password"
        item.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 160918, 70, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control705() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and RADIUS Authentication"
        item.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 161018, 74, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control706() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and SecurID Authentication"
        item.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 161122, 75, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control707() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SAML2 Authentication"
        ' Added last although its value is "20". A new method needs a value not used here, because
        ' a lookup by Value stops at the first match.
        item.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 161227, 66, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control686(items As RadComboBoxItemCollection)
        ' Adds all 21 authentication entries in display order. The order here alone decides what
        ' the user sees, while each entry's Value is what identifies it.
        items.Add(__BuildControl__control687())
        items.Add(__BuildControl__control688())
        items.Add(__BuildControl__control689())
        items.Add(__BuildControl__control690())
        items.Add(__BuildControl__control691())
        items.Add(__BuildControl__control692())
        items.Add(__BuildControl__control693())
        items.Add(__BuildControl__control694())
        items.Add(__BuildControl__control695())
        items.Add(__BuildControl__control696())
        items.Add(__BuildControl__control697())
        items.Add(__BuildControl__control698())
        items.Add(__BuildControl__control699())
        items.Add(__BuildControl__control700())
        items.Add(__BuildControl__control701())
        items.Add(__BuildControl__control702())
        items.Add(__BuildControl__control703())
        items.Add(__BuildControl__control704())
        items.Add(__BuildControl__control705())
        items.Add(__BuildControl__control706())
        items.Add(__BuildControl__control707())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlMobileAuthenticationOption() As RadComboBox
        Dim combo As New RadComboBox()
        ' As with the radio lists, the page field points at this combo before configuration, and
        ' page code reads the chosen method from it.
        MobileAuthenticationOption = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "MobileAuthenticationOption"
        ' Setting Skin after ApplyStyleSheetSkin fixes the Telerik Metro skin for this combo,
        ' whatever the page theme supplies.
        combo.Skin = "Metro"
        ' With CausesValidation off, a postback from this combo skips the page validators, so
        ' changing the method does not fail on unrelated fields.
        combo.CausesValidation = False
        combo.Width = New Unit(330.0, UnitType.Pixel)
        ' Width fixes the box at 330px, and MaxHeight caps the open drop-down at 300px so the 21
        ' entries scroll instead of running down the page.
        combo.MaxHeight = New Unit(300.0, UnitType.Pixel)
        ' The style attribute is written straight onto the rendered element, adding 5px of top
        ' padding beside the skin's own styling.
        DirectCast(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        ' Items are added only after size and skin are set. No entry is marked selected here, so
        ' the chosen method comes from whatever code sets the selection later.
        __BuildControl__control686(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 158998, 2373, False})
        Return combo
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control708() As LiteralControl
        ' Heading for the theme choice; the leading breaks separate it from the authentication
        ' combo above.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                         <br /><br /><br />" & vbCrLf & vbCrLf & "                    <strong>Please select the Theme you would like to use with the Mobile Client:</strong>&nbsp;<br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 161371, 195, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control710() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Fiori"
        ' Value is the file name of a Kendo mobile stylesheet and Text is the shown label.
        ' Whatever stores this choice keeps the file name, so renaming the file leaves a stored
        ' value that matches no stylesheet.
        item.Value = "kendo.mobile.fiori.min.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 161709, 75, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control711() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Flat"
        item.Value = "kendo.mobile.flat.min.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 161814, 73, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control712() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Material"
        item.Value = "kendo.mobile.material.min.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 161945, 81, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control713() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Nova"
        item.Value = "kendo.mobile.nova.min.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 162100, 73, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control714() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Office365"
        ' Like the other theme entries it carries no Selected flag, so which theme shows as chosen
        ' depends on the value other code sets.
        item.Value = "kendo.mobile.office365.min.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 162247, 83, False})
        Return item
    End Function
End Class
End Namespace
