' Builds part of a settings page's branding section. It creates a Telerik RadAjaxPanel that holds
' a palette combo box and a color picker, then the static HTML that follows it: an info icon, a
' default-color note, and the start of a page background color section. It also builds a second
' run of combo items starting with "Apex". __BuildControlBaseColorPalettePanel creates its
' children in render order, and __BuildControlBaseColorPalette fills its Items through
' __BuildControl__control440, which calls twenty item builders in sequence. Named controls are
' stored in page fields (BaseColorPalette, BasePalettePreview, BaseColorPalettePanel, Image11) as
' they are created. Each builder applies the page's stylesheet skin before assigning properties,
' so the assigned values take effect over the skin.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Returns a new combo item whose Text and Value are both "Median". __BuildControl__control440
    ''' adds it eighth, so it sits at index 7 of the base palette list. The DebuggerNonUserCode
    ''' attribute makes the debugger step over this method.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control448() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        ' The stylesheet skin is applied before Text and Value are assigned, so the explicit
        ' values on the next lines override anything the theme sets. Reversing the order would let
        ' the skin overwrite them.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Median"
        ' Value equals Text, so server code that reads either SelectedValue or the selected item's
        ' Text after a postback gets the same string, for example "Median".
        __ctrl.Value = "Median"
        ' Passes the item, as the first element of a fixed array, to __PageInspector_SetTraceData.
        ' The call happens after Text and Value are set and the item is returned unchanged.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 114028, 56, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Ninth item, at index 8. "Metro" is also the Skin string set on the combo and the picker
    ''' below, but this item only carries the text. Nothing in this builder links selecting it to
    ''' those Skin values.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control449() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Metro"
        __ctrl.Value = "Metro"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 114134, 54, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Tenth item, index 9; Text and Value are both "Module".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control450() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Module"
        __ctrl.Value = "Module"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 114238, 56, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Eleventh item, index 10; "Office" as both the shown text and the posted value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control451() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Office"
        __ctrl.Value = "Office"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 114344, 56, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Twelfth item, index 11; "Opulent" for Text and Value alike.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control452() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Opulent"
        __ctrl.Value = "Opulent"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 114450, 58, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Thirteenth item, index 12; both properties are "Oriel".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control453() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Oriel"
        __ctrl.Value = "Oriel"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 114558, 54, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fourteenth item, index 13; both properties are "Origin".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control454() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Origin"
        __ctrl.Value = "Origin"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 114662, 56, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fifteenth item, index 14; both properties are "Paper".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control455() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Paper"
        __ctrl.Value = "Paper"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 114768, 54, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sixteenth item, index 15; both properties are "Solstice".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control456() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Solstice"
        __ctrl.Value = "Solstice"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 114872, 60, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Seventeenth item, index 16; both properties are "Technic".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control457() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Technic"
        __ctrl.Value = "Technic"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 114982, 58, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Eighteenth item, index 17; both properties are "Trek".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control458() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Trek"
        __ctrl.Value = "Trek"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115090, 52, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Nineteenth item, index 18; both properties are "Urban".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control459() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Urban"
        __ctrl.Value = "Urban"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115192, 54, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Twentieth and last item of the base palette list, index 19; both properties are "Verve".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control460() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Verve"
        __ctrl.Value = "Verve"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115296, 54, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the passed-in item collection by calling twenty item builders in a fixed order and
    ''' appending each result. The position of each Add call is therefore the item's index:
    ''' control441 lands at 0, control448 ("Median") at 7 and control460 ("Verve") at 19. Reordering
    ''' the calls reorders the dropdown. Code that matches on Value is unaffected by a reorder, but
    ''' anything relying on SelectedIndex would shift. The caller passes the combo's own Items, so
    ''' the method returns nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control440(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __itemCtrl1 As Telerik.Web.UI.RadComboBoxItem
        ' control441 through control447 supply indexes 0 to 6. The builders from control448 onward
        ' are the Median to Verve items defined above.
        __itemCtrl1 = Me.__BuildControl__control441()
        __ctrl.Add(__itemCtrl1)

        Dim __itemCtrl2 As Telerik.Web.UI.RadComboBoxItem
        __itemCtrl2 = Me.__BuildControl__control442()
        __ctrl.Add(__itemCtrl2)

        Dim __itemCtrl3 As Telerik.Web.UI.RadComboBoxItem
        __itemCtrl3 = Me.__BuildControl__control443()
        __ctrl.Add(__itemCtrl3)

        Dim __itemCtrl4 As Telerik.Web.UI.RadComboBoxItem
        __itemCtrl4 = Me.__BuildControl__control444()
        __ctrl.Add(__itemCtrl4)

        Dim __itemCtrl5 As Telerik.Web.UI.RadComboBoxItem
        __itemCtrl5 = Me.__BuildControl__control445()
        __ctrl.Add(__itemCtrl5)

        Dim __itemCtrl6 As Telerik.Web.UI.RadComboBoxItem
        __itemCtrl6 = Me.__BuildControl__control446()
        __ctrl.Add(__itemCtrl6)

        Dim __itemCtrl7 As Telerik.Web.UI.RadComboBoxItem
        __itemCtrl7 = Me.__BuildControl__control447()
        __ctrl.Add(__itemCtrl7)

        Dim __itemCtrl8 As Telerik.Web.UI.RadComboBoxItem
        __itemCtrl8 = Me.__BuildControl__control448()
        __ctrl.Add(__itemCtrl8)

        Dim __itemCtrl9 As Telerik.Web.UI.RadComboBoxItem
        __itemCtrl9 = Me.__BuildControl__control449()
        __ctrl.Add(__itemCtrl9)

        Dim __itemCtrl10 As Telerik.Web.UI.RadComboBoxItem
        __itemCtrl10 = Me.__BuildControl__control450()
        __ctrl.Add(__itemCtrl10)

        Dim __itemCtrl11 As Telerik.Web.UI.RadComboBoxItem
        __itemCtrl11 = Me.__BuildControl__control451()
        __ctrl.Add(__itemCtrl11)

        Dim __itemCtrl12 As Telerik.Web.UI.RadComboBoxItem
        __itemCtrl12 = Me.__BuildControl__control452()
        __ctrl.Add(__itemCtrl12)

        Dim __itemCtrl13 As Telerik.Web.UI.RadComboBoxItem
        __itemCtrl13 = Me.__BuildControl__control453()
        __ctrl.Add(__itemCtrl13)

        Dim __itemCtrl14 As Telerik.Web.UI.RadComboBoxItem
        __itemCtrl14 = Me.__BuildControl__control454()
        __ctrl.Add(__itemCtrl14)

        Dim __itemCtrl15 As Telerik.Web.UI.RadComboBoxItem
        __itemCtrl15 = Me.__BuildControl__control455()
        __ctrl.Add(__itemCtrl15)

        Dim __itemCtrl16 As Telerik.Web.UI.RadComboBoxItem
        __itemCtrl16 = Me.__BuildControl__control456()
        __ctrl.Add(__itemCtrl16)

        Dim __itemCtrl17 As Telerik.Web.UI.RadComboBoxItem
        __itemCtrl17 = Me.__BuildControl__control457()
        __ctrl.Add(__itemCtrl17)

        Dim __itemCtrl18 As Telerik.Web.UI.RadComboBoxItem
        __itemCtrl18 = Me.__BuildControl__control458()
        __ctrl.Add(__itemCtrl18)

        Dim __itemCtrl19 As Telerik.Web.UI.RadComboBoxItem
        __itemCtrl19 = Me.__BuildControl__control459()
        __ctrl.Add(__itemCtrl19)

        Dim __itemCtrl20 As Telerik.Web.UI.RadComboBoxItem
        __itemCtrl20 = Me.__BuildControl__control460()
        ' Final Add. Because Add appends without clearing, the collection ends with twenty items
        ' only if it was empty on entry.
        __ctrl.Add(__itemCtrl20)
    End Sub

    ''' <summary>
    ''' Creates the base color palette combo box. It stores the combo in BaseColorPalette first, so
    ''' the page field and the returned object are the same instance, then skins, names, sizes and
    ''' fills it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBaseColorPalette() As Telerik.Web.UI.RadComboBox
        Dim __ctrl As Telerik.Web.UI.RadComboBox
        __ctrl = New Telerik.Web.UI.RadComboBox
        Me.BaseColorPalette = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        ' The ID matches the field name. ASP.NET derives the control's client and form names from
        ' it, so changing it changes the key under which the selection is posted back.
        __ctrl.ID = "BaseColorPalette"
        __ctrl.Skin = "Metro"
        ' Width is 200 pixels. 200.0R is a Double literal, the type the Unit constructor takes.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(200.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' AutoPostBack sends a request as soon as the selection changes. Because the combo sits
        ' inside the RadAjaxPanel built below, that postback is handled as an AJAX request that
        ' refreshes the panel rather than the whole page.
        __ctrl.AutoPostBack = True
        ' Page validators do not run for this postback, so invalid input elsewhere on the page
        ' cannot block a palette change.
        __ctrl.CausesValidation = False
        ' Items are added after the combo's properties are set. The item builders receive the
        ' combo's own Items collection, not a copy.
        Me.__BuildControl__control440(__ctrl.Items)
        ' Registers the finished combo, with its twenty items already attached, through
        ' __PageInspector_SetTraceData.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113057, 2411, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control461() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        ' Emits two line breaks and a bold "Base Color:" label, which renders between the palette
        ' combo and the color picker. The newline and space runs are sent as literal whitespace in
        ' the HTML.
        __ctrl.Text = ControlChars.NewLine & "                                        <br /><br />" & ControlChars.NewLine & "                                        <strong>Base Color:</strong>" & ControlChars.NewLine & "                                        "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115468, 166, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the color picker and stores it in BasePalettePreview before configuring it.
    ''' SelectedColor is not assigned in this builder, so the picker starts with whatever value the
    ''' control holds by default.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBasePalettePreview() As Telerik.Web.UI.RadColorPicker
        Dim __ctrl As Telerik.Web.UI.RadColorPicker
        __ctrl = New Telerik.Web.UI.RadColorPicker
        Me.BasePalettePreview = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "BasePalettePreview"
        ' Lets the user enter a color outside the preset swatches, in addition to choosing one of
        ' them.
        __ctrl.EnableCustomColor = True
        __ctrl.Skin = "Metro"
        ' Preset is set by casting the integer 7 to ColorPreset. A VB CType on an enum accepts any
        ' integer, so this line does not check that the number matches a defined member.
        __ctrl.Preset = CType(7, Telerik.Web.UI.ColorPreset)
        ' 200 pixels, the same width as the palette combo above, so the two controls line up in
        ' the panel.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(200.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115634, 194, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control462() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        ' A newline plus indentation, added as the panel's last child after the color picker.
        __ctrl.Text = ControlChars.NewLine & "                                            "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115828, 46, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the RadAjaxPanel and stores it in BaseColorPalettePanel. It then creates and adds
    ''' five children in render order: a leading literal from control439, the palette combo, the
    ''' "Base Color:" label, the color picker, and trailing whitespace. The child builders are
    ''' called from inside this method, so the combo and picker are created only when the panel is
    ''' built.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBaseColorPalettePanel() As Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Telerik.Web.UI.RadAjaxPanel
        __ctrl = New Telerik.Web.UI.RadAjaxPanel
        Me.BaseColorPalettePanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "BaseColorPalettePanel"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control439()
        ' The IParserAccessor cast exposes AddParsedSubObject, which appends children to the panel
        ' in call order. Moving a build-and-add pair moves that element in the rendered output.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadComboBox = Me.__BuildControlBaseColorPalette()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control461()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.RadColorPicker = Me.__BuildControlBasePalettePreview()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.LiteralControl = Me.__BuildControl__control462()
        __parser.AddParsedSubObject(__ctrl5)
        ' Registers the panel through __PageInspector_SetTraceData only after all five children
        ' are attached.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112947, 2950, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control463() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        ' Closes the table cell that holds the panel, emits a 10-pixel spacer cell and opens a
        ' top-aligned cell for the info icon and note that follow. These tags balance only
        ' together with the neighbouring literals, so editing one tag means editing its partner in
        ' another literal.
        __ctrl.Text = ControlChars.NewLine & "                                        </td>" & ControlChars.NewLine & "                                                <td style=""vertical-align: top; width: 10px;""></td>" & ControlChars.NewLine & "                                                <td style=""vertical-align: top;"">" & ControlChars.NewLine & "                                                     "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115897, 286, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage11() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = New System.Web.UI.WebControls.Image
        ' The Image is stored in Image11 before configuration, like the other named controls.
        Me.Image11 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Image11"
        ' The ~ prefix is resolved against the application root when the page renders, so the path
        ' still works wherever the page sits in the site.
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        ' AbsBottom aligns the icon's bottom with the lowest point of the text line, keeping it
        ' level with the default-color note that follows.
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 116183, 100, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control464() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        ' Writes the note naming #0080af as the default color, then closes the cell, row, table,
        ' fieldset and outer cell of the base color section. It adds a 10-pixel spacer cell and
        ' opens a 360 by 330 pixel fieldset titled Page Background Color, with its intro text, an
        ' inner table and a bold "Color Palette" label. The color value here is display text only;
        ' nothing in this file assigns it to BasePalettePreview.
        __ctrl.Text = "&nbsp;Default color is #0080af." & ControlChars.NewLine & "                                                </td>" & ControlChars.NewLine & "                                            </tr>" & ControlChars.NewLine & "                                        </table>" & ControlChars.NewLine & "                                    </fieldset>" & ControlChars.NewLine & "                                </td>" & ControlChars.NewLine & "                                <td style=""vertical-align: top; width: 10px""></td>" & ControlChars.NewLine & "                                <td style=""vertical-align: top;"">" & ControlChars.NewLine & "                                    <fieldset style=""width: 360px; height: 330px;"">" & ControlChars.NewLine & "                                    <legend class=""title"">Page Background Color</legend>" & ControlChars.NewLine & "                                        Please select the Page Background Color to use throughout Passwordstate.<br /><br />" & ControlChars.NewLine & "                                        <table style=""border: 0px;"">" & ControlChars.NewLine & "                                            <tr>" & ControlChars.NewLine & "                                                <td style=""vertical-align: top;"">" & ControlChars.NewLine & "                                                <strong>Color Palette</strong>" & ControlChars.NewLine & "                                                "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 116283, 1060, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control465() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        ' Only a newline and indentation, placed after the "Color Palette" label markup.
        __ctrl.Text = ControlChars.NewLine & "                                                    "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 117413, 54, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' First item of a second run of palette items, starting with "Apex". As in the first list,
    ''' Text and Value carry the same string.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control467() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Apex"
        __ctrl.Value = "Apex"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 117720, 52, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Text and Value are both "Aspect"; a new item is created on every call.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control468() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Aspect"
        __ctrl.Value = "Aspect"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 117830, 56, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Text and Value are both "Civic".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control469() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Civic"
        __ctrl.Value = "Civic"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 117944, 54, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Text and Value are both "Concourse", the longest name in this run.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control470() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Concourse"
        __ctrl.Value = "Concourse"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 118056, 62, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Text and Value are both "Equity".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control471() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Equity"
        __ctrl.Value = "Equity"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 118176, 56, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Text and Value are both "Flow".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control472() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Flow"
        __ctrl.Value = "Flow"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 118290, 52, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Text and Value are both "Foundry".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control473() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Foundry"
        __ctrl.Value = "Foundry"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 118400, 58, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same strings as control448, but a separate object. Each builder call creates a new
    ''' RadComboBoxItem, so the two runs of items share no instances.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control474() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Median"
        __ctrl.Value = "Median"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 118516, 56, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' "Metro" again, a separate instance from control449's item.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control475() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Metro"
        __ctrl.Value = "Metro"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 118630, 54, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' "Module", a separate instance from control450's item.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control476() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Module"
        __ctrl.Value = "Module"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 118742, 56, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' "Office", a separate instance from control451's item.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control477() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Office"
        __ctrl.Value = "Office"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 118856, 56, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' "Opulent", a separate instance from control452's item.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control478() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Opulent"
        __ctrl.Value = "Opulent"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 118970, 58, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' "Oriel", a separate instance from control453's item.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control479() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Oriel"
        __ctrl.Value = "Oriel"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119086, 54, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' "Origin", a separate instance from control454's item.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control480() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Origin"
        __ctrl.Value = "Origin"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119198, 56, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' "Paper", a separate instance from control455's item, and the last item builder in this file.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control481() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Paper"
        __ctrl.Value = "Paper"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 119312, 54, False})
        Return __ctrl
    End Function

End Class
End Namespace
