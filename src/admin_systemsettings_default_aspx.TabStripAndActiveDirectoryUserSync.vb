' Builds the tab strip and the start of the Active Directory options tab for the system settings
' admin page: a horizontal strip with twenty tabs, static HTML, four radio-button lists and a run
' of two-digit combo-box items. Each control builder follows the same sequence. It creates the
' control, stores it in the page field of the same name, applies the page's stylesheet skin, sets
' its ID and properties, and then passes its child collection to a helper. That helper calls one
' item builder per entry in a fixed order. The order of the Add calls is the order in which tabs,
' radio buttons and items render, so it also fixes their indexes. The literal builders return
' fixed markup that surrounds these controls, and the builders share no state beyond the page
' fields they assign.
Namespace ASP
    Partial Public Class admin_systemsettings_default_aspx
        Inherits Global.admin_systemsettings_default

        ''' <summary>
        ''' Fills the tab collection by calling twenty tab builders and adding each result straight
        ''' away, so the tab from __BuildControl__control51 lands at index 0 and the one from
        ''' __BuildControl__control70 at index 19. RadTabStrip1 sets SelectedIndex to 0, so
        ''' whichever tab is added first here is the one shown as selected. Moving or inserting an
        ''' Add shifts every later index. DebuggerNonUserCode makes the debugger step over this
        ''' builder and the others like it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control50(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
            ' The first tab added becomes index 0 and the initially selected tab.
            Dim tab1 As Telerik.Web.UI.RadTab = __BuildControl__control51()
            __ctrl.Add(tab1)
            Dim tab2 As Telerik.Web.UI.RadTab = __BuildControl__control52()
            __ctrl.Add(tab2)
            Dim tab3 As Telerik.Web.UI.RadTab = __BuildControl__control53()
            __ctrl.Add(tab3)
            Dim tab4 As Telerik.Web.UI.RadTab = __BuildControl__control54()
            __ctrl.Add(tab4)
            Dim tab5 As Telerik.Web.UI.RadTab = __BuildControl__control55()
            __ctrl.Add(tab5)
            Dim tab6 As Telerik.Web.UI.RadTab = __BuildControl__control56()
            __ctrl.Add(tab6)
            Dim tab7 As Telerik.Web.UI.RadTab = __BuildControl__control57()
            __ctrl.Add(tab7)
            Dim tab8 As Telerik.Web.UI.RadTab = __BuildControl__control58()
            __ctrl.Add(tab8)
            Dim tab9 As Telerik.Web.UI.RadTab = __BuildControl__control59()
            __ctrl.Add(tab9)
            Dim tab10 As Telerik.Web.UI.RadTab = __BuildControl__control60()
            __ctrl.Add(tab10)
            Dim tab11 As Telerik.Web.UI.RadTab = __BuildControl__control61()
            __ctrl.Add(tab11)
            Dim tab12 As Telerik.Web.UI.RadTab = __BuildControl__control62()
            __ctrl.Add(tab12)
            Dim tab13 As Telerik.Web.UI.RadTab = __BuildControl__control63()
            __ctrl.Add(tab13)
            Dim tab14 As Telerik.Web.UI.RadTab = __BuildControl__control64()
            __ctrl.Add(tab14)
            Dim tab15 As Telerik.Web.UI.RadTab = __BuildControl__control65()
            __ctrl.Add(tab15)
            Dim tab16 As Telerik.Web.UI.RadTab = __BuildControl__control66()
            __ctrl.Add(tab16)
            Dim tab17 As Telerik.Web.UI.RadTab = __BuildControl__control67()
            __ctrl.Add(tab17)
            Dim tab18 As Telerik.Web.UI.RadTab = __BuildControl__control68()
            __ctrl.Add(tab18)
            Dim tab19 As Telerik.Web.UI.RadTab = __BuildControl__control69()
            __ctrl.Add(tab19)
            ' The last of the twenty tabs, at index 19.
            Dim tab20 As Telerik.Web.UI.RadTab = __BuildControl__control70()
            __ctrl.Add(tab20)
        End Sub

        ''' <summary>
        ''' Creates the page's tab strip, configures it, and only then hands its Tabs collection to
        ''' __BuildControl__control50 to be filled.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
            Dim control As Telerik.Web.UI.RadTabStrip = New Telerik.Web.UI.RadTabStrip()
            ' The page field is assigned before any property is set, so page code that uses
            ' RadTabStrip1 reaches this same instance.
            RadTabStrip1 = control
            ' The stylesheet-theme skin is applied first, so every property set below overrides
            ' any value the theme supplied for this control.
            control.ApplyStyleSheetSkin(Me)
            control.ID = "RadTabStrip1"
            control.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
            ' Selects the first tab that __BuildControl__control50 adds.
            control.SelectedIndex = 0
            ' Ties the strip to the multi-page by ID string. Renaming RadMultiPage1 without
            ' changing this value leaves the tabs unlinked from their pages.
            control.MultiPageID = "RadMultiPage1"
            ' The named skin is set after ApplyStyleSheetSkin, so it takes precedence over a
            ' themed skin value.
            control.Skin = "Metro"
            ' Switching tabs does not run page validators, so invalid input on one settings tab
            ' does not block moving to another.
            control.CausesValidation = False
            ' 1195.0R is a Double literal, and the unit is fixed in pixels, so the strip keeps
            ' this width whatever the width of its container.
            Dim tabStripWidth As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(1195.0R, System.Web.UI.WebControls.UnitType.Pixel)
            control.Width = tabStripWidth
            ' The helper appends to the existing Tabs collection rather than replacing it.
            __BuildControl__control50(control.Tabs)
            ' Hands the finished control, with a fixed array of values, to the page-inspector
            ' trace hook before returning it. The other control, item and literal builders do the
            ' same.
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 29398, 1869, False})
            Return control
        End Function

        ''' <summary>
        ''' Returns fixed markup made of line breaks, indentation and an HTML comment. A
        ''' LiteralControl writes its text without encoding, so the comment reaches the browser
        ''' exactly as written here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control71() As System.Web.UI.LiteralControl
            Dim control As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "            <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "            ")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 31267, 124, True})
            Return control
        End Function

        ''' <summary>
        ''' Emits the HTML comment that marks where the Active Directory options tab begins. It
        ''' renders text only and holds no child controls.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control72() As System.Web.UI.LiteralControl
            Dim control As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                <!-- Beginning of Active Directory Options Tab -->" & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 31501, 88, True})
            Return control
        End Function

        ''' <summary>
        ''' Opens the Active Directory section: an outer padded div, a fieldset with its legend, and
        ''' an inner padded div, ending on the bold question for the auto-add radio list. The divs
        ''' and fieldset opened here are not closed in this string, so the markup that follows must
        ''' close them in matching order or the layout breaks.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control73() As System.Web.UI.LiteralControl
            ' Doubled quotes are VB escapes for one double quote, so the browser receives
            ' style="padding: 10px;".
            Dim control As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf &
                "                    <div style=""padding: 10px;"">" & vbCrLf &
                "                    <br />" & vbCrLf &
                "                    Please specify appropriate settings for various Active Directory synchronization options." & vbCrLf &
                "                    <br /><br />" & vbCrLf &
                "                     " & vbCrLf &
                "                        <fieldset style=""height: 100%;"">" & vbCrLf &
                "                            <legend class=""title"">Passwordstate AD User Account and Security Group Membership Options</legend>" & vbCrLf &
                "                             <div style=""padding: 10px;"">" & vbCrLf &
                "                            Specify various settings below for how User Accounts and Security Group Memberships are synchronized with Active Directory." & vbCrLf &
                "                            <br /><br />" & vbCrLf &
                "                            <strong>If a User Account is found within a Security Group which hasn't already been added to Passwordstate, would you like to automatically add the User Account:</strong>&nbsp;" & vbCrLf &
                "                            ")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 31657, 923, True})
            Return control
        End Function

        ''' <summary>
        ''' The Yes choice for auto-adding users. Its value is the string "True", which
        ''' Boolean.Parse reads as True.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control75() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        ''' <summary>
        ''' The No choice, with value "False". It is preselected, so the list starts with No chosen
        ''' unless page code selects otherwise.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control76() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "False"
            item.Selected = True
            item.Text = "No"
            Return item
        End Function

        ''' <summary>
        ''' Adds Yes, then No, so Yes sits at index 0 and No at index 1. With No preselected,
        ''' SelectedIndex reads 1 and SelectedValue reads "False".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control74(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
            Dim yesItem As System.Web.UI.WebControls.ListItem = __BuildControl__control75()
            __ctrl.Add(yesItem)
            Dim noItem As System.Web.UI.WebControls.ListItem = __BuildControl__control76()
            __ctrl.Add(noItem)
        End Sub

        ''' <summary>
        ''' Builds the auto-add radio list in the same sequence as the tab strip: assign the page
        ''' field, apply the skin, set the ID and layout, then fill the items.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlADSyncAutoAddUsers() As System.Web.UI.WebControls.RadioButtonList
            Dim control As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
            ADSyncAutoAddUsers = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "ADSyncAutoAddUsers"
            ' Horizontal lays the options out side by side in one row instead of one per line.
            control.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
            ' Items are added after the layout is set. The helper only appends, so the list holds
            ' exactly Yes and No.
            __BuildControl__control74(control.Items)
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 32580, 315, False})
            Return control
        End Function

        ''' <summary>
        ''' Ends the auto-add question with a break and opens the bold question for the
        ''' enabled/disabled status list. The trailing br puts the options on a new line below the
        ''' question.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control77() As System.Web.UI.LiteralControl
            Dim control As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
                "                            <br />" & vbCrLf &
                "                            " & vbCrLf &
                "                            <strong>Synchronize the enabled/disabled status of Active Directory user accounts with the user accounts in Passwordstate:</strong>&nbsp;<br />" & vbCrLf &
                "                            ")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 32895, 271, True})
            Return control
        End Function

        ''' <summary>
        ''' The Yes choice for syncing enabled/disabled status. It is preselected, which is the
        ''' opposite default to the auto-add list above.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control79() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "True"
            item.Selected = True
            item.Text = "Yes"
            Return item
        End Function

        ''' <summary>
        ''' The No choice, with value "False". It is not preselected here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control80() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        ''' <summary>
        ''' Adds Yes at index 0 and No at index 1. With Yes preselected, SelectedIndex reads 0 and
        ''' SelectedValue reads "True".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control78(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
            Dim yesItem As System.Web.UI.WebControls.ListItem = __BuildControl__control79()
            __ctrl.Add(yesItem)
            Dim noItem As System.Web.UI.WebControls.ListItem = __BuildControl__control80()
            __ctrl.Add(noItem)
        End Sub

        ''' <summary>
        ''' Uses the same construction sequence as the other radio lists. The instance stays
        ''' reachable through the SyncADEnabledStatus field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlSyncADEnabledStatus() As System.Web.UI.WebControls.RadioButtonList
            Dim control As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
            SyncADEnabledStatus = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "SyncADEnabledStatus"
            control.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
            __BuildControl__control78(control.Items)
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 33166, 316, False})
            Return control
        End Function

        ''' <summary>
        ''' Question text for the list that handles an account deleted in Active Directory. The
        ''' parenthetical deletion warning is part of the emitted markup and appears before the
        ''' radio buttons.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control81() As System.Web.UI.LiteralControl
            Dim control As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
                "                            <br />" & vbCrLf &
                "                                              " & vbCrLf &
                "                            <strong>When a user's account in Active Directory is deleted, perform the following in Passwordstate:</strong>&nbsp;<br />" & vbCrLf &
                "                            (Deleting a user account in Passwordstate will remove all access, and all Private Password Lists)" & vbCrLf &
                "                        ")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 33482, 391, True})
            Return control
        End Function

        ''' <summary>
        ''' The Disable choice. Its code is the string "1" in this list, whereas the no-groups list
        ''' gives Disable the code "2".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control83() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "1"
            item.Text = "Disable Passwordstate Account"
            Return item
        End Function

        ''' <summary>
        ''' The Delete choice, with code "0". This is the one code that both action lists use for
        ''' the same action.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control84() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "0"
            item.Text = "Delete Passwordstate Account"
            Return item
        End Function

        ''' <summary>
        ''' The Do Nothing choice. It carries code "2" in this list and is preselected, so the list
        ''' starts on Do Nothing.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control85() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "2"
            item.Selected = True
            item.Text = "Do Nothing"
            Return item
        End Function

        ''' <summary>
        ''' Adds Disable, Delete and Do Nothing in that order, so display index and value differ.
        ''' Index 0 holds "1", index 1 holds "0" and index 2 holds "2". Reading SelectedIndex as if
        ''' it were the stored code would give the wrong action. For example, choosing Delete gives
        ''' index 1, but its code is "0".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control82(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
            Dim disableItem As System.Web.UI.WebControls.ListItem = __BuildControl__control83()
            __ctrl.Add(disableItem)
            Dim deleteItem As System.Web.UI.WebControls.ListItem = __BuildControl__control84()
            __ctrl.Add(deleteItem)
            Dim nothingItem As System.Web.UI.WebControls.ListItem = __BuildControl__control85()
            __ctrl.Add(nothingItem)
        End Sub

        ''' <summary>
        ''' Builds the deleted-account action list with the shared sequence: page field, skin, ID,
        ''' horizontal layout, then three items.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlSyncADDeleteStatus() As System.Web.UI.WebControls.RadioButtonList
            Dim control As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
            SyncADDeleteStatus = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "SyncADDeleteStatus"
            control.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
            ' The three options render in one row in the order the helper adds them.
            __BuildControl__control82(control.Items)
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 33873, 455, False})
            Return control
        End Function

        ''' <summary>
        ''' Question text for the list that applies when a user ends up in no security group. The
        ''' same deletion warning is repeated in this markup.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control86() As System.Web.UI.LiteralControl
            Dim control As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
                "                            <br />" & vbCrLf &
                vbCrLf &
                "                             <strong>When a user is removed from a Security Group, and that user no longer belongs to any Security Groups, perform the following in Passwordstate:</strong>&nbsp;<br />" & vbCrLf &
                "                            (Deleting a user account in Passwordstate will remove all access, and all Private Password Lists)" & vbCrLf &
                "                        ")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 34328, 394, True})
            Return control
        End Function

        ''' <summary>
        ''' The Disable choice, with code "2" in this list. The deleted-account list uses "1" for
        ''' the same label, so the two settings cannot be read through one shared value-to-action
        ''' mapping.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control88() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "2"
            item.Text = "Disable the User's Account"
            Return item
        End Function

        ''' <summary>
        ''' The Delete choice, with code "0", matching the Delete code in the deleted-account list.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control89() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "0"
            item.Text = "Delete the User's Account"
            Return item
        End Function

        ''' <summary>
        ''' The Do Nothing choice, with code "1". It is preselected, so this list also starts on Do
        ''' Nothing.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control90() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "1"
            item.Selected = True
            item.Text = "Do Nothing"
            Return item
        End Function

        ''' <summary>
        ''' The display order is again Disable, Delete, Do Nothing, but the values are "2", "0" and
        ''' "1". Selecting index 0 here yields SelectedValue "2", while index 0 on
        ''' SyncADDeleteStatus yields "1". Only the middle entry has the same code in both lists.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control87(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
            Dim disableItem As System.Web.UI.WebControls.ListItem = __BuildControl__control88()
            __ctrl.Add(disableItem)
            Dim deleteItem As System.Web.UI.WebControls.ListItem = __BuildControl__control89()
            __ctrl.Add(deleteItem)
            Dim nothingItem As System.Web.UI.WebControls.ListItem = __BuildControl__control90()
            __ctrl.Add(nothingItem)
        End Sub

        ''' <summary>
        ''' Builds the no-security-group action list with the same sequence as the other three radio
        ''' lists.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlADNoSecurityGroups() As System.Web.UI.WebControls.RadioButtonList
            Dim control As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
            ADNoSecurityGroups = control
            control.ApplyStyleSheetSkin(Me)
            control.ID = "ADNoSecurityGroups"
            control.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
            __BuildControl__control87(control.Items)
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 34722, 421, False})
            Return control
        End Function

        ''' <summary>
        ''' Opens an outer layout table for the sync schedule. It holds a bold heading, a note
        ''' pointing to manual synchronization, and a nested table with the "Once a day at:" label
        ''' and a spacer cell. The third cell of the nested table is left open, and both tables,
        ''' their rows and that cell stay open for the markup that follows.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control91() As System.Web.UI.LiteralControl
            Dim control As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
                "                            <br />" & vbCrLf &
                "                            " & vbCrLf &
                "                            <table>" & vbCrLf &
                "                                <tr>" & vbCrLf &
                "                                    <td valign=""middle"">" & vbCrLf &
                "                                        <strong>Synchronize Security Group Memberships, and User Account status at:</strong><br />" & vbCrLf &
                "                                        (You can also perform a Manual Synchronization for specific security groups on the screen Administration -> Passwordstate Administration -> Security Groups)                                        " & vbCrLf &
                "                                        <br /><br />" & vbCrLf &
                "                                        <table>" & vbCrLf &
                "                                            <tr>" & vbCrLf &
                "                                                <td style=""vertical-align: top;"">Once a day at:</td>" & vbCrLf &
                "                                                <td style=""vertical-align: top;"">&nbsp;</td>" & vbCrLf &
                "                                                <td style=""vertical-align: top;"">" & vbCrLf &
                "                                                    ")
            Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 35143, 1057, True})
            Return control
        End Function

        ''' <summary>
        ''' The first of a run of combo-box items whose text and value are the same two-digit,
        ''' zero-padded string, here "00". The leading zero makes the values compare as text in
        ''' numeric order, so "09" sorts before "10", while Integer.Parse("09") still gives 9.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control93() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            ' Each item applies the page skin before its text and value are set, in the same order
            ' the controls above use.
            item.ApplyStyleSheetSkin(Me)
            item.Text = "00"
            item.Value = "00"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 36466, 48, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control94() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "01"
            item.Value = "01"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 36572, 48, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control95() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "02"
            item.Value = "02"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 36678, 48, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control96() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "03"
            item.Value = "03"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 36784, 48, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control97() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "04"
            item.Value = "04"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 36890, 48, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control98() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "05"
            item.Value = "05"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 36996, 48, False})
            Return item
        End Function

        ''' <summary>
        ''' Text and value "06". Like the other single-digit entries, it keeps its leading zero, so
        ''' every item in this run is exactly two characters long.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control99() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "06"
            item.Value = "06"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 37102, 48, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control100() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "07"
            item.Value = "07"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 37208, 48, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control101() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "08"
            item.Value = "08"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 37314, 48, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control102() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "09"
            item.Value = "09"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 37420, 48, False})
            Return item
        End Function

        ''' <summary>
        ''' Text and value "10" is the first entry with no leading zero. From here on, text and
        ''' value are plain two-digit numbers.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control103() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "10"
            item.Value = "10"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 37526, 48, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control104() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "11"
            item.Value = "11"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 37632, 48, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control105() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "12"
            item.Value = "12"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 37738, 48, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control106() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "13"
            item.Value = "13"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 37844, 48, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control107() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "14"
            item.Value = "14"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 37950, 48, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control108() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "15"
            item.Value = "15"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 38056, 48, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control109() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "16"
            item.Value = "16"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 38162, 48, False})
            Return item
        End Function

        ''' <summary>
        ''' Text and value "17", the last item in this run. Text and value are identical for every
        ''' item, so either property gives the same result.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control110() As Telerik.Web.UI.RadComboBoxItem
            Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "17"
            item.Value = "17"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 38268, 48, False})
            Return item
        End Function

    End Class
End Namespace
