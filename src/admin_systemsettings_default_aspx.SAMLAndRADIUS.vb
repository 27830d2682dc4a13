' Builds, one piece at a time, part of the system settings page: the end of a SAML2 section whose
' fields are prefixed HA, a full mobile client SAML2 section, and the RADIUS server table. Each
' control builder creates one input, applies the page's stylesheet skin, and sets its ID and size.
' It then stores the input in the page field of the same name, so other page code can fill and
' read it, and returns it. The literal builders return fixed HTML that opens and closes the
' fieldsets, divs and table cells around those inputs, and the two combo builders call item
' builders that add hash choices in a fixed order. Each literal closes markup that the one before
' it opened, so the pieces form valid HTML only when added to the page in the order they appear
' here.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Creates the second hash choice for the HA certificate type list. Text and Value are both
    ''' "SHA256", so the value read back from the combo matches what the user sees.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control356() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        ' The skin is applied before Text and Value are set, so those explicit values take
        ' precedence over anything the stylesheet theme supplies.
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SHA256"
        item.Value = "SHA256"
        ' Passes the item and four more values to __PageInspector_SetTraceData. Builders for
        ' literal markup pass True as the last value, and builders for controls pass False.
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 88492, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the HA combo: the item from __BuildControl__control355 goes in at index 0 and SHA256
    ''' at index 1, so any code that selects by index depends on this order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control354(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim firstItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control355()
        __ctrl.Add(firstItem)
        Dim secondItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control356()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Builds the HA certificate type drop-down, a 145-pixel RadComboBox in the Metro skin whose
    ''' items come from __BuildControl__control354.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlHASAMLCertType() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        ' The field is assigned before the combo is configured, so the page field and the returned
        ' control are the same instance, and page code reads the selection through HASAMLCertType.
        HASAMLCertType = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "HASAMLCertType"
        ' Skin is set after ApplyStyleSheetSkin, so "Metro" overrides any skin the stylesheet
        ' theme assigns.
        combo.Skin = "Metro"
        combo.Width = New Unit(145.0R, UnitType.Pixel)
        ' The items are added before the combo is returned, so callers receive it already
        ' populated with both choices.
        __BuildControl__control354(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 88252, 386, False})
        Return combo
    End Function

    ''' <summary>
    ''' Follows the HA certificate type combo: two line breaks separate the combo from the bold IDP
    ''' Target URL label, and a single break puts the next text box on its own line.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control357() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>IDP Target URL:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 88638, 172, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the HA IDP target URL input, 750 pixels wide. MaxLength 1000 is rendered as the
    ''' maxlength attribute, so the browser limits typed input to 1000 characters.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlHASAMLIDPTargetURL() As TextBox
        Dim box As New TextBox()
        HASAMLIDPTargetURL = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "HASAMLIDPTargetURL"
        box.MaxLength = 1000
        box.Width = New Unit(750.0R, UnitType.Pixel)
        ' The box starts empty, so a saved value appears only once page code assigns it to
        ' HASAMLIDPTargetURL.Text.
        box.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 88810, 105, False})
        Return box
    End Function

    ''' <summary>
    ''' Uses the same label pattern as the target URL literal, but for the issuer URL and with an
    ''' extra leading line break.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control358() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>IDP Issuer URL:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 88915, 174, True})
        Return literal
    End Function

    ''' <summary>
    ''' Mirrors the target URL box, with the same width and 1000-character limit, and is stored in
    ''' HASAMLIDPIssuerURL.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlHASAMLIDPIssuerURL() As TextBox
        Dim box As New TextBox()
        HASAMLIDPIssuerURL = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "HASAMLIDPIssuerURL"
        box.MaxLength = 1000
        box.Width = New Unit(750.0R, UnitType.Pixel)
        box.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 89089, 105, False})
        Return box
    End Function

    ''' <summary>
    ''' Label for the audience restriction field. Its note marks the field as mandatory for some
    ''' identity providers, but none of these builders enforces that.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control359() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>Audience Restriction:</strong> (Mandatory for Azure AD and AFDS)" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 89194, 214, True})
        Return literal
    End Function

    ''' <summary>
    ''' Audience restriction allows 100 characters, a tenth of the 1000 allowed in the URL fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlHASAMLAudienceRestriction() As TextBox
        Dim box As New TextBox()
        HASAMLAudienceRestriction = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "HASAMLAudienceRestriction"
        box.MaxLength = 100
        box.Width = New Unit(750.0R, UnitType.Pixel)
        box.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 89408, 111, False})
        Return box
    End Function

    ''' <summary>
    ''' Ends the HA section by closing its div and fieldset, then opens the mobile client section: a
    ''' 1130-pixel fieldset with a legend, a padded div, an intro sentence and the X.509 Certificate
    ''' label. The div and fieldset opened here stay open until the literal after the mobile
    ''' audience restriction box closes them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control360() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf &
            "                            <br />" & vbCrLf &
            "                        </div>" & vbCrLf &
            "                    </fieldset>" & vbCrLf &
            "                        " & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
            "                    <legend class=""title"">Mobile Client SAML2 Authentication Settings</legend>" & vbCrLf &
            "                        <div style=""padding: 10px;"">" & vbCrLf &
            "                            Please specify settings for your SAML2 Provider below for the Mobile Client.<br /><br />" & vbCrLf &
            "                                                        " & vbCrLf &
            "                            <strong>X.509 Certificate:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 89519, 687, True})
        Return literal
    End Function

    ''' <summary>
    ''' The mobile certificate box is a multi-line text area seven rows tall, sized for pasted
    ''' certificate text. It sets no MaxLength, and ASP.NET does not apply MaxLength in multi-line
    ''' mode anyway.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlMobileSAMLCertificate() As TextBox
        Dim box As New TextBox()
        MobileSAMLCertificate = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "MobileSAMLCertificate"
        box.TextMode = TextBoxMode.MultiLine
        box.Rows = 7
        box.Width = New Unit(750.0R, UnitType.Pixel)
        box.Text = ""
        ' The style is written through IAttributeAccessor as a raw attribute, so "overflow-y:
        ' auto;" reaches the rendered textarea and a scrollbar appears only once the text runs
        ' past seven rows.
        CType(box, IAttributeAccessor).SetAttribute("style", "overflow-y: auto;")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 90206, 147, False})
        Return box
    End Function

    ''' <summary>
    ''' Label that sits between the certificate text area and the mobile certificate type combo.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control361() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & "                            " & vbCrLf & "                            <strong>Certificate Type</strong><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 90353, 173, True})
        Return literal
    End Function

    ''' <summary>
    ''' First item of the mobile certificate type list. Text and Value are both "SHA1", so
    ''' SelectedValue returns exactly the displayed text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control363() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SHA1"
        item.Value = "SHA1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 90684, 52, False})
        Return item
    End Function

    ''' <summary>
    ''' Second mobile item, with the same content as the HA SHA256 item but built as its own
    ''' instance rather than shared with the HA list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control364() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SHA256"
        item.Value = "SHA256"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 90770, 56, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds SHA1 at index 0 and SHA256 at index 1 of the mobile combo, so SelectedIndex 0 means
    ''' SHA1 and 1 means SHA256.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control362(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim firstItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control363()
        __ctrl.Add(firstItem)
        Dim secondItem As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control364()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Mobile counterpart of the HA certificate type combo, with the same Metro skin and 145-pixel
    ''' width; its items come from __BuildControl__control362.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlMobileSAMLCertType() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        MobileSAMLCertType = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "MobileSAMLCertType"
        combo.Skin = "Metro"
        combo.Width = New Unit(145.0R, UnitType.Pixel)
        __BuildControl__control362(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 90526, 390, False})
        Return combo
    End Function

    ''' <summary>
    ''' Has the same text as the HA target URL label, but is built as a separate control because an
    ''' ASP.NET control instance can sit in the control tree only once.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control365() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>IDP Target URL:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 90916, 172, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the mobile IDP target URL box: 750 pixels, 1000 characters, stored in
    ''' MobileSAMLIDPTargetURL and independent of the HA value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlMobileSAMLIDPTargetURL() As TextBox
        Dim box As New TextBox()
        MobileSAMLIDPTargetURL = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "MobileSAMLIDPTargetURL"
        box.MaxLength = 1000
        box.Width = New Unit(750.0R, UnitType.Pixel)
        box.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 91088, 109, False})
        Return box
    End Function

    ''' <summary>
    ''' Issuer URL label for the mobile section, laid out the same way as the HA one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control366() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>IDP Issuer URL:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 91197, 174, True})
        Return literal
    End Function

    ''' <summary>
    ''' Mobile issuer URL box, with the same width and length limit as its HA counterpart.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlMobileSAMLIDPIssuerURL() As TextBox
        Dim box As New TextBox()
        MobileSAMLIDPIssuerURL = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "MobileSAMLIDPIssuerURL"
        box.MaxLength = 1000
        box.Width = New Unit(750.0R, UnitType.Pixel)
        box.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 91371, 109, False})
        Return box
    End Function

    ''' <summary>
    ''' Mobile audience restriction label, carrying the same mandatory note as the HA label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control367() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>Audience Restriction:</strong> (Mandatory for Azure AD and AFDS)" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 91480, 214, True})
        Return literal
    End Function

    ''' <summary>
    ''' Like the HA audience box, this one is limited to 100 characters.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlMobileSAMLAudienceRestriction() As TextBox
        Dim box As New TextBox()
        MobileSAMLAudienceRestriction = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "MobileSAMLAudienceRestriction"
        box.MaxLength = 100
        box.Width = New Unit(750.0R, UnitType.Pixel)
        box.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 91694, 115, False})
        Return box
    End Function

    ''' <summary>
    ''' Closes the mobile section's div and fieldset, opens the RADIUS fieldset and a borderless
    ''' table, and ends inside the third cell of the first row. Each row has a 230-pixel label cell,
    ''' a 10-pixel spacer cell holding a non-breaking space, and a value cell. The text box built
    ''' next renders inside the open value cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control368() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf &
            "                            <br />" & vbCrLf &
            "                        </div>" & vbCrLf &
            "                    </fieldset>" & vbCrLf &
            "                        " & vbCrLf &
            "                    <br />" & vbCrLf & vbCrLf &
            "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
            "                    <legend class=""title"">RADIUS Authentication Settings</legend>" & vbCrLf &
            "                        <div style=""padding: 10px;"">" & vbCrLf &
            "                            Please specify settings for your RADIUS server below.<br /><br />" & vbCrLf & vbCrLf &
            "                            <table style=""border: 0px; padding: 0px;"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td style=""width: 230px; vertical-align: top;""><strong>Server IP Address of RADIUS Server:</strong></td>" & vbCrLf &
            "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf &
            "                                    <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 91809, 880, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the RADIUS server address box, 400 pixels wide with a 100-character limit; the
    ''' address is kept as free text in its Text property.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRADIUSServerIP() As TextBox
        Dim box As New TextBox()
        RADIUSServerIP = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "RADIUSServerIP"
        box.MaxLength = 100
        box.Width = New Unit(400.0R, UnitType.Pixel)
        box.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 92689, 100, False})
        Return box
    End Function

    ''' <summary>
    ''' Closes the server address cell and row, then opens the port row up to its value cell. Every
    ''' RADIUS literal from here on follows the same close-then-open pattern, so removing a field
    ''' means removing both its box and the literal that opens its row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control369() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td style=""width: 230px; vertical-align: top;""><strong>Server Port Number:</strong></td>" & vbCrLf &
            "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf &
            "                                    <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 92789, 374, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the port box. The port is entered as text and kept as the box's Text string.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRADIUSServerPort() As TextBox
        Dim box As New TextBox()
        RADIUSServerPort = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "RADIUSServerPort"
        box.MaxLength = 100
        box.Width = New Unit(400.0R, UnitType.Pixel)
        box.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 93163, 102, False})
        Return box
    End Function

    ''' <summary>
    ''' Opens the RADIUS Secret row. Unlike the port literal, it puts the closing tr and the next
    ''' opening tr on one line, which changes only whitespace, not the rendered table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control370() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf &
            "                                </tr><tr>" & vbCrLf &
            "                                    <td style=""width: 230px; vertical-align: top;""><strong>RADIUS Secret:</strong></td>" & vbCrLf &
            "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf &
            "                                    <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 93265, 335, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the secret input, with the same 400-pixel width and 100-character limit as the other
    ''' RADIUS boxes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRADIUSSecret() As TextBox
        Dim box As New TextBox()
        RADIUSSecret = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "RADIUSSecret"
        box.MaxLength = 100
        box.Width = New Unit(400.0R, UnitType.Pixel)
        box.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 93600, 98, False})
        Return box
    End Function

    ''' <summary>
    ''' Closes the secret cell and opens the Number of Retries row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control371() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf &
            "                                </tr><tr>" & vbCrLf &
            "                                    <td style=""width: 230px; vertical-align: top;""><strong>Number of Retries:</strong></td>" & vbCrLf &
            "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf &
            "                                    <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 93698, 339, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the retry count box, which is entered as text like the other RADIUS values.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRADIUSRetries() As TextBox
        Dim box As New TextBox()
        RADIUSRetries = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "RADIUSRetries"
        box.MaxLength = 100
        box.Width = New Unit(400.0R, UnitType.Pixel)
        box.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 94037, 99, False})
        Return box
    End Function

    ''' <summary>
    ''' Closes the retries cell and opens the Send Timeout row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control372() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf &
            "                                </tr><tr>" & vbCrLf &
            "                                    <td style=""width: 230px; vertical-align: top;""><strong>Send Timeout:</strong></td>" & vbCrLf &
            "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf &
            "                                    <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 94136, 334, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the send timeout box. The literal after it prints "in seconds" inside the same cell,
    ''' right after the box, so the unit shown to the user is seconds.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRADIUSSendTimeout() As TextBox
        Dim box As New TextBox()
        RADIUSSendTimeout = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "RADIUSSendTimeout"
        box.MaxLength = 100
        box.Width = New Unit(400.0R, UnitType.Pixel)
        box.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 94470, 103, False})
        Return box
    End Function

    ''' <summary>
    ''' Closes the send timeout cell with the "in seconds" suffix, whose leading space separates it
    ''' from the box, then opens the Receive Timeout row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control373() As LiteralControl
        Dim literal As New LiteralControl(" in seconds</td>" & vbCrLf &
            "                                </tr><tr>" & vbCrLf &
            "                                    <td style=""width: 230px; vertical-align: top;""><strong>Receive Timeout:</strong></td>" & vbCrLf &
            "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf &
            "                                    <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 94573, 348, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the receive timeout box, which the next literal also follows with an "in seconds"
    ''' suffix.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRADIUSReceiveTimeout() As TextBox
        Dim box As New TextBox()
        RADIUSReceiveTimeout = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "RADIUSReceiveTimeout"
        box.MaxLength = 100
        box.Width = New Unit(400.0R, UnitType.Pixel)
        box.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 94921, 106, False})
        Return box
    End Function

    ''' <summary>
    ''' Adds the receive timeout's "in seconds" suffix, then opens the Time to Live (TTL) row and
    ''' leaves its value cell open so the next control added renders there. Unlike the timeout rows,
    ''' this literal gives no unit for TTL.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control374() As LiteralControl
        Dim literal As New LiteralControl(" in seconds</td>" & vbCrLf &
            "                                </tr><tr>" & vbCrLf &
            "                                    <td style=""width: 230px; vertical-align: top;""><strong>Time to Live (TTL):</strong></td>" & vbCrLf &
            "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf &
            "                                    <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 95027, 351, True})
        Return literal
    End Function
End Class
End Namespace
