' Builds the server-side control trees for the email, folder, high availability and hosts tabs of
' the system settings admin page. Each tab builder creates a Telerik RadPageView and stores it in
' a page field so code-behind can reach it. It then appends children in a fixed sequence through
' IParserAccessor.AddParsedSubObject, alternating literal HTML with input controls. List and combo
' builders fill their Items collections through helper Subs, which call one small factory per
' item. The order of the Add calls is the rendered order, so literal fragments that open a div or
' heading must be added before the inputs they wrap.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default
    
    '''<summary>
    '''Control __BuildControlEmailOptionsPage.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlEmailOptionsPage() As Global.Telerik.Web.UI.RadPageView
        ' Assembles the email tab container. Every child comes back from its own builder already
        ' configured, and this method only attaches the children in order. Because the literal
        ' HTML fragments sit between the inputs, moving one Add call moves that input to a
        ' different place in the rendered page, under a different heading.
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        Dim __parser As System.Web.UI.IParserAccessor
        
        ' The field is assigned straight after construction. Later code that reads
        ' Me.EmailOptionsPage therefore gets the same instance that receives the children below.
        __ctrl = New Global.Telerik.Web.UI.RadPageView
        Me.EmailOptionsPage = __ctrl
        ' The theme skin is applied before the ID and other properties are set. Any value assigned
        ' explicitly afterwards overrides what the skin supplied.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "EmailOptionsPage"
        ' AddParsedSubObject is the parser's entry point for child content. The base Control
        ' implementation adds each object to Controls, so call order here becomes render order.
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        Dim __ctrl1 As System.Web.UI.LiteralControl
        ' Literal builders return static HTML, such as headings, line breaks and wrapping divs.
        ' They are placed immediately before the input they label.
        __ctrl1 = Me.__BuildControl__control508()
        __parser.AddParsedSubObject(__ctrl1)
        
        Dim __ctrl2 As System.Web.UI.WebControls.RadioButtonList
        __ctrl2 = Me.__BuildControlFailedLoginAttemptsAlert()
        __parser.AddParsedSubObject(__ctrl2)
        
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control512()
        __parser.AddParsedSubObject(__ctrl3)
        
        Dim __ctrl4 As System.Web.UI.WebControls.RadioButtonList
        __ctrl4 = Me.__BuildControlSendSelfDestructFromUser()
        __parser.AddParsedSubObject(__ctrl4)
        
        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control516()
        __parser.AddParsedSubObject(__ctrl5)
        
        Dim __ctrl6 As System.Web.UI.WebControls.TextBox
        __ctrl6 = Me.__BuildControlFailedLoginThresholdCount()
        __parser.AddParsedSubObject(__ctrl6)
        
        Dim __ctrl7 As System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control517()
        __parser.AddParsedSubObject(__ctrl7)
        
        Dim __ctrl8 As System.Web.UI.WebControls.TextBox
        __ctrl8 = Me.__BuildControlFailedLoginThresholdTime()
        __parser.AddParsedSubObject(__ctrl8)
        
        Dim __ctrl9 As System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control518()
        __parser.AddParsedSubObject(__ctrl9)
        
        Dim __ctrl10 As System.Web.UI.WebControls.TextBox
        __ctrl10 = Me.__BuildControlExcessiveEvents()
        __parser.AddParsedSubObject(__ctrl10)
        
        Dim __ctrl11 As System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control519()
        __parser.AddParsedSubObject(__ctrl11)
        
        Dim __ctrl12 As System.Web.UI.WebControls.TextBox
        __ctrl12 = Me.__BuildControlExcessiveMinutes()
        __parser.AddParsedSubObject(__ctrl12)
        
        Dim __ctrl13 As System.Web.UI.LiteralControl
        __ctrl13 = Me.__BuildControl__control520()
        __parser.AddParsedSubObject(__ctrl13)
        
        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBox
        __ctrl14 = Me.__BuildControlSendAccessRequestsToSecurityAdmins()
        __parser.AddParsedSubObject(__ctrl14)
        
        Dim __ctrl15 As System.Web.UI.LiteralControl
        __ctrl15 = Me.__BuildControl__control525()
        __parser.AddParsedSubObject(__ctrl15)
        
        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBox
        __ctrl16 = Me.__BuildControlSendAccessRequestsTo()
        __parser.AddParsedSubObject(__ctrl16)
        
        Dim __ctrl17 As System.Web.UI.LiteralControl
        __ctrl17 = Me.__BuildControl__control529()
        __parser.AddParsedSubObject(__ctrl17)
        
        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBox
        __ctrl18 = Me.__BuildControlExportPasswordsAlert()
        __parser.AddParsedSubObject(__ctrl18)
        
        Dim __ctrl19 As System.Web.UI.LiteralControl
        __ctrl19 = Me.__BuildControl__control534()
        __parser.AddParsedSubObject(__ctrl19)
        
        Dim __ctrl20 As System.Web.UI.WebControls.TextBox
        __ctrl20 = Me.__BuildControlEmailServer()
        __parser.AddParsedSubObject(__ctrl20)
        
        Dim __ctrl21 As System.Web.UI.LiteralControl
        __ctrl21 = Me.__BuildControl__control535()
        __parser.AddParsedSubObject(__ctrl21)
        
        Dim __ctrl22 As System.Web.UI.WebControls.TextBox
        __ctrl22 = Me.__BuildControlPortNumber()
        __parser.AddParsedSubObject(__ctrl22)
        
        Dim __ctrl23 As System.Web.UI.LiteralControl
        __ctrl23 = Me.__BuildControl__control536()
        __parser.AddParsedSubObject(__ctrl23)
        
        Dim __ctrl24 As System.Web.UI.WebControls.TextBox
        __ctrl24 = Me.__BuildControlMB_SMTPAddress()
        __parser.AddParsedSubObject(__ctrl24)
        
        Dim __ctrl25 As System.Web.UI.LiteralControl
        __ctrl25 = Me.__BuildControl__control537()
        __parser.AddParsedSubObject(__ctrl25)
        
        Dim __ctrl26 As System.Web.UI.WebControls.RadioButtonList
        __ctrl26 = Me.__BuildControlUseMailboxtoSend()
        __parser.AddParsedSubObject(__ctrl26)
        
        Dim __ctrl27 As System.Web.UI.LiteralControl
        __ctrl27 = Me.__BuildControl__control541()
        __parser.AddParsedSubObject(__ctrl27)
        
        Dim __ctrl28 As System.Web.UI.WebControls.RadioButtonList
        __ctrl28 = Me.__BuildControlMailTLS()
        __parser.AddParsedSubObject(__ctrl28)
        
        Dim __ctrl29 As System.Web.UI.LiteralControl
        __ctrl29 = Me.__BuildControl__control545()
        __parser.AddParsedSubObject(__ctrl29)
        
        Dim __ctrl30 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl30 = Me.__BuildControlMailboxSettings()
        __parser.AddParsedSubObject(__ctrl30)
        
        Dim __ctrl31 As System.Web.UI.LiteralControl
        __ctrl31 = Me.__BuildControl__control551()
        __parser.AddParsedSubObject(__ctrl31)
        
        Dim __ctrl32 As System.Web.UI.WebControls.LinkButton
        __ctrl32 = Me.__BuildControlTestButton()
        __parser.AddParsedSubObject(__ctrl32)
        
        Dim __ctrl33 As System.Web.UI.LiteralControl
        __ctrl33 = Me.__BuildControl__control553()
        __parser.AddParsedSubObject(__ctrl33)
        ' The trace call runs only after all children are attached. It passes the container,
        ' Nothing and fixed numbers through unchanged. In this file the final flag is False for
        ' containers, inputs and combo items, and True for literal text.
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,125916,11002,false)
        ' In Visual Basic, assigning to the function name sets the return value. Execution then
        ' falls through to End Function.
        __BuildControlEmailOptionsPage = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control554.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control554() As System.Web.UI.LiteralControl
        ' Emits only whitespace and HTML comments that mark where one tab's markup ends and the
        ' next begins. The CR/LF pairs, written as ChrW(13) and ChrW(10), plus the leading spaces
        ' reproduce the source indentation in the page output. They affect the HTML source, not
        ' the layout.
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- End of Email Options Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-" & _ 
            "- Beginning of Folder Options Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,136918,129,true)
        __BuildControl__control554 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control555.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control555() As System.Web.UI.LiteralControl
        ' Opens a div with 10px padding, prints the folder tab's introduction and the bold heading
        ' for the first question. The div stays open here; the closing fragment added last in
        ' FolderOptionsPage closes it inside the same page view.
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        Please selec" & _ 
            "t options for Folders in Passwordstate as appropriate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      " & _ 
            "                  <strong>Allow Permissions on Folders to be managed manua" & _ 
            "lly (by default, permissions on nested Password Lists are propagated upwards to " & _ 
            "upper level Folders):</strong><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,137106,434,true)
        __BuildControl__control555 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control557.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control557() As System.Web.UI.WebControls.ListItem
        ' A ListItem is not a control, so it gets no skin and no trace call. Its Value "True" is
        ' what SelectedValue returns when Yes is chosen, and that string parses with
        ' Boolean.Parse.
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        __BuildControl__control557 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control558.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control558() As System.Web.UI.WebControls.ListItem
        ' The counterpart item. SelectedValue becomes "False" when No is picked, which
        ' Boolean.Parse also accepts.
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        __BuildControl__control558 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control556.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control556(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        ' Fills the collection that the caller passes in rather than returning a new one. Yes
        ' lands at index 0 and No at index 1. Neither item is marked Selected, so this markup
        ' leaves the list with no initial choice.
        Dim __ctrl1 As System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control557
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control558
        __ctrl.Add(__ctrl2)
    End Sub
    
    '''<summary>
    '''Control __BuildControlShowManageFolderPermissions.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlShowManageFolderPermissions() As Global.System.Web.UI.WebControls.RadioButtonList
        ' The radio list for the first folder question. It is stored in
        ' Me.ShowManageFolderPermissions before configuration, so that field and the rendered
        ' control are the same object.
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.ShowManageFolderPermissions = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "ShowManageFolderPermissions"
        ' Horizontal direction renders the Yes and No options side by side instead of stacked.
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' With AutoPostBack, changing the choice submits the form at once, so server-side change
        ' handling runs immediately. AllowPermissionProp below does not set this and only reports
        ' its value with some other postback.
        __ctrl.AutoPostBack = true
        ' Items are populated after the list's own properties are set, by handing its Items
        ' collection to the filler Sub.
        Me.__BuildControl__control556(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,137540,316,false)
        __BuildControlShowManageFolderPermissions = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control559.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control559() As System.Web.UI.LiteralControl
        ' Adds two line breaks after the first radio list, then the bold heading for the
        ' downward-propagation question that the next list answers.
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <" & _ 
            "br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                      " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <s" & _ 
            "trong>Enable the 'Propagate Permissions Downwards' feature for top level Folder" & _ 
            "s:</strong><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,137856,254,true)
        __BuildControl__control559 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control561.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control561() As System.Web.UI.WebControls.ListItem
        ' Same Yes/"True" shape as the first list's item. It is a separate instance because one
        ' ListItem cannot belong to two collections at once.
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        __BuildControl__control561 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control562.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control562() As System.Web.UI.WebControls.ListItem
        ' The No/"False" item for the propagation list, built fresh for the same reason as its Yes
        ' partner.
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        __BuildControl__control562 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control560.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control560(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        ' Adds Yes, then No, so index 0 is Yes, matching the first list's layout.
        Dim __ctrl1 As System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control561
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control562
        __ctrl.Add(__ctrl2)
    End Sub
    
    '''<summary>
    '''Control __BuildControlAllowPermissionProp.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAllowPermissionProp() As Global.System.Web.UI.WebControls.RadioButtonList
        ' The propagation radio list. It has no AutoPostBack, so a change reaches the server only
        ' when another control or button posts the form.
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.AllowPermissionProp = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "AllowPermissionProp"
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control560(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,138110,288,false)
        __BuildControlAllowPermissionProp = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control563.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control563() As System.Web.UI.LiteralControl
        ' Adds line breaks and the bold heading for the parent-folder permission requirement. The
        ' check box list that follows answers it.
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <" & _ 
            "br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <s" & _ 
            "trong>When creating nested Folders, users must have the following permissions on" & _ 
            " the parent Folder (Admin access is always allowed):</strong><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,138398,267,true)
        __BuildControl__control563 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control565.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control565() As System.Web.UI.WebControls.ListItem
        ' The first check box item. Its Value is "True" and its Text is "View".
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "View"
        __BuildControl__control565 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control566.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control566() As System.Web.UI.WebControls.ListItem
        ' Its Value is "True", the same as the View item's. Only the item's position or Text
        ' distinguishes Modify from View when code reads the list.
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "True"
        __ctrl.Text = "Modify"
        __BuildControl__control566 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control564.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control564(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        ' View is added first and Modify second, so index 0 is View and index 1 is Modify. Code
        ' reading Items by index depends on this order.
        Dim __ctrl1 As System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control565
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control566
        __ctrl.Add(__ctrl2)
    End Sub
    
    '''<summary>
    '''Control __BuildControlCreateFParentAccess.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCreateFParentAccess() As Global.System.Web.UI.WebControls.CheckBoxList
        ' A CheckBoxList, unlike the radio lists, lets both View and Modify be ticked at the same
        ' time; each item carries its own Selected state.
        Dim __ctrl As Global.System.Web.UI.WebControls.CheckBoxList
        __ctrl = New Global.System.Web.UI.WebControls.CheckBoxList
        Me.CreateFParentAccess = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "CreateFParentAccess"
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' AutoPostBack here posts the form on every tick or untick, not once after all choices are
        ' made.
        __ctrl.AutoPostBack = true
        Me.__BuildControl__control564(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,138665,306,false)
        __BuildControlCreateFParentAccess = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control567.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control567() As System.Web.UI.LiteralControl
        ' Adds trailing line breaks and the closing div tag that matches the div opened by the
        ' folder tab's first literal.
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <" & _ 
            "br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,138971,110,true)
        __BuildControl__control567 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControlFolderOptionsPage.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlFolderOptionsPage() As Global.Telerik.Web.UI.RadPageView
        ' Builds the folder tab in seven steps. It adds the introduction and first heading, the
        ' permissions radio list, a heading, the propagation radio list, a heading, the
        ' parent-access check boxes, and the closing literal. Reordering these Add calls would
        ' separate headings from their inputs or close the div early.
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        Dim __parser As System.Web.UI.IParserAccessor
        
        __ctrl = New Global.Telerik.Web.UI.RadPageView
        ' Stored before configuration so the page field and the tab's rendered view are one
        ' instance.
        Me.FolderOptionsPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "FolderOptionsPage"
        ' Children attach through the parser accessor, the same as for the email tab, so the order
        ' of the calls below is the render order.
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control555()
        __parser.AddParsedSubObject(__ctrl1)
        
        Dim __ctrl2 As System.Web.UI.WebControls.RadioButtonList
        __ctrl2 = Me.__BuildControlShowManageFolderPermissions()
        __parser.AddParsedSubObject(__ctrl2)
        
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control559()
        __parser.AddParsedSubObject(__ctrl3)
        
        Dim __ctrl4 As System.Web.UI.WebControls.RadioButtonList
        __ctrl4 = Me.__BuildControlAllowPermissionProp()
        __parser.AddParsedSubObject(__ctrl4)
        
        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control563()
        __parser.AddParsedSubObject(__ctrl5)
        
        Dim __ctrl6 As System.Web.UI.WebControls.CheckBoxList
        __ctrl6 = Me.__BuildControlCreateFParentAccess()
        __parser.AddParsedSubObject(__ctrl6)
        
        Dim __ctrl7 As System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control567()
        __parser.AddParsedSubObject(__ctrl7)
        ' The trace registration follows the last child, as in the other tab builders, with the
        ' final flag False for a container.
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,137047,2056,false)
        __BuildControlFolderOptionsPage = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control568.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control568() As System.Web.UI.LiteralControl
        ' Writes HTML comments separating the folder tab's markup from the high availability
        ' tab's. It renders nothing visible.
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- End of Folder Options Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!" & _ 
            "-- Beginning of High Availability Options Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,139103,141,true)
        __BuildControl__control568 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control569.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control569() As System.Web.UI.LiteralControl
        ' Opens a padded div, prints the high availability tab's introduction, and ends with the
        ' "Check every (mins)" label and a required-field marker span. The text box is added right
        ' after, so it sits on the same line as the label.
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 " & _ 
            "       Please specify how often the High Availability instance of Passwordstate should" & _ 
            " check for new or updated Images and Logos:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  " & _ 
            "                      Check every (mins) <span class=""requiredField"">*</span>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,139306,375,true)
        __BuildControl__control569 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControlHACheckForImages.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlHACheckForImages() As Global.System.Web.UI.WebControls.TextBox
        ' The interval text box for the high availability check, stored in Me.HACheckForImages for
        ' server code to read.
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.HACheckForImages = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "HACheckForImages"
        ' MaxLength 4 renders a maxlength attribute, so the browser stops typing after four
        ' characters. For example, "1440" fits but "10080" does not. The posted Text is still just
        ' a string and may not parse as a number.
        __ctrl.MaxLength = 4
        ' Unit(30, Pixel) renders a width of 30px, which is enough for the four characters allowed
        ' above.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(30,System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,139681,91,false)
        __BuildControlHACheckForImages = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control570.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control570() As System.Web.UI.LiteralControl
        ' Adds line breaks and the bold heading for the access-alert choice. A non-breaking space
        ' and a break put the combo box on the next line.
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   " & _ 
            "     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <strong>When a user accesses the High Availabilit" & _ 
            "y instance of Passwordstate, send an email alert to Security Administrators with" & _ 
            " the following role:</strong>&nbsp;<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         "
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,139772,287,true)
        __BuildControl__control570 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control572.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control572() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Unlike a ListItem, a RadComboBoxItem is a control. It therefore gets ApplyStyleSheetSkin
        ' and a trace call. Its Value "1" is what the combo reports when this entry is chosen.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "All Security Administrators"
        ' The leading "~" is resolved against the application root when the image URL is rendered.
        ' The icon therefore loads from the same place whatever the request path.
        __ctrl.ImageUrl = "~/images/black-thumbs-up-16.png"
        __ctrl.Value = "1"
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,140243,115,false)
        __BuildControl__control572 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control573.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control573() As Global.Telerik.Web.UI.RadComboBoxItem
        ' The second combo entry, with Value "SS". Server code choosing between the two entries
        ' compares against "1" and "SS" exactly.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "System Settings"
        __ctrl.ImageUrl = "~/images/black-system-settings-16.png"
        __ctrl.Value = "SS"
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,140392,110,false)
        __BuildControl__control573 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control571.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control571(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' Adds the "1" entry first and the "SS" entry second, so index 0 is "1".
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control572
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control573
        __ctrl.Add(__ctrl2)
    End Sub
    
    '''<summary>
    '''Control __BuildControlSendHAAccessEmail.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSendHAAccessEmail() As Global.Telerik.Web.UI.RadComboBox
        ' The alert-recipient combo, stored in Me.SendHAAccessEmail before any configuration.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox
        Me.SendHAAccessEmail = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "SendHAAccessEmail"
        ' Skin "Metro" names a Telerik built-in skin. Because it is set after ApplyStyleSheetSkin,
        ' this value stands over any theme setting.
        __ctrl.Skin = "Metro"
        ' A fixed 225px width keeps the combo from sizing to its longest item text.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(225,System.Web.UI.WebControls.UnitType.Pixel)
        ' IAttributeAccessor.SetAttribute adds a raw style attribute that is rendered as written.
        ' The 10px top padding spaces the combo below the heading.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' Items are added last, after skin, width and style are in place.
        Me.__BuildControl__control571(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,140059,529,false)
        __BuildControlSendHAAccessEmail = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control574.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control574() As System.Web.UI.LiteralControl
        ' Adds three line breaks and the closing div that matches the one opened at the start of
        ' the high availability tab.
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " & _ 
            "            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,140588,90,true)
        __BuildControl__control574 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControlHighAvailabilityPage.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlHighAvailabilityPage() As Global.Telerik.Web.UI.RadPageView
        ' Builds the high availability tab in five steps: the introduction and label, the interval
        ' box, the alert heading, the recipient combo, and the closing literal. It follows the
        ' same store-skin-ID-attach sequence as the other tabs.
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        Dim __parser As System.Web.UI.IParserAccessor
        
        __ctrl = New Global.Telerik.Web.UI.RadPageView
        Me.HighAvailabilityPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "HighAvailabilityPage"
        __parser = CType(__ctrl,System.Web.UI.IParserAccessor)
        
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control569()
        __parser.AddParsedSubObject(__ctrl1)
        
        Dim __ctrl2 As System.Web.UI.WebControls.TextBox
        __ctrl2 = Me.__BuildControlHACheckForImages()
        __parser.AddParsedSubObject(__ctrl2)
        
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control570()
        __parser.AddParsedSubObject(__ctrl3)
        
        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBox
        __ctrl4 = Me.__BuildControlSendHAAccessEmail()
        __parser.AddParsedSubObject(__ctrl4)
        
        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control574()
        __parser.AddParsedSubObject(__ctrl5)
        ' Registers the finished tab with the same trace call and False flag used for the other
        ' containers.
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,139244,1456,false)
        __BuildControlHighAvailabilityPage = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control575.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control575() As System.Web.UI.LiteralControl
        ' Writes HTML comments marking the end of the high availability tab's markup and the start
        ' of the hosts tab's.
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- End of High Availability Options Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!" & _ 
            "-- Beginning of Hosts Options Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,140700,140,true)
        __BuildControl__control575 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control576.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control576() As System.Web.UI.LiteralControl
        ' Opens a padded div and a fieldset with a legend, then prints the bold heading for the
        ' default machine type. Neither element is closed in this fragment, so the page's HTML
        ' stays balanced only if later content closes both.
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 " & _ 
            "       Please specify settings for Hosts below as appropriate." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  " & _ 
            "                      " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <fieldset style=""height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          " & _ 
            "                  <legend class=""title"">New Host Record Default Settings</l" & _ 
            "egend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <strong>When" & _ 
            " adding new Host records into Passwordstate, use the following as the Default Vi" & _ 
            "rtual Machine Type:</strong><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,140891,566,true)
        __BuildControl__control576 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control578.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control578() As System.Web.UI.WebControls.ListItem
        ' In each of the six machine-type items, Value equals Text. SelectedValue and
        ' SelectedItem.Text therefore return the same string, and that string is what server code
        ' compares against.
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "Amazon"
        __ctrl.Text = "Amazon"
        __BuildControl__control578 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control579.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control579() As System.Web.UI.WebControls.ListItem
        ' Same Value-equals-Text shape as the first machine-type item.
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "Azure"
        __ctrl.Text = "Azure"
        __BuildControl__control579 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control580.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control580() As System.Web.UI.WebControls.ListItem
        ' Same Value-equals-Text shape as the first machine-type item.
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "HyperV"
        __ctrl.Text = "HyperV"
        __BuildControl__control580 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control581.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control581() As System.Web.UI.WebControls.ListItem
        ' Same Value-equals-Text shape as the first machine-type item.
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "VirtualBox"
        __ctrl.Text = "VirtualBox"
        __BuildControl__control581 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control582.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control582() As System.Web.UI.WebControls.ListItem
        ' Same Value-equals-Text shape as the first machine-type item.
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "VMware"
        __ctrl.Text = "VMware"
        __BuildControl__control582 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control583.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control583() As System.Web.UI.WebControls.ListItem
        ' The last of the six machine-type items, with Value equal to Text.
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "Xen"
        __ctrl.Text = "Xen"
        __BuildControl__control583 = __ctrl
    End Function
    
    '''<summary>
    '''Control __BuildControl__control577.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control577(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        ' Adds the six items in a fixed order, from index 0 through index 5. Nothing is
        ' preselected, so the list renders with no choice made unless server code sets one.
        Dim __ctrl1 As System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control578
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control579
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As System.Web.UI.WebControls.ListItem
        __ctrl3 = Me.__BuildControl__control580
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As System.Web.UI.WebControls.ListItem
        __ctrl4 = Me.__BuildControl__control581
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As System.Web.UI.WebControls.ListItem
        __ctrl5 = Me.__BuildControl__control582
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As System.Web.UI.WebControls.ListItem
        __ctrl6 = Me.__BuildControl__control583
        __ctrl.Add(__ctrl6)
    End Sub
    
    '''<summary>
    '''Control __BuildControlVirtualMachineType.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlVirtualMachineType() As Global.System.Web.UI.WebControls.RadioButtonList
        ' The machine-type radio list, stored in Me.VirtualMachineType before it is configured.
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList
        Me.VirtualMachineType = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "VirtualMachineType"
        ' Horizontal direction places all six options in one row.
        __ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' With CausesValidation false, a postback raised by this list skips the page validators.
        ' That only matters when the list posts back by itself, and AutoPostBack is not set here.
        __ctrl.CausesValidation = false
        ' Items are filled last, through the filler Sub that receives this list's Items
        ' collection.
        Me.__BuildControl__control577(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,141457,670,false)
        __BuildControlVirtualMachineType = __ctrl
    End Function
    
End Class
End Namespace
