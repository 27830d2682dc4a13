' Builds part of a system-settings admin page as a tree of ASP.NET and Telerik controls. The page
' has four areas: a logo container, a dialog title and logo for authentication screens, a mobile
' client title and logo, and the start of a Base Color area with named combo box items. Each
' builder creates one control, stores it in the page field of the same name and applies the page's
' stylesheet skin. It then sets properties, passes the control with fixed values to
' __PageInspector_SetTraceData and returns it. Literal builders carry raw HTML that opens and
' closes fieldsets, tables and divs around the server controls, so the markup is only well formed
' when the caller adds the pieces in order. The three upload and restore pairs share their failure
' and selection client handlers but use numbered handlers 1, 2 and 3 for upload, removal and
' restore.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the padded div LogoBaseColorDiv, despite its name, wraps a logo image between two
    ''' whitespace literals. The children are added with AddParsedSubObject, and the call order
    ''' leading, image, trailing is the render order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLogoBaseColorDiv() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        ' Assigning the page field before anything else lets code-behind reach this div through
        ' LogoBaseColorDiv once the tree is built.
        LogoBaseColorDiv = ctrl
        ctrl.ID = "LogoBaseColorDiv"
        ' The inline style goes through IAttributeAccessor, so it is written as a raw style
        ' attribute rather than through typed style properties.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding: 10px; border: 1px; margin-top: 5px; margin-bottom: 25px;")
        Dim leading As LiteralControl = __BuildControl__control419()
        Dim logo As HtmlImage
        Dim trailing As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(leading)
        ' The image is built only after the leading literal has been added, so it renders after
        ' that whitespace and before the trailing literal.
        logo = __BuildControlPasswordstateLogo()
        parser.AddParsedSubObject(logo)
        trailing = __BuildControl__control420()
        parser.AddParsedSubObject(trailing)
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107207, 279, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal. It separates the preceding markup from the restore button that follows.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control421() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107486, 32, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the button that restores the first logo. Clicking it runs the client function
    ''' restoreButton1Pressed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRestoreLogoButton() As RadButton
        Dim ctrl As New RadButton()
        RestoreLogoButton = ctrl
        ' Applying the skin before setting properties means the explicit Skin, Text and handler
        ' values below override anything the theme supplies.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RestoreLogoButton"
        ctrl.Skin = "Metro"
        ctrl.Text = "Restore Default Logo"
        ctrl.OnClientClicked = "restoreButton1Pressed"
        ' With validation off, a click does not trigger the page's validators, so a restore still
        ' works while other settings fields hold invalid input.
        ctrl.CausesValidation = False
        ' Floating left with a right margin puts this button on the same line as the upload
        ' control that floats beside it.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107518, 223, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control422() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                            ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107741, 32, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Sets the caption of the upload control's select button through its localization strings
    ''' object. It is called by the AsyncUpload1 builder.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control423(ByVal __ctrl As AsyncUploadStrings)
        __ctrl.Select = "Upload New Logo"
    End Sub

    ''' <summary>
    ''' Builds the first logo upload control. It accepts one image file, and its uploaded and
    ''' removed events go to the numbered client handlers onFileUploaded1 and OnFileUploadRemoved1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAsyncUpload1() As RadAsyncUpload
        Dim ctrl As New RadAsyncUpload()
        AsyncUpload1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AsyncUpload1"
        ctrl.Skin = "Metro"
        ' onUploadFailed and onFileSelected are shared by all three upload controls, so those
        ' client functions cannot tell the controls apart by name alone.
        ctrl.OnClientFileUploadFailed = "onUploadFailed"
        ctrl.OnClientFileSelected = "onFileSelected"
        ctrl.OnClientFileUploaded = "onFileUploaded1"
        ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved1"
        ' Limiting the control to one file input means a single logo replaces, rather than adds
        ' to, the pending selection.
        ctrl.MaxFileInputsCount = 1
        ' Only these four extensions are accepted. For example, a .bmp or .svg file is rejected
        ' even though it is an image.
        ctrl.AllowedFileExtensions = New String() {".png", ".gif", ".jpg", ".jpeg"}
        ' The string is parsed as hours:minutes:seconds, so "00:05:00" gives a five-minute
        ' lifetime for temporary uploaded files that have not yet been moved to the target folder.
        ctrl.TemporaryFileExpiration = TimeSpan.Parse("00:05:00")
        ' App-relative path. The ~ resolves against the web application root, and the first two
        ' upload controls share this folder.
        ctrl.TargetFolder = "~/images/logos/"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
        ' Localization is set after the other properties. Here the select button text becomes
        ' "Upload New Logo".
        __BuildControl__control423(ctrl.Localization)
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107773, 523, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the first fieldset and opens the authentication-dialog fieldset. The literal ends
    ''' mid-line after the Dialog Title Text label, so the DialogTitle text box that follows renders
    ''' inline with it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control424() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                        " & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                        <br />" & vbCrLf & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                        <legend class=""title"">Dialog Title and Logo for Authentication Screens</legend>" & vbCrLf &
            "                            Please specify the Page Title and Logo for any authentication Dialogs in Passwordstate.<br /><br />" & vbCrLf &
            "                            <strong>Dialog Title Text:</strong> ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108296, 455, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the dialog title text box, 300 pixels wide.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDialogTitle() As WebControls.TextBox
        Dim ctrl As New WebControls.TextBox()
        DialogTitle = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DialogTitle"
        ' MaxLength becomes the browser's maxlength attribute and caps typed input at 100
        ' characters, but it does not limit what a crafted post can send.
        ctrl.MaxLength = 100
        ctrl.Width = New WebControls.Unit(300.0, WebControls.UnitType.Pixel)
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108751, 89, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control425() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108840, 72, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control426() As LiteralControl
        Dim ctrl As New LiteralControl("Dialog Logo")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108972, 11, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the title-styled label. Its text "Dialog Logo" is a child literal control rather than
    ''' the Text property, so replacing it means changing that child.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDialogLabel() As WebControls.Label
        Dim ctrl As New WebControls.Label()
        DialogLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DialogLabel"
        ctrl.CssClass = "title"
        Dim literal As LiteralControl = __BuildControl__control426()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108912, 83, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Gives the recommended 225x30 size and opens the bordered white div that frames the dialog
    ''' logo. That div stays open until the literal built after the image closes it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control427() As LiteralControl
        Dim ctrl As New LiteralControl(" (Recommended size = 225W x 30H, and either .png .gif or .jpg format)" & vbCrLf &
            "                            <div style=""padding: 10px; border: 1px; border-style: solid; border-color: #BBBBBB; background-color: #ffffff; margin-top: 5px; margin-bottom: 25px;"">" & vbCrLf &
            "                                ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108995, 283, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the dialog logo image. Src and Alt start empty, and Border is zero.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDialogLogo() As HtmlImage
        Dim ctrl As New HtmlImage()
        DialogLogo = ctrl
        ctrl.ID = "DialogLogo"
        ctrl.Src = ""
        ctrl.Alt = ""
        ctrl.Border = 0
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109278, 63, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the div opened before the dialog logo. If either literal is edited, the other must be
    ''' edited to match or the div nesting breaks.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control428() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            </div>" & vbCrLf & vbCrLf & "                            ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109341, 68, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the restore button for the dialog logo. It behaves like the first restore button
    ''' except that it calls restoreButton2Pressed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRestoreDialogLogoButton() As RadButton
        Dim ctrl As New RadButton()
        RestoreDialogLogoButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RestoreDialogLogoButton"
        ctrl.Skin = "Metro"
        ctrl.Text = "Restore Default Logo"
        ctrl.OnClientClicked = "restoreButton2Pressed"
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109409, 229, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control429() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                             ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109638, 33, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Sets the second upload control's select button caption to the same "Upload New Logo" text as
    ''' the first.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control430(ByVal __ctrl As AsyncUploadStrings)
        __ctrl.Select = "Upload New Logo"
    End Sub

    ''' <summary>
    ''' Builds the dialog logo upload control, configured like the first except for the
    ''' onFileUploaded2 and OnFileUploadRemoved2 client handlers. It uploads into the same logos
    ''' folder.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAsyncUpload2() As RadAsyncUpload
        Dim ctrl As New RadAsyncUpload()
        AsyncUpload2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AsyncUpload2"
        ctrl.Skin = "Metro"
        ctrl.OnClientFileUploadFailed = "onUploadFailed"
        ctrl.OnClientFileSelected = "onFileSelected"
        ctrl.OnClientFileUploaded = "onFileUploaded2"
        ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved2"
        ctrl.MaxFileInputsCount = 1
        ctrl.AllowedFileExtensions = New String() {".png", ".gif", ".jpg", ".jpeg"}
        ctrl.TemporaryFileExpiration = TimeSpan.Parse("00:05:00")
        ctrl.TargetFolder = "~/images/logos/"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
        __BuildControl__control430(ctrl.Localization)
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109671, 523, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the dialog fieldset and opens the mobile client fieldset. It ends just after the Page
    ''' Title Text label so the MobileTitle text box follows inline.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control431() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                        </fieldset>" & vbCrLf &
            "                         " & vbCrLf &
            "                        <br />" & vbCrLf & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                        <legend class=""title"">Mobile Client Title and Logo</legend>" & vbCrLf &
            "                            Please specify the Logo you would like to use for the Passwordstate Mobile Client." & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                             <strong>Page Title Text:</strong> ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110194, 460, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the mobile page title text box with the same 100-character limit and 300-pixel width
    ''' as the dialog title.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileTitle() As WebControls.TextBox
        Dim ctrl As New WebControls.TextBox()
        MobileTitle = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileTitle"
        ctrl.MaxLength = 100
        ctrl.Width = New WebControls.Unit(300.0, WebControls.UnitType.Pixel)
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110654, 89, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control432() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & "                            ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110743, 72, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control433() As LiteralControl
        Dim ctrl As New LiteralControl("Mobile Client Logo")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110870, 18, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the mobile logo label. Its "Mobile Client Logo" text is a child literal added through
    ''' the parser interface.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel4() As WebControls.Label
        Dim ctrl As New WebControls.Label()
        Label4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label4"
        ctrl.CssClass = "title"
        Dim literal As LiteralControl = __BuildControl__control433()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal)
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110815, 85, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Gives a different recommended size, 240x26, and opens the framing div for the mobile logo.
    ''' The literal built after the image closes that div.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control434() As LiteralControl
        Dim ctrl As New LiteralControl(" (Recommended size = 240W x 26H, and either .png .gif or .jpg format)" & vbCrLf &
            "                            <div style=""padding: 10px; border: 1px; border-style: solid; border-color: #BBBBBB; background-color: #ffffff; margin-top: 5px; margin-bottom: 25px;"">" & vbCrLf &
            "                                ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110900, 283, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the mobile logo image. Src and Alt start empty, and Border is zero.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileLogo() As HtmlImage
        Dim ctrl As New HtmlImage()
        MobileLogo = ctrl
        ctrl.ID = "MobileLogo"
        ctrl.Src = ""
        ctrl.Alt = ""
        ctrl.Border = 0
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111183, 63, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control435() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                            </div>" & vbCrLf & vbCrLf & "                            ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111246, 68, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the mobile restore button. Its caption is "Restore Mobile Logo" and it calls
    ''' restoreButton3Pressed. Like the other restore buttons it skips validation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRestoreMobileLogoButton() As RadButton
        Dim ctrl As New RadButton()
        RestoreMobileLogoButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RestoreMobileLogoButton"
        ctrl.Skin = "Metro"
        ctrl.Text = "Restore Mobile Logo"
        ctrl.OnClientClicked = "restoreButton3Pressed"
        ctrl.CausesValidation = False
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111314, 228, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control436() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "                             ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111542, 33, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control437(ByVal __ctrl As AsyncUploadStrings)
        __ctrl.Select = "Upload New Logo"
    End Sub

    ''' <summary>
    ''' Builds the mobile logo upload control. Its rules are the same as the others, but its
    ''' handlers are onFileUploaded3 and OnFileUploadRemoved3, and it targets a separate folder.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAsyncUpload3() As RadAsyncUpload
        Dim ctrl As New RadAsyncUpload()
        AsyncUpload3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AsyncUpload3"
        ctrl.Skin = "Metro"
        ctrl.OnClientFileUploadFailed = "onUploadFailed"
        ctrl.OnClientFileSelected = "onFileSelected"
        ctrl.OnClientFileUploaded = "onFileUploaded3"
        ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved3"
        ctrl.MaxFileInputsCount = 1
        ctrl.AllowedFileExtensions = New String() {".png", ".gif", ".jpg", ".jpeg"}
        ctrl.TemporaryFileExpiration = TimeSpan.Parse("00:05:00")
        ' Unlike the two other upload controls, this one stores files under ~/mobile/images/.
        ctrl.TargetFolder = "~/mobile/images/"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "float: left;")
        ' Sets the mobile upload control's select button caption to "Upload New Logo".
        __BuildControl__control437(ctrl.Localization)
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111575, 524, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the mobile fieldset and opens an outer table holding the fixed-size 360x330 Base
    ''' Color fieldset. It also opens a nested palette table and leaves its row and cell open.
    ''' Whatever follows renders inside that cell, and the closing tags have to come later in the
    ''' page's markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control438() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                        </fieldset>" & vbCrLf &
            "                         " & vbCrLf &
            "                        <br />" & vbCrLf & vbCrLf &
            "                        <table style=""border: 0px"">" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                    <fieldset style=""width: 360px; height: 330px;"">" & vbCrLf &
            "                                    <legend class=""title"">Base Color</legend>" & vbCrLf &
            "                                        Please select the Base Color to use throughout Passwordstate.<br /><br />" & vbCrLf &
            "                                        <strong>Color Palette</strong>" & vbCrLf &
            "                                        <table style=""border: 0px;"">" & vbCrLf &
            "                                            <tr>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                        ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112099, 848, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control439() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                            ")
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113011, 46, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Combo box item "Apex". This item and the next six each use the same string for Text and
    ''' Value. Choosing Civic, for example, posts back the value "Civic", so renaming Text alone
    ''' leaves the stored value unchanged.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control441() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ' The item takes the page skin before its Text and Value are set, so those explicit values
        ' win.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Apex"
        ctrl.Value = "Apex"
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113288, 52, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Combo box item "Aspect", with identical Text and Value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control442() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Aspect"
        ctrl.Value = "Aspect"
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113390, 56, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Combo box item "Civic", with identical Text and Value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control443() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Civic"
        ctrl.Value = "Civic"
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113496, 54, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Combo box item "Concourse", with identical Text and Value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control444() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Concourse"
        ctrl.Value = "Concourse"
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113600, 62, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Combo box item "Equity", with identical Text and Value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control445() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Equity"
        ctrl.Value = "Equity"
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113712, 56, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Combo box item "Flow", with identical Text and Value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control446() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Flow"
        ctrl.Value = "Flow"
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113818, 52, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Combo box item "Foundry". It is the last of the seven named items, and its Text and Value
    ''' are identical like the rest.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control447() As RadComboBoxItem
        Dim ctrl As New RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Foundry"
        ctrl.Value = "Foundry"
        __PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113920, 58, False})
        Return ctrl
    End Function
End Class
End Namespace
