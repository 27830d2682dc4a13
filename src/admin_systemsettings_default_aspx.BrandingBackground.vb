' Builds part of the settings page's control tree for the branding tab, covering the page
' background color, the login screen background image and the start of the check-for-updates tab.
' Each builder method creates one control, sets its properties, stores it in the matching page
' field where one exists, and returns it to its caller. The parent builders (the palette panel and
' the branding page view) call the child builders in a fixed order and add each result through
' AddParsedSubObject, so call order is render order. Literal controls carry the raw HTML between
' server controls, and many tags open in one literal and close in a later one, so the sequence
' must stay intact. A background palette combo box posts back through its AJAX panel, and the
' color picker sharing that panel is refreshed with it.
Namespace ASP
    Partial Public Class admin_systemsettings_default_aspx
        Inherits Global.admin_systemsettings_default

        ''' <summary>
        ''' Each palette item sets Text and Value to the same string, so the value posted back on
        ''' selection is exactly the label the user saw. Renaming one without the other makes them
        ''' diverge.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control482() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            ' The stylesheet skin is applied before any property is set, so the Text and Value
            ' assigned below override anything the theme skin supplies for combo items.
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Solstice"
            __ctrl.Value = "Solstice"
            ' Every builder hands the finished control to the page's trace hook just before
            ' returning it. Server controls pass False as the last element and literal controls
            ' pass True. The two integers are fixed for each control and are not read anywhere in
            ' this file.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119424, 60, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Same construction as the Solstice item; only the label and the trace integers differ.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control483() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Technic"
            __ctrl.Value = "Technic"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119542, 58, False})
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control484() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            ' Both fields hold "Trek", as with every palette item here, so no value-to-label
            ' mapping is needed when reading the selection.
            __ctrl.Text = "Trek"
            __ctrl.Value = "Trek"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119658, 52, False})
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control485() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Urban"
            __ctrl.Value = "Urban"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119768, 54, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Last palette item; it ends up as the twentieth entry in the combo box list.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control486() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Verve"
            __ctrl.Value = "Verve"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119880, 54, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills an existing item collection instead of returning a new one. The combo box builder
        ''' passes in its own Items collection, and the items appear in the dropdown in exactly this
        ''' Add order.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control466(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
            ' Items 1 to 15 come from the builders numbered 467 to 481, and items 16 to 20 from
            ' the five builders at the top of this file. Reordering these pairs changes the
            ' dropdown order and each item's index.
            Dim __item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control467()
            __ctrl.Add(__item1)
            Dim __item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control468()
            __ctrl.Add(__item2)
            Dim __item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control469()
            __ctrl.Add(__item3)
            Dim __item4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control470()
            __ctrl.Add(__item4)
            Dim __item5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control471()
            __ctrl.Add(__item5)
            Dim __item6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control472()
            __ctrl.Add(__item6)
            Dim __item7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control473()
            __ctrl.Add(__item7)
            Dim __item8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control474()
            __ctrl.Add(__item8)
            Dim __item9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control475()
            __ctrl.Add(__item9)
            Dim __item10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control476()
            __ctrl.Add(__item10)
            Dim __item11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control477()
            __ctrl.Add(__item11)
            Dim __item12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control478()
            __ctrl.Add(__item12)
            Dim __item13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control479()
            __ctrl.Add(__item13)
            Dim __item14 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control480()
            __ctrl.Add(__item14)
            Dim __item15 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control481()
            __ctrl.Add(__item15)
            ' Solstice, Technic, Trek, Urban and Verve fill positions 16 to 20 (zero-based indexes
            ' 15 to 19) in that order.
            Dim __item16 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control482()
            __ctrl.Add(__item16)
            Dim __item17 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control483()
            __ctrl.Add(__item17)
            Dim __item18 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control484()
            __ctrl.Add(__item18)
            Dim __item19 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control485()
            __ctrl.Add(__item19)
            Dim __item20 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control486()
            __ctrl.Add(__item20)
        End Sub

        ''' <summary>
        ''' Builds the background palette dropdown. The panel builder calls it second, right after
        ''' the panel's leading literal.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlBackgroundColorPalette() As Global.Telerik.Web.UI.RadComboBox
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
            ' The page field is set straight after construction, so code-behind that uses
            ' BackgroundColorPalette refers to this same instance once the tree is built.
            Me.BackgroundColorPalette = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "BackgroundColorPalette"
            ' "Metro" is the Telerik visual skin. It is separate from the ASP.NET theme skin
            ' applied just above.
            __ctrl.Skin = "Metro"
            ' 200 pixels, the same width given to the background color picker further down.
            __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' Changing the selection posts back immediately. Because the combo box sits inside the
            ' RadAjaxPanel built below, the post goes through AJAX and only the panel's content is
            ' refreshed.
            __ctrl.AutoPostBack = True
            ' Turning validation off keeps validators elsewhere on the settings page from blocking
            ' a palette change.
            __ctrl.CausesValidation = False
            ' Items are added only after the combo box's own properties are set. The twenty
            ' entries come from the collection builder above.
            Me.__BuildControl__control466(__ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 117467, 2601, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Markup placed between the dropdown and the color picker: two line breaks and the bold
        ''' "Page Background Color:" caption. The trailing spaces only keep the output's
        ''' indentation.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control487() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(
                vbCrLf & "                                                <br /><br />" & vbCrLf &
                "                                                <strong>Page Background Color:</strong>" & vbCrLf &
                "                                                ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120068, 201, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the background color picker and stores it in BackgroundPalettePreview. It shares
        ''' the AJAX panel with the palette dropdown, so a postback from the dropdown re-renders the
        ''' picker as well.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlBackgroundPalettePreview() As Global.Telerik.Web.UI.RadColorPicker
            Dim __ctrl As Global.Telerik.Web.UI.RadColorPicker = New Global.Telerik.Web.UI.RadColorPicker()
            Me.BackgroundPalettePreview = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "BackgroundPalettePreview"
            ' Custom colors let the user choose a value outside the preset swatches.
            __ctrl.EnableCustomColor = True
            __ctrl.Skin = "Metro"
            ' The preset is given as a raw integer cast to the ColorPreset enum. Check which enum
            ' member it corresponds to before changing it.
            __ctrl.Preset = CType(7, Global.Telerik.Web.UI.ColorPreset)
            __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120269, 208, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Only a line break and indentation follow the picker, so the panel's closing tag lands on
        ''' its own line.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control488() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(
                vbCrLf & "                                                    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120477, 54, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Assembles the AJAX panel from five children in render order: the leading literal, the
        ''' palette dropdown, the caption literal, the color picker and a whitespace literal.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlBackgroundColorPalettePanel() As Global.Telerik.Web.UI.RadAjaxPanel
            Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel = New Global.Telerik.Web.UI.RadAjaxPanel()
            Me.BackgroundColorPalettePanel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "BackgroundColorPalettePanel"
            Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control465()
            ' AddParsedSubObject is reached through the IParserAccessor interface. It appends each
            ' object to the panel's child controls in the order it is called.
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlBackgroundColorPalette()
            __parser.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control487()
            __parser.AddParsedSubObject(__ctrl3)
            Dim __ctrl4 As Global.Telerik.Web.UI.RadColorPicker = Me.__BuildControlBackgroundPalettePreview()
            __parser.AddParsedSubObject(__ctrl4)
            Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control488()
            __parser.AddParsedSubObject(__ctrl5)
            ' Trace data for the panel itself is registered after all its children have been
            ' added.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 117343, 3211, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' This literal closes the table cell that holds the palette panel and adds a 10-pixel
        ''' spacer cell. It then opens the cell that holds the info icon and note, and that cell is
        ''' closed by the long literal further down.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control489() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(
                vbCrLf & vbCrLf &
                "                                                </td>" & vbCrLf &
                "                                                <td style=""vertical-align: top; width: 10px;""></td>" & vbCrLf &
                "                                                <td style=""vertical-align: top;"">" & vbCrLf &
                "                                                     ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120554, 296, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Info icon shown before the readability note. The "~" path is resolved against the
        ''' application root when the image renders, and AbsBottom aligns it with the text baseline.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlImage10() As Global.System.Web.UI.WebControls.Image
            Dim __ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
            Me.Image10 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "Image10"
            __ctrl.ImageUrl = "~/images/red-info-16.png"
            __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120850, 100, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' This literal finishes the note cell and closes the tables and fieldset opened earlier.
        ''' It then adds the Custom CSS fieldset and opens the "Login Screen Background Image"
        ''' fieldset. That fieldset stays open across the button, upload and image controls until
        ''' the literal built by the control494 builder closes it.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control490() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(
                "&nbsp;Note: It is recommended you use white or light background colors for better readability." & vbCrLf &
                "                                                </td>" & vbCrLf &
                "                                            </tr>" & vbCrLf &
                "                                        </table>" & vbCrLf &
                "                                    </fieldset>" & vbCrLf &
                "                                </td>" & vbCrLf &
                "                                <td style=""vertical-align: top; width: 10px""></td>" & vbCrLf &
                "                                <td style=""vertical-align: top;"">" & vbCrLf &
                "                                    <fieldset style=""width: 340px; height: 330px;"">" & vbCrLf &
                "                                    <legend class=""title"">Custom CSS</legend>" & vbCrLf &
                "                                        If you would like to customize certain CSS for Passwordstate as well, you can by creating a file called <strong>custom.css</strong> and placing it in the <strong>/App_Themes folder</strong>.<br /><br />" & vbCrLf &
                "                                        You may also need to include the '!important' rule on your css styling, so they take precedence over existing styling in Passwordstate." & vbCrLf &
                "                                       " & vbCrLf &
                "                                    </fieldset>" & vbCrLf &
                "                                </td>" & vbCrLf &
                "                            </tr>" & vbCrLf &
                "                        </table>" & vbCrLf &
                "                        " & vbCrLf &
                "                         <br />" & vbCrLf & vbCrLf &
                "                        <fieldset style=""height: 100%;"">" & vbCrLf &
                "                        <legend class=""title"">Login Screen Background Image</legend>" & vbCrLf &
                "                                  Please select the background image you would like to show on the login screens in Passwordstate.                    " & vbCrLf &
                "                            <br /><br />" & vbCrLf &
                "                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 120950, 1701, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the Clear Background button. With AutoPostBack off, a click runs only the named
        ''' client-side function and does not post the page back by itself.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlClearBackgroundButton() As Global.Telerik.Web.UI.RadButton
            Dim __ctrl As Global.Telerik.Web.UI.RadButton = New Global.Telerik.Web.UI.RadButton()
            Me.ClearBackgroundButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "ClearBackgroundButton"
            __ctrl.Skin = "Metro"
            __ctrl.Text = "Clear Background"
            __ctrl.OnClientClicked = "clearBackgrounButtonPressed"
            ' The button skips page validation, matching the palette dropdown, in case its client
            ' handler triggers a postback.
            __ctrl.CausesValidation = False
            __ctrl.AutoPostBack = False
            ' Style is written as a raw attribute. The left float together with the upload
            ' control's own left float puts the two side by side, with a 5-pixel gap.
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122651, 250, False})
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control491() As Global.System.Web.UI.LiteralControl
            ' Two line breaks and indentation between the button and the upload control. Because
            ' both controls float, this whitespace does not separate them visually.
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(
                vbCrLf & vbCrLf & "                             ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122901, 33, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Receives the upload control's localization strings and changes only the caption of the
        ''' file-select button.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control492(ByVal __ctrl As Global.Telerik.Web.UI.AsyncUploadStrings)
            __ctrl.Select = "Upload Background"
        End Sub

        ''' <summary>
        ''' Builds the login background uploader and stores it in AsyncUpload4. The four client
        ''' callbacks are referenced by name, so renaming a script function means updating the
        ''' matching string here.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlAsyncUpload4() As Global.Telerik.Web.UI.RadAsyncUpload
            Dim __ctrl As Global.Telerik.Web.UI.RadAsyncUpload = New Global.Telerik.Web.UI.RadAsyncUpload()
            Me.AsyncUpload4 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AsyncUpload4"
            __ctrl.Skin = "Metro"
            __ctrl.OnClientFileUploadFailed = "onUploadFailed"
            __ctrl.OnClientFileSelected = "onFileSelected"
            __ctrl.OnClientFileUploaded = "onFileUploaded4"
            __ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved4"
            ' Only one file input is offered, so a single background image can be chosen at a
            ' time.
            __ctrl.MaxFileInputsCount = 1
            ' Selection is limited by file extension to PNG, GIF and JPEG images, with both .jpg
            ' and .jpeg spellings listed.
            __ctrl.AllowedFileExtensions = New String() {".png", ".gif", ".jpg", ".jpeg"}
            ' "00:05:00" parses to a five-minute TimeSpan, the time an uploaded temporary file is
            ' kept before it expires.
            __ctrl.TemporaryFileExpiration = Global.System.TimeSpan.Parse("00:05:00")
            ' Uploaded files are placed in the app-relative images/logos folder, the same folder
            ' name used for logo images.
            __ctrl.TargetFolder = "~/images/logos/"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
            ' The localization strings are adjusted last, after all other properties have been set
            ' on the uploader.
            Me.__BuildControl__control492(__ctrl.Localization)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122934, 525, False})
            Return __ctrl
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control493() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(
                vbCrLf & "                            <br /><br />" & vbCrLf &
                "                            ")
            ' Two line breaks put the background image preview below the floated button and
            ' uploader.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123459, 72, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the preview image as a plain HTML img element and stores it in
        ''' LoginScreenBackground. Its style stretches it to the full width and height of its
        ''' container.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlLoginScreenBackground() As Global.System.Web.UI.HtmlControls.HtmlImage
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlImage = New Global.System.Web.UI.HtmlControls.HtmlImage()
            Me.LoginScreenBackground = __ctrl
            __ctrl.ID = "LoginScreenBackground"
            __ctrl.Src = ""
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; height: 100%;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123531, 90, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Closes the login background fieldset opened in the long literal above, then closes the
        ''' enclosing div of the branding tab.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control494() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(
                vbCrLf & "                        </fieldset>" & vbCrLf &
                "                    </div>" & vbCrLf &
                "                ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123621, 83, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Builds the branding tab's page view from 49 children that strictly alternate: literals
        ''' at odd positions and server controls at even positions, from ctrl1 through ctrl49. Each
        ''' literal holds the markup between two server controls, so inserting or removing a control
        ''' means splitting or merging the neighbouring literals to keep the HTML balanced.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlBrandingPage() As Global.Telerik.Web.UI.RadPageView
            Dim __ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
            Me.BrandingPage = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "BrandingPage"
            Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control410()
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(__ctrl1)
            ' The first server control on the tab is the radio list stored in
            ' ShowBuilNoToAllUsers; the field name is used exactly as declared.
            Dim __ctrl2 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlShowBuilNoToAllUsers()
            __parser.AddParsedSubObject(__ctrl2)
            Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control414()
            __parser.AddParsedSubObject(__ctrl3)
            Dim __ctrl4 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlPageTitle()
            __parser.AddParsedSubObject(__ctrl4)
            Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control415()
            __parser.AddParsedSubObject(__ctrl5)
            Dim __ctrl6 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlHeaderColumnPadding()
            __parser.AddParsedSubObject(__ctrl6)
            Dim __ctrl7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control416()
            __parser.AddParsedSubObject(__ctrl7)
            Dim __ctrl8 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlTitleLabel()
            __parser.AddParsedSubObject(__ctrl8)
            Dim __ctrl9 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control418()
            __parser.AddParsedSubObject(__ctrl9)
            Dim __ctrl10 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlLogoBaseColorDiv()
            __parser.AddParsedSubObject(__ctrl10)
            Dim __ctrl11 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control421()
            __parser.AddParsedSubObject(__ctrl11)
            Dim __ctrl12 As Global.Telerik.Web.UI.RadButton = Me.__BuildControlRestoreLogoButton()
            __parser.AddParsedSubObject(__ctrl12)
            Dim __ctrl13 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control422()
            __parser.AddParsedSubObject(__ctrl13)
            Dim __ctrl14 As Global.Telerik.Web.UI.RadAsyncUpload = Me.__BuildControlAsyncUpload1()
            __parser.AddParsedSubObject(__ctrl14)
            Dim __ctrl15 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control424()
            __parser.AddParsedSubObject(__ctrl15)
            Dim __ctrl16 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlDialogTitle()
            __parser.AddParsedSubObject(__ctrl16)
            Dim __ctrl17 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control425()
            __parser.AddParsedSubObject(__ctrl17)
            Dim __ctrl18 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlDialogLabel()
            __parser.AddParsedSubObject(__ctrl18)
            Dim __ctrl19 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control427()
            __parser.AddParsedSubObject(__ctrl19)
            Dim __ctrl20 As Global.System.Web.UI.HtmlControls.HtmlImage = Me.__BuildControlDialogLogo()
            __parser.AddParsedSubObject(__ctrl20)
            Dim __ctrl21 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control428()
            __parser.AddParsedSubObject(__ctrl21)
            Dim __ctrl22 As Global.Telerik.Web.UI.RadButton = Me.__BuildControlRestoreDialogLogoButton()
            __parser.AddParsedSubObject(__ctrl22)
            Dim __ctrl23 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control429()
            __parser.AddParsedSubObject(__ctrl23)
            Dim __ctrl24 As Global.Telerik.Web.UI.RadAsyncUpload = Me.__BuildControlAsyncUpload2()
            __parser.AddParsedSubObject(__ctrl24)
            Dim __ctrl25 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control431()
            __parser.AddParsedSubObject(__ctrl25)
            Dim __ctrl26 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlMobileTitle()
            __parser.AddParsedSubObject(__ctrl26)
            Dim __ctrl27 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control432()
            __parser.AddParsedSubObject(__ctrl27)
            Dim __ctrl28 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel4()
            __parser.AddParsedSubObject(__ctrl28)
            Dim __ctrl29 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control434()
            __parser.AddParsedSubObject(__ctrl29)
            Dim __ctrl30 As Global.System.Web.UI.HtmlControls.HtmlImage = Me.__BuildControlMobileLogo()
            __parser.AddParsedSubObject(__ctrl30)
            Dim __ctrl31 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control435()
            __parser.AddParsedSubObject(__ctrl31)
            Dim __ctrl32 As Global.Telerik.Web.UI.RadButton = Me.__BuildControlRestoreMobileLogoButton()
            __parser.AddParsedSubObject(__ctrl32)
            Dim __ctrl33 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control436()
            __parser.AddParsedSubObject(__ctrl33)
            Dim __ctrl34 As Global.Telerik.Web.UI.RadAsyncUpload = Me.__BuildControlAsyncUpload3()
            __parser.AddParsedSubObject(__ctrl34)
            Dim __ctrl35 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control438()
            __parser.AddParsedSubObject(__ctrl35)
            ' The base color palette has its own AJAX panel, separate from the background panel
            ' added further down, so a postback from either dropdown refreshes only its own panel.
            Dim __ctrl36 As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlBaseColorPalettePanel()
            __parser.AddParsedSubObject(__ctrl36)
            Dim __ctrl37 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control463()
            __parser.AddParsedSubObject(__ctrl37)
            Dim __ctrl38 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage11()
            __parser.AddParsedSubObject(__ctrl38)
            Dim __ctrl39 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control464()
            __parser.AddParsedSubObject(__ctrl39)
            ' The background color panel, with its dropdown and picker, sits between the info icon
            ' literal and the spacer-cell literal built above.
            Dim __ctrl40 As Global.Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlBackgroundColorPalettePanel()
            __parser.AddParsedSubObject(__ctrl40)
            Dim __ctrl41 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control489()
            __parser.AddParsedSubObject(__ctrl41)
            Dim __ctrl42 As Global.System.Web.UI.WebControls.Image = Me.__BuildControlImage10()
            __parser.AddParsedSubObject(__ctrl42)
            Dim __ctrl43 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control490()
            __parser.AddParsedSubObject(__ctrl43)
            ' The clear button, the uploader and the preview image are added in that order, which
            ' matches their left-to-right and top-to-bottom layout in the login background
            ' fieldset.
            Dim __ctrl44 As Global.Telerik.Web.UI.RadButton = Me.__BuildControlClearBackgroundButton()
            __parser.AddParsedSubObject(__ctrl44)
            Dim __ctrl45 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control491()
            __parser.AddParsedSubObject(__ctrl45)
            Dim __ctrl46 As Global.Telerik.Web.UI.RadAsyncUpload = Me.__BuildControlAsyncUpload4()
            __parser.AddParsedSubObject(__ctrl46)
            Dim __ctrl47 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control493()
            __parser.AddParsedSubObject(__ctrl47)
            Dim __ctrl48 As Global.System.Web.UI.HtmlControls.HtmlImage = Me.__BuildControlLoginScreenBackground()
            __parser.AddParsedSubObject(__ctrl48)
            ' The final literal closes the fieldset and div. Without it the tags opened by the
            ' earlier literals would stay open in the output.
            Dim __ctrl49 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control494()
            __parser.AddParsedSubObject(__ctrl49)
            ' The page view is registered with the trace hook only after all 49 children are in
            ' place.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104614, 19112, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' The HTML comments in this literal are sent to the browser as ordinary text inside the
        ''' markup; they mark where the branding tab ends and the update check tab begins.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control495() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(
                vbCrLf & "                <!-- End of Branding Tab -->" & vbCrLf & vbCrLf &
                "                <!-- Beginning of Check For Updates Tab -->" & vbCrLf &
                "                ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123726, 127, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Intro text for the update check tab. It ends with the "Check for new builds every:"
        ''' caption, which sits directly above the interval dropdown.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control496() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(
                vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf &
                "                    <br />" & vbCrLf &
                "                    To check for new builds of Passwordstate, please select the appropriate options below, then click on the 'Save' button." & vbCrLf &
                "                    <br /><br />" & vbCrLf &
                "                    <strong>Note 1:</strong> If new builds are found, you will receive a new notofication in the Notification Centre.<br />" & vbCrLf &
                "                    <strong>Note 2:</strong>  If you want to manually check for any new builds, you can do this on the Backups and Upgrades screen, by clicking on the 'Upgrade Now' button." & vbCrLf &
                "                    <br /><br />" & vbCrLf & vbCrLf &
                "                    <strong>Check for new builds every:</strong>&nbsp;<br />" & vbCrLf &
                "                    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123911, 720, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Unlike the palette items, Text and Value differ here: Value holds the interval as a
        ''' string of digits giving the number of days, and "0" stands for the option that turns
        ''' checking off.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control498() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Do not check for new builds"
            __ctrl.Value = "0"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124808, 72, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' A value of "7" pairs with the seven-day label, so the Value string matches the number in
        ''' the label.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control499() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Every 7 Days"
            __ctrl.Value = "7"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124910, 57, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' A value of "14" pairs with the fourteen-day label. Any new interval item should follow
        ''' the same rule, with a Value equal to its day count written as digits.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control500() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Every 14 Days"
            __ctrl.Value = "14"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124997, 59, False})
            Return __ctrl
        End Function

    End Class
End Namespace
