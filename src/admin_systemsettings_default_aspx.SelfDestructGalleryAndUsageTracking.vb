' Builds one stretch of the admin system settings page's control tree: the end of the
' self-destruct message settings tab and the start of the usage tracking tab. Each builder creates
' one control, assigns it to the page field of the same name where there is one, sets its
' properties and returns it. Container builders call their child builders in a fixed order and add
' each result with AddParsedSubObject, so call order is render order. Literal controls carry raw
' HTML fragments that open or close tags around the server controls between them, so the fragments
' depend on one another and on that order.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default
    
    '''<summary>
    '''__BuildControl__control1128 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1128() As Global.System.Web.UI.LiteralControl
        ' Builds the literal that sits between the key-generation button and the color-scheme
        ' combo box. The markup is not balanced on its own. It closes a table cell, row, table and
        ' fieldset opened earlier in the tab, shows the warning about the encryption key, and
        ' holds the whole site-logo fieldset. It then opens the color-scheme fieldset and leaves
        ' it open for SelfDestructCSSFile and the gallery, and control1144 closes it. Changing
        ' this text means checking those neighbours too.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Each segment ends with ChrW(13) & ChrW(10), a carriage return and line feed, so the
        ' emitted HTML keeps its source line layout. The leading spaces are written to the
        ' response exactly as they stand.
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                    <strong>Warning:</strong> Changing this key will also require you to change the 'Web.config' file in the Self Destruct Message site's folder.<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                             </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                        <fieldset style=""height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                        <legend class=""title"">Self Destruct Site Logo</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                            If you would like to use your own Logo for the Self Destruct Message site, you will can manually copy across a new file to one of the paths below - the file needs to be called logo.png and the recommended dimensions are 360W x 75H." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                            <strong>Embedded Site:</strong> If you are using the embedded Self Destruct Site within your Passwordstate folder, you can copy the file to 'c:\inetpub\passwordstate\selfdestruct\content\assets\images' <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                            <strong>Separate Site:</strong> If you have installed the Self Destruct Message site separately, you can copy the file to 'c:\inetpub\passwordstateselfdestruct\content\assets\images' <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                        </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                        <fieldset style=""height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                        <legend class=""title"">Color Scheme, Background Image & Custom CSS</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                              Please select the color scheme and background image you would like to show on the Self Destruct Message Site.                    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                            If you would like to customize certain CSS for the Self Destruct site, you can by creating a file called <strong>custom.css</strong> and placing it in the <strong>/content/assets/css/global</strong> folder within your Self Destruct folder. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                            You may also need to include the '!important' rule on your css styling, so they take precedence over existing styling in the Self Destruct Site. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                             ")
        ' Passes the finished control to __PageInspector_SetTraceData with two fixed numbers and a
        ' flag. Every LiteralControl builder in this class passes True and every other caller
        ' passes False. The ListItem builders make no such call.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 238103, 2368, True})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1130 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1130() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Builds the first color-scheme entry. Text is what the user sees, and Value is a
        ' stylesheet file name.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ' ApplyStyleSheetSkin(Me) applies the page's stylesheet theme first, so the Text and Value
        ' set next override anything the theme supplies. Every WebControl and item builder here
        ' follows this order.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Blue"
        ' The Blue entry is the only one whose Value does not follow its label. It maps to
        ' default.css, not blue.css, so any code that reads the selected Value sees default.css
        ' for Blue.
        ctrl.Value = "default.css"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 240713, 59, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1131 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1131() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Builds the Cyan entry, which uses the usual mapping: the label in lower case plus
        ' ".css", giving cyan.css.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Cyan"
        ctrl.Value = "cyan.css"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 240810, 56, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1132 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1132() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Builds the Dark Cyan entry. Multi-word labels become lower case with the space turned
        ' into a hyphen, so "Dark Cyan" gives dark-cyan.css.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Dark Cyan"
        ctrl.Value = "dark-cyan.css"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 240904, 66, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1133 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1133() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Builds the Dark Green entry. By the same hyphen rule, "Dark Green" gives dark-green.css.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Dark Green"
        ctrl.Value = "dark-green.css"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 241008, 68, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1134 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1134() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Builds the Deep Orange entry, whose Value is deep-orange.css by the same rule.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Deep Orange"
        ctrl.Value = "deep-orange.css"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 241114, 70, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1135 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1135() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Builds the Gray entry. Its Value gray.css matches the lower-cased label.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Gray"
        ctrl.Value = "gray.css"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 241222, 56, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1136 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1136() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Builds the Orange entry. Its Value orange.css is distinct from deep-orange.css, so the
        ' two orange choices never share a stylesheet.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Orange"
        ctrl.Value = "orange.css"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 241316, 60, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1137 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1137() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Builds the Pink entry, the last of the eight color-scheme choices.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Pink"
        ctrl.Value = "pink.css"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 241414, 56, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1129 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control1129(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' Fills the combo box's item collection. Add order sets the display order and index: Blue
        ' is index 0, Cyan 1, Dark Cyan 2, and so on to Pink at 7, with the rest in alphabetical
        ' order after Blue. Adding a scheme means writing a new item builder and inserting its Add
        ' call where it should appear.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        ctrl = Me.__BuildControl__control1130
        __ctrl.Add(ctrl)
        
        ctrl = Me.__BuildControl__control1131
        __ctrl.Add(ctrl)
        
        ctrl = Me.__BuildControl__control1132
        __ctrl.Add(ctrl)
        
        ctrl = Me.__BuildControl__control1133
        __ctrl.Add(ctrl)
        
        ctrl = Me.__BuildControl__control1134
        __ctrl.Add(ctrl)
        
        ctrl = Me.__BuildControl__control1135
        __ctrl.Add(ctrl)
        
        ctrl = Me.__BuildControl__control1136
        __ctrl.Add(ctrl)
        
        ctrl = Me.__BuildControl__control1137
        __ctrl.Add(ctrl)
        
    End Sub
    
    '''<summary>
    '''__BuildControlSelfDestructCSSFile control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSelfDestructCSSFile() As Global.Telerik.Web.UI.RadComboBox
        ' Builds the color-scheme drop-down and stores it in the SelfDestructCSSFile field before
        ' setting anything, so page code can reach this instance through that field.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox
        ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.SelfDestructCSSFile = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SelfDestructCSSFile"
        ' "Metro" picks one of the Telerik control skins by name. This is separate from the
        ' ASP.NET stylesheet theme applied just above.
        ctrl.Skin = "Metro"
        ' The box is 180 pixels wide. Its drop-down list is capped at 220 pixels high, so a list
        ' taller than that scrolls.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(180, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' AutoPostBack makes any change of selection post the page back at once, instead of
        ' waiting for a save button.
        ctrl.AutoPostBack = True
        ' Writes a raw inline style attribute through IAttributeAccessor instead of a typed
        ' property. The !important flag keeps the 3px bottom margin ahead of conflicting skin CSS
        ' rules.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-bottom: 3px !important;")
        ' The items are added after the box's own properties are set, through control1129, which
        ' fills ctrl.Items directly.
        Me.__BuildControl__control1129(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 240471, 1093, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1138 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1138() As Global.System.Web.UI.LiteralControl
        ' Builds the literal that follows the combo box. It opens a div with classes wrap,
        ' demo-container and size-medium, then an inner div with class galleries. Both stay open
        ' until control1144 closes them after galleriesPanel. galleriesPanel also renders with
        ' class galleries, so two nested elements carry that class.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                            <div class=""wrap demo-container size-medium"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                <div class=""galleries"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 241564, 249, True})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1139 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1139() As Global.System.Web.UI.LiteralControl
        ' Builds a whitespace-only literal, a line break plus indentation, that galleriesPanel
        ' places before the image gallery so the rendered markup stays indented.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 241880, 42, True})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1140 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control1140(ByVal __ctrl As Global.Telerik.Web.UI.ImageGalleryImageAreaSettings)
        ' Sets the gallery's main image area to 500 pixels high and hides its next and previous
        ' buttons. Navigation then depends on the thumbnails or on client script.
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(500, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ShowNextPrevImageButtons = False
    End Sub
    
    '''<summary>
    '''__BuildControl__control1142 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control1142(ByVal __ctrl As Global.Telerik.Web.UI.ImageGalleryClientEvents)
        ' Sets only the name of a client-side JavaScript function, imageNavigate, which the
        ' gallery calls when it is about to navigate. A function with exactly that name must exist
        ' in the page's script, or the event has no handler.
        __ctrl.OnNavigating = "imageNavigate"
    End Sub
    
    '''<summary>
    '''__BuildControl__control1141 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control1141(ByVal __ctrl As Global.Telerik.Web.UI.ImageGalleryClientSettings)
        ' Reaches the client events object through ClientSettings.ClientEvents and hands it to
        ' control1142. The gallery's client-side setup thus takes two nested helper calls.
        Me.__BuildControl__control1142(__ctrl.ClientEvents)
    End Sub
    
    '''<summary>
    '''__BuildControlRadImageGallery1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadImageGallery1() As Global.Telerik.Web.UI.RadImageGallery
        ' Builds the image gallery shown in the color-scheme section and stores it in the
        ' RadImageGallery1 field before configuring it.
        Dim ctrl As Global.Telerik.Web.UI.RadImageGallery
        ctrl = New Global.Telerik.Web.UI.RadImageGallery()
        Me.RadImageGallery1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Native render mode and Thumbnails display mode together decide how the gallery renders.
        ' The gallery is 870 pixels wide and explicitly visible.
        ctrl.RenderMode = Global.Telerik.Web.UI.RenderMode.Native
        ctrl.ID = "RadImageGallery1"
        ctrl.DisplayAreaMode = Global.Telerik.Web.UI.ImageGalleryDisplayAreaMode.Thumbnails
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(870, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Visible = True
        ' ImagesFolderPath is a root-relative virtual path, so the gallery takes its images from
        ' /images/selfdestruct of this web site rather than from an item list built here.
        ctrl.ImagesFolderPath = "/images/selfdestruct"
        ' The image area and client settings are set last, through helper subs that change the
        ' gallery's own settings objects in place.
        Me.__BuildControl__control1140(ctrl.ImageAreaSettings)
        Me.__BuildControl__control1141(ctrl.ClientSettings)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 241922, 585, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1143 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1143() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 242507, 38, True})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControlgalleriesPanel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlgalleriesPanel() As Global.System.Web.UI.WebControls.Panel
        ' Builds the panel that wraps the gallery and stores it in the galleriesPanel field. The
        ' panel renders with CSS class galleries.
        Dim ctrl As Global.System.Web.UI.WebControls.Panel
        ctrl = New Global.System.Web.UI.WebControls.Panel()
        Me.galleriesPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "galleriesPanel"
        ctrl.CssClass = "galleries"
        ' Children are added through IParserAccessor.AddParsedSubObject, the same path the page
        ' parser uses, so the panel's content here is whitespace, the gallery, then whitespace, in
        ' that order.
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control1139
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlRadImageGallery1
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control1143
        __parser.AddParsedSubObject(__ctrl)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 241813, 744, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1144 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1144() As Global.System.Web.UI.LiteralControl
        ' Builds the literal that ends the self-destruct tab's content. It closes the two divs
        ' opened in control1138, then the color-scheme fieldset opened in control1128, then one
        ' more div opened earlier in the tab. Removing or reordering any of these builders
        ' unbalances the page's HTML.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                        </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 242557, 191, True})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControlRadPageView2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlRadPageView2() As Global.Telerik.Web.UI.RadPageView
        ' Builds the self-destruct settings tab and stores it in the RadPageView2 field. Its
        ' children alternate between literal builders, which carry the surrounding HTML, and
        ' builders for named server controls.
        Dim ctrl As Global.Telerik.Web.UI.RadPageView
        ctrl = New Global.Telerik.Web.UI.RadPageView()
        Me.RadPageView2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadPageView2"
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        Dim __ctrl As Global.System.Web.UI.Control
        ' The calls below set the render order of the whole tab. Moving one call moves its
        ' control, and because the literals hold unbalanced tags it can also move the control into
        ' or out of a fieldset or table.
        __ctrl = Me.__BuildControl__control1104
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlSelfDestructManualButton
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control1106
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlDownloadSelfDestructButton
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control1108
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlSelfDestructForcePassphrase
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control1112
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlSelfDestructSeePhassphrase
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control1116
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlShowSelfDestructPassword
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control1120
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlLabel6
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control1121
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlSelfDestructDefaultPassphrase
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control1122
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlLabel7
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control1123
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlSelfDestructURL
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control1124
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlLabel8
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control1125
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlSelfDestructEncryptionKey
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control1126
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlGenerateNewSelfDestructKeyButton
        __parser.AddParsedSubObject(__ctrl)
        ' The last five children form one nested block: control1128 opens the color-scheme
        ' fieldset, the combo box follows, control1138 opens the gallery divs, galleriesPanel
        ' holds the gallery, and control1144 closes everything.
        __ctrl = Me.__BuildControl__control1128
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlSelfDestructCSSFile
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control1138
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlgalleriesPanel
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control1144
        __parser.AddParsedSubObject(__ctrl)
        ' Passes the tab itself to the trace method with the False flag used for non-literal
        ' controls.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 232296, 10474, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1145 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1145() As Global.System.Web.UI.LiteralControl
        ' Builds a literal that holds only whitespace and two HTML comments marking the end of the
        ' self-destruct tab and the start of the usage tracking tab. The comments are sent to the
        ' browser as they stand and show in the page source.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                <!-- End of Self Destruct Messages Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                <!-- Beginning of Usage Tracking Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 242770, 138, True})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1146 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1146() As Global.System.Web.UI.LiteralControl
        ' Builds a whitespace-only literal of a line break and twenty spaces, used for indentation
        ' between tab-level elements.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 242967, 22, True})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1147 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1147() As Global.System.Web.UI.LiteralControl
        ' Builds the usage tracking tab's opening text. It says the custom script is inserted on
        ' the main default.aspx page and ends with a bold label and a non-breaking space placed
        ' just before the position radio list.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                    It's possible to track usage statistics (web page visits) to the Passwordstate web site, by adding your own custom JavaScript code below, and select the position on the page where you want the code to be inserted. The code will be inserted on the main /default.aspx page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                     <strong>Insert the JavaScript code below:</strong>&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 243054, 464, True})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1149 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1149() As Global.System.Web.UI.WebControls.ListItem
        ' Builds the default position choice. Value "0" means no code is inserted, and Selected
        ' True makes it the checked option when the list first renders. Like the other ListItem
        ' builders, it makes no trace call.
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ' Values are strings. Code reading the list gets "0" to "3" as text and must convert them
        ' to use them as numbers.
        ctrl.Value = "0"
        ctrl.Selected = True
        ctrl.Text = "Do not insert any code"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1150 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1150() As Global.System.Web.UI.WebControls.ListItem
        ' Builds option "1", which places the script just after the opening HEAD tag.
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "1"
        ctrl.Text = "Just after the beginning of the HEAD tag"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1151 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1151() As Global.System.Web.UI.WebControls.ListItem
        ' Builds option "2", which places the script just before the closing HEAD tag. Choosing
        ' this label gives a SelectedValue of "2".
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "2"
        ctrl.Text = "Just before the end of the HEAD tag"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1152 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1152() As Global.System.Web.UI.WebControls.ListItem
        ' Builds option "3", which places the script just before the closing BODY tag, the last of
        ' the four positions.
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "3"
        ctrl.Text = "Just before the end of the BODY tag"
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1148 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control1148(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' Adds the four choices in ascending order, so each item's index equals its numeric Value.
        ' Index 0 holds "0", and index 3 holds "3" (before the end of BODY). Inserting an item
        ' anywhere but the end breaks that match.
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        
        ctrl = Me.__BuildControl__control1149
        __ctrl.Add(ctrl)
        
        ctrl = Me.__BuildControl__control1150
        __ctrl.Add(ctrl)
        
        ctrl = Me.__BuildControl__control1151
        __ctrl.Add(ctrl)
        
        ctrl = Me.__BuildControl__control1152
        __ctrl.Add(ctrl)
        
    End Sub
    
    '''<summary>
    '''__BuildControlTrackingCodePosition control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlTrackingCodePosition() As Global.System.Web.UI.WebControls.RadioButtonList
        ' Builds the position radio list and stores it in the TrackingCodePosition field. It
        ' leaves AutoPostBack at its default of False, so unlike the color-scheme box, a choice
        ' here reaches the server only with the next form submission.
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.TrackingCodePosition = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TrackingCodePosition"
        ' Horizontal layout puts all four radio buttons in one row instead of stacking them.
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1148(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 243518, 583, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1153 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1153() As Global.System.Web.UI.LiteralControl
        ' Builds a literal with a line break element and whitespace that separates the radio list
        ' from the editor div below it.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 244101, 74, True})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControleditor control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControleditor() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds an empty server-side div with ID "editor" and stores it in the editor field. No
        ' children are added here. Like UsageTrackingDIV, this HtmlGenericControl builder does not
        ' call ApplyStyleSheetSkin.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.editor = ctrl
        ctrl.ID = "editor"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 244175, 38, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1154 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1154() As Global.System.Web.UI.LiteralControl
        ' Builds the literal after the editor div: a line break element and whitespace that close
        ' the usage tracking content.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 244213, 74, True})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControlUsageTrackingDIV control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlUsageTrackingDIV() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the usage tracking container div and stores it in the UsageTrackingDIV field. Its
        ' inline style gives 10px of padding.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.UsageTrackingDIV = ctrl
        ctrl.ID = "UsageTrackingDIV"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding: 10px;")
        ' Children go in as intro text, the position radio list, a spacer, the editor div and a
        ' trailing spacer. The script-position choice therefore renders above the editor area.
        Dim __parser As Global.System.Web.UI.IParserAccessor = ctrl
        Dim __ctrl As Global.System.Web.UI.Control
        __ctrl = Me.__BuildControl__control1147
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControlTrackingCodePosition
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control1153
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControleditor
        __parser.AddParsedSubObject(__ctrl)
        __ctrl = Me.__BuildControl__control1154
        __parser.AddParsedSubObject(__ctrl)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 242989, 1304, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control1155 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1155() As Global.System.Web.UI.LiteralControl
        ' Builds a whitespace-only literal of a line break and sixteen spaces, kept so the tab
        ' markup's indentation survives in the output.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 244293, 18, True})
        Return ctrl
    End Function
    
End Class
End Namespace
