' Builds the miscellaneous-options block of the system settings admin page as a run of static HTML
' caption literals, each followed by the server control for one setting. Each input control has a
' builder that first stores the new control in the matching page field, then applies the
' stylesheet skin, sets ID and layout, and finally hands its item collection to a helper that adds
' the choices in a fixed order. Yes/No style settings are RadioButtonLists whose items carry the
' strings "True" and "False", so code reading SelectedValue can parse it as a Boolean. Literal,
' control and RadComboBoxItem builders report to __PageInspector_SetTraceData, and no ListItem
' builder does.
Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class admin_systemsettings_default_aspx
        Inherits Global.admin_systemsettings_default

        ''' <summary>
        ''' Returns the caption for the HTTPS setting. The literal only renders text and sets no
        ''' state on the page, and its leading line breaks and indentation go into the output HTML
        ''' exactly as written.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control606() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Force the use of an SSL Certificate (HTTPS) - the Web Tier will redirect to HTTPS, and the API will return a 403 Forbidden message if HTTPS is not used - your HTTPS binding in IIS must be on Port 443 for this feature to work:</strong><br />" & vbCrLf & "                    ")
            ' A five-slot array passed to __PageInspector_SetTraceData. Slot 0 is the built
            ' control, slot 1 is Nothing, and slots 2 and 3 are fixed numbers that differ for each
            ' control. Slot 4 is True for every literal in this file and False for every server
            ' control and combo item.
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 147882
            traceData(3) = 330
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' The Yes choice for ForceSSL. The list reports the Value string "True" as its selected
        ''' value, not the Text "Yes".
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control608() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        ''' <summary>
        ''' The No choice. Its Value "False" pairs with the "True" of the Yes item, so either
        ''' selection parses as a Boolean.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control609() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        ''' <summary>
        ''' Adds Yes and then No to the collection it is given. This order sets both the rendering
        ''' order and the item indexes: Yes is at 0 and No is at 1.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control607(__ctrl As WebControls.ListItemCollection)
            Dim yesItem As WebControls.ListItem = __BuildControl__control608()
            __ctrl.Add(yesItem)
            Dim noItem As WebControls.ListItem = __BuildControl__control609()
            __ctrl.Add(noItem)
        End Sub

        ''' <summary>
        ''' Builds the ForceSSL radio list. The field is assigned before any configuration, so the
        ''' field and the return value are the same instance from the start.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlForceSSL() As WebControls.RadioButtonList
            Dim list As New WebControls.RadioButtonList()
            ForceSSL = list
            ' The skin is applied before ID and layout are set. Properties set on the following
            ' lines therefore override any value the skin gives for the same property.
            list.ApplyStyleSheetSkin(Me)
            list.ID = "ForceSSL"
            ' The horizontal layout puts the Yes and No buttons on one row.
            list.RepeatDirection = WebControls.RepeatDirection.Horizontal
            ' The items are filled in after the layout is set. No item is marked Selected here, so
            ' the list starts with nothing chosen unless other code selects an item.
            __BuildControl__control607(list.Items)
            Dim traceData(4) As Object
            traceData(0) = list
            traceData(1) = Nothing
            traceData(2) = 148212
            traceData(3) = 265
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return list
        End Function

        ''' <summary>
        ''' Caption for the recent-activity auditing setting. It ends with a non-breaking space
        ''' instead of a line break, so the checkboxes follow on the same line.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control610() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <strong>Show Auditing data in the Recent Activity Grid to users with the following permissions:</strong>&nbsp;" & vbCrLf & "                    ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 148477
            traceData(3) = 186
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' The first of five permission checkboxes. All five carry the Value "True", so Value alone
        ''' cannot tell them apart. Code reading the list must go by Text or by index, from 0 for
        ''' List Administrator to 4 for Security Administrator.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control612() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            item.Value = "True"
            item.Text = "List Administrator"
            Return item
        End Function

        ''' <summary>
        ''' Index 1 in the permission list. Its Value is "True", the same as every sibling.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control613() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            item.Value = "True"
            item.Text = "Modify"
            Return item
        End Function

        ''' <summary>
        ''' Index 2 in the permission list.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control614() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            item.Value = "True"
            item.Text = "View"
            Return item
        End Function

        ''' <summary>
        ''' Index 3 in the permission list.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control615() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            item.Value = "True"
            item.Text = "Guest"
            Return item
        End Function

        ''' <summary>
        ''' Index 4, the last permission in the list.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control616() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            item.Value = "True"
            item.Text = "Security Administrator"
            Return item
        End Function

        ''' <summary>
        ''' Adds the five permission items in a fixed order. Any mapping from checked boxes to
        ''' permissions by position depends on this order, so reordering these calls shifts which
        ''' permission each index means.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control611(__ctrl As WebControls.ListItemCollection)
            Dim listAdminItem As WebControls.ListItem = __BuildControl__control612()
            __ctrl.Add(listAdminItem)
            Dim modifyItem As WebControls.ListItem = __BuildControl__control613()
            __ctrl.Add(modifyItem)
            Dim viewItem As WebControls.ListItem = __BuildControl__control614()
            __ctrl.Add(viewItem)
            Dim guestItem As WebControls.ListItem = __BuildControl__control615()
            __ctrl.Add(guestItem)
            Dim securityAdminItem As WebControls.ListItem = __BuildControl__control616()
            __ctrl.Add(securityAdminItem)
        End Sub

        ''' <summary>
        ''' Builds a CheckBoxList, not a radio list, so any number of the five permissions can be
        ''' checked at once, including none.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlShowRecentActivityGridTo() As WebControls.CheckBoxList
            Dim list As New WebControls.CheckBoxList()
            ShowRecentActivityGridTo = list
            ' As with the other controls, the skin goes on first so that the ID and layout set
            ' below take precedence.
            list.ApplyStyleSheetSkin(Me)
            list.ID = "ShowRecentActivityGridTo"
            list.RepeatDirection = WebControls.RepeatDirection.Horizontal
            ' The permission items are added last. None is pre-checked here.
            __BuildControl__control611(list.Items)
            Dim traceData(4) As Object
            traceData(0) = list
            traceData(1) = Nothing
            traceData(2) = 148663
            traceData(3) = 528
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return list
        End Function

        ''' <summary>
        ''' Caption for the node-count threshold of the navigation tree's loading animation.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control617() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <strong>When expanding/collapsing nodes in the Passwords Navigation Tree, show a loading animation icon when the count of nodes in the tree is greater than :</strong>&nbsp;<br />" & vbCrLf & "                    ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 149191
            traceData(3) = 254
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Text box for the node-count threshold. It holds a string, so wherever the value is used
        ''' it has to be parsed as a number.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlNodeAnimationCount() As WebControls.TextBox
            Dim textBox As New WebControls.TextBox()
            NodeAnimationCount = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "NodeAnimationCount"
            ' MaxLength limits input to 100 characters. It does not restrict the input to digits,
            ' and nothing here validates the text.
            textBox.MaxLength = 100
            ' Fixed width of 130 pixels, the same as the retries box below.
            Dim width As New WebControls.Unit(130.0R, WebControls.UnitType.Pixel)
            textBox.Width = width
            ' The initial text is "0". On postback, the posted value replaces it.
            textBox.Text = "0"
            Dim traceData(4) As Object
            traceData(0) = textBox
            traceData(1) = Nothing
            traceData(2) = 149445
            traceData(3) = 97
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return textBox
        End Function

        ''' <summary>
        ''' Caption for the password-generation retry count. Its text states that the last generated
        ''' password is used once the count is reached.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control618() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                           " & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>When generating a password based on a Password Generator Policy, perform the following number of retries to ensure the password meets the strength of the selected Password Strength Policy:</strong>&nbsp;(the last password generated will be used if the retry count below is reached)<br />" & vbCrLf & "                    ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 149542
            traceData(3) = 420
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Text box for the retry count. It is set up like NodeAnimationCount (same MaxLength and
        ''' width) and differs only in its ID and starting text.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlPasswordGenComplianceRetries() As WebControls.TextBox
            Dim textBox As New WebControls.TextBox()
            PasswordGenComplianceRetries = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "PasswordGenComplianceRetries"
            textBox.MaxLength = 100
            Dim width As New WebControls.Unit(130.0R, WebControls.UnitType.Pixel)
            textBox.Width = width
            ' The initial text is "50". Like the threshold box, it is plain text with no numeric
            ' check here.
            textBox.Text = "50"
            Dim traceData(4) As Object
            traceData(0) = textBox
            traceData(1) = Nothing
            traceData(2) = 149962
            traceData(3) = 108
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return textBox
        End Function

        ''' <summary>
        ''' Caption for the HTML report size limit.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control619() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & "                                           " & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Limit the size of scheduled HTML email reports to (large HTML reports can cause performance issues when viewing, and CSV attached reports are recommended instead):</strong><br />" & vbCrLf & "                    ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 150070
            traceData(3) = 311
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' First size option. Text is the label shown to the user, and Value is the size in
        ''' kilobytes as a string, here 256.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control621() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            ' Even single combo items get the stylesheet skin before their Text and Value are set.
            item.ApplyStyleSheetSkin(Me)
            item.Text = "256 KB"
            item.Value = "256"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 150553
            traceData(3) = 53
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        ''' <summary>
        ''' 512 KB, Value "512". The first three options step up by 256 KB.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control622() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "512 KB"
            item.Value = "512"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 150636
            traceData(3) = 53
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        ''' <summary>
        ''' 768 KB, Value "768", the last of the 256 KB steps.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control623() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "768 KB"
            item.Value = "768"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 150719
            traceData(3) = 53
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        ''' <summary>
        ''' From here the label is in megabytes, and Value stays in kilobytes as the megabyte figure
        ''' times 1024. For example, 1.0 × 1024 = 1024.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control624() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "1.0 MB"
            item.Value = "1024"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 150802
            traceData(3) = 54
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        ''' <summary>
        ''' 1.5 × 1024 = 1536. From this option on, each step adds 512 KB.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control625() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "1.5 MB"
            item.Value = "1536"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 150886
            traceData(3) = 54
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        ''' <summary>
        ''' 2.0 × 1024 = 2048.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control626() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "2.0 MB"
            item.Value = "2048"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 150970
            traceData(3) = 54
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        ''' <summary>
        ''' 2.5 × 1024 = 2560.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control627() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "2.5 MB"
            item.Value = "2560"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 151054
            traceData(3) = 54
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        ''' <summary>
        ''' 3.0 × 1024 = 3072.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control628() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "3.0 MB"
            item.Value = "3072"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 151138
            traceData(3) = 54
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        ''' <summary>
        ''' 3.5 × 1024 = 3584.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control629() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "3.5 MB"
            item.Value = "3584"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 151222
            traceData(3) = 54
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        ''' <summary>
        ''' 4.0 × 1024 = 4096.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control630() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "4.0 MB"
            item.Value = "4096"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 151306
            traceData(3) = 54
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        ''' <summary>
        ''' 4.5 × 1024 = 4608.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control631() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "4.5 MB"
            item.Value = "4608"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 151390
            traceData(3) = 54
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        ''' <summary>
        ''' The last and largest option: 5.0 × 1024 = 5120 KB.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control632() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "5.0 MB"
            item.Value = "5120"
            Dim traceData(4) As Object
            traceData(0) = item
            traceData(1) = Nothing
            traceData(2) = 151474
            traceData(3) = 54
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return item
        End Function

        ''' <summary>
        ''' Adds twelve options in ascending size, from 256 to 5120 KB, so a higher list index
        ''' always means a larger limit. Inserting a size out of order would break that relation.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control620(__ctrl As RadComboBoxItemCollection)
            Dim item256 As RadComboBoxItem = __BuildControl__control621()
            __ctrl.Add(item256)
            Dim item512 As RadComboBoxItem = __BuildControl__control622()
            __ctrl.Add(item512)
            Dim item768 As RadComboBoxItem = __BuildControl__control623()
            __ctrl.Add(item768)
            Dim item1024 As RadComboBoxItem = __BuildControl__control624()
            __ctrl.Add(item1024)
            Dim item1536 As RadComboBoxItem = __BuildControl__control625()
            __ctrl.Add(item1536)
            Dim item2048 As RadComboBoxItem = __BuildControl__control626()
            __ctrl.Add(item2048)
            Dim item2560 As RadComboBoxItem = __BuildControl__control627()
            __ctrl.Add(item2560)
            Dim item3072 As RadComboBoxItem = __BuildControl__control628()
            __ctrl.Add(item3072)
            Dim item3584 As RadComboBoxItem = __BuildControl__control629()
            __ctrl.Add(item3584)
            Dim item4096 As RadComboBoxItem = __BuildControl__control630()
            __ctrl.Add(item4096)
            Dim item4608 As RadComboBoxItem = __BuildControl__control631()
            __ctrl.Add(item4608)
            Dim item5120 As RadComboBoxItem = __BuildControl__control632()
            __ctrl.Add(item5120)
        End Sub

        ''' <summary>
        ''' Builds the report-size combo box and stores it in MaxReportSize before configuring it.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlMaxReportSize() As RadComboBox
            Dim comboBox As New RadComboBox()
            MaxReportSize = comboBox
            comboBox.ApplyStyleSheetSkin(Me)
            comboBox.ID = "MaxReportSize"
            ' Skin is set after ApplyStyleSheetSkin, so the value "Metro" overrides any
            ' skin-supplied value for it.
            comboBox.Skin = "Metro"
            ' Width of 225 pixels, wider than the text boxes so that labels such as "256 KB" fit.
            Dim width As New WebControls.Unit(225.0R, WebControls.UnitType.Pixel)
            comboBox.Width = width
            ' The style is written through IAttributeAccessor as a raw attribute string rather
            ' than through a style property. It adds 10 pixels of top padding between the caption
            ' and the box.
            CType(comboBox, IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
            ' The twelve size options are added after styling. None is flagged Selected here, so
            ' the initial choice is left to the combo box or to other code.
            __BuildControl__control620(comboBox.Items)
            Dim traceData(4) As Object
            traceData(0) = comboBox
            traceData(1) = Nothing
            traceData(2) = 150381
            traceData(3) = 1225
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return comboBox
        End Function

        ''' <summary>
        ''' Caption for the regex matching setting. It ends without a line break, so the info icon
        ''' sits on the same line.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control633() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />                                          " & vbCrLf & vbCrLf & "                    <strong>Use regular expressions when matching 'Bad Passwords':</strong>&nbsp;")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 151606
            traceData(3) = 179
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Builds the info icon next to the regex caption and stores it in Image1.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlImage1() As WebControls.Image
            Dim img As New WebControls.Image()
            Image1 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image1"
            ' The "~" prefix resolves to the application root, so the icon path holds wherever the
            ' application is hosted.
            img.ImageUrl = "~/images/comment.png"
            img.ImageAlign = WebControls.ImageAlign.AbsMiddle
            ' The tooltip is the only explanation the icon gives. No click behavior is set here.
            img.ToolTip = "For example, Password01 would be a bad password as the word 'password' is deemed to be bad"
            Dim traceData(4) As Object
            traceData(0) = img
            traceData(1) = Nothing
            traceData(2) = 151785
            traceData(3) = 196
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return img
        End Function

        ''' <summary>
        ''' A short literal that ends the caption line with a break, so the radio list below starts
        ''' on its own line.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control634() As LiteralControl
            Dim literal As New LiteralControl("<br />" & vbCrLf & "                    ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 151981
            traceData(3) = 28
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' The Yes choice for regex matching, with Value "True".
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control636() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        ''' <summary>
        ''' The No choice for regex matching, with Value "False".
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control637() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        ''' <summary>
        ''' Adds Yes at index 0 and No at index 1, the same order as the ForceSSL list.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control635(__ctrl As WebControls.ListItemCollection)
            Dim yesItem As WebControls.ListItem = __BuildControl__control636()
            __ctrl.Add(yesItem)
            Dim noItem As WebControls.ListItem = __BuildControl__control637()
            __ctrl.Add(noItem)
        End Sub

        ''' <summary>
        ''' Builds the regex-matching radio list, using the same steps as ForceSSL: assign the
        ''' field, apply the skin, set the ID and layout, then add the items.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlUseRegExMatchingBadPasswords() As WebControls.RadioButtonList
            Dim list As New WebControls.RadioButtonList()
            UseRegExMatchingBadPasswords = list
            list.ApplyStyleSheetSkin(Me)
            list.ID = "UseRegExMatchingBadPasswords"
            list.RepeatDirection = WebControls.RepeatDirection.Horizontal
            __BuildControl__control635(list.Items)
            Dim traceData(4) As Object
            traceData(0) = list
            traceData(1) = Nothing
            traceData(2) = 152009
            traceData(3) = 285
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return list
        End Function

        ''' <summary>
        ''' Caption for the navigation tree sort order.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control638() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>In the Passwords Navigation Tree, sort alphabetically by:</strong>&nbsp;<br />" & vbCrLf & "                    ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 152294
            traceData(3) = 168
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Value "True" means folders are sorted ahead of password lists.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control640() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            item.Value = "True"
            item.Text = "Folders first, then Password Lists"
            Return item
        End Function

        ''' <summary>
        ''' Value "False" means folders and password lists are sorted together, whatever their node
        ''' type.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control641() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            item.Value = "False"
            item.Text = "Regardless of Folder/Password List node type"
            Return item
        End Function

        ''' <summary>
        ''' Adds the folders-first option at index 0 and the mixed option at index 1.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control639(__ctrl As WebControls.ListItemCollection)
            Dim foldersFirstItem As WebControls.ListItem = __BuildControl__control640()
            __ctrl.Add(foldersFirstItem)
            Dim mixedItem As WebControls.ListItem = __BuildControl__control641()
            __ctrl.Add(mixedItem)
        End Sub

        ''' <summary>
        ''' Builds the sort-order radio list. Its Boolean values answer whether folders come first.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlSortNavTree() As WebControls.RadioButtonList
            Dim list As New WebControls.RadioButtonList()
            SortNavTree = list
            list.ApplyStyleSheetSkin(Me)
            list.ID = "SortNavTree"
            list.RepeatDirection = WebControls.RepeatDirection.Horizontal
            __BuildControl__control639(list.Items)
            Dim traceData(4) As Object
            traceData(0) = list
            traceData(1) = Nothing
            traceData(2) = 152462
            traceData(3) = 377
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return list
        End Function

        ''' <summary>
        ''' Caption for how URL columns are displayed in grids.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control642() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                                                                           " & vbCrLf & "                    <strong>When displaying URL columns in grids, display the URL value as a:</strong><br />" & vbCrLf & "                    ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 152839
            traceData(3) = 245
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        ''' <summary>
        ''' Value "True" means the icon hyperlink display.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control644() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            item.Value = "True"
            item.Text = "Icon Hyperlink"
            Return item
        End Function

        ''' <summary>
        ''' Value "False" means the text hyperlink display.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control645() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            item.Value = "False"
            item.Text = "Text Hyperlink"
            Return item
        End Function

        ''' <summary>
        ''' Adds Icon and then Text to whatever collection is passed in. It creates no list itself,
        ''' so the caller decides which control gets these two choices.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control643(__ctrl As WebControls.ListItemCollection)
            Dim iconItem As WebControls.ListItem = __BuildControl__control644()
            __ctrl.Add(iconItem)
            Dim textItem As WebControls.ListItem = __BuildControl__control645()
            __ctrl.Add(textItem)
        End Sub

    End Class
End Namespace
