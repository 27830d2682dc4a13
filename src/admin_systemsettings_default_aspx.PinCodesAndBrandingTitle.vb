' Builds part of a system-settings page's control tree: the last two inputs of the authentication
' tab, the assembly of that tab's page view, and the start of the branding tab (build-number
' visibility, page title, label padding and title logo). Each builder creates one control, stores
' it in the matching page field, applies the page's stylesheet skin and sets fixed properties.
' Container builders call child builders in sequence and attach each result through
' IParserAccessor.AddParsedSubObject, so call order is render order. Literal controls carry raw
' HTML fragments that open tags in one literal and close them in a later one, so the markup only
' nests correctly while that sequence is kept. Builders other than the three list-item ones also
' pass the new control and fixed values to __PageInspector_SetTraceData before returning it.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Emits the static label markup that sits between the pin-code length box and the expiry box
    ''' on the authentication tab. The trailing line break and spaces only indent the rendered
    ''' source for the text box that follows.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control406() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                        <br /><br />" & vbCrLf &
            "                        <strong>Pin Code Expires in Minutes(s)</strong>&nbsp;:&nbsp;" & vbCrLf &
            "                        ")
        ' The last flag in this array is True for every literal builder in this file and False for
        ' every builder of a named control.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103243, 150, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the pin-code expiry input, counted in minutes by its label. Text is set to an empty
    ''' string, unlike the minimum-length box further down, which starts at "4".
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControlTempPinCodeExpires() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        ' The field is assigned before any property is set, so the page's TempPinCodeExpires
        ' member refers to the same instance that AuthenticationPage later adds as a child. Code
        ' reading its Text sees the posted value.
        Me.TempPinCodeExpires = __ctrl
        ' The skin is applied before the explicit settings below, so the ID, MaxLength, Width and
        ' Text set afterwards override any matching values from the page's stylesheet theme.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "TempPinCodeExpires"
        ' MaxLength renders as the input's maxlength attribute, which caps typed input at 100
        ' characters in the browser. The value still arrives as a string, so a figure such as 15
        ' minutes is posted as the text "15".
        __ctrl.MaxLength = 100
        ' Unit(70.0R, UnitType.Pixel) renders as a width of 70px, which is narrow for a field that
        ' accepts up to 100 characters.
        __ctrl.Width = New Unit(70.0R, UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103393, 103, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the expiry section's div and fieldset, then opens a new fieldset and div for the
    ''' minimum pin length setting. The div and fieldset opened here stay open through
    ''' ScramblePadMinPinLength and are closed by __BuildControl__control408, so these three
    ''' children must stay together and in this order.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control407() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                        <br />                   " & vbCrLf &
            vbCrLf &
            "                    </div>" & vbCrLf &
            vbCrLf &
            "                    </fieldset>" & vbCrLf &
            vbCrLf &
            "                        <br />" & vbCrLf &
            vbCrLf &
            "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
            "                    <legend class=""title"">ScramblePad Pin Length</legend>" & vbCrLf &
            "                        <div style=""padding: 10px;"">" & vbCrLf &
            "                            If you have chosen to use ScramblePad Authentication, please specify the minimum length of the Pin Number to be used." & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>Minimum ScramblePad Pin Length</strong>&nbsp;:&nbsp;" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103496, 659, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the minimum pin length input with the same 70px width and 100-character limit as the
    ''' expiry box.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControlScramblePadMinPinLength() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.ScramblePadMinPinLength = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ScramblePadMinPinLength"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(70.0R, UnitType.Pixel)
        ' Sets "4" as the shown default. A user who clears the box posts an empty string, which
        ' any numeric reading of this value has to cope with.
        __ctrl.Text = "4"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104155, 109, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the div and fieldset opened by __BuildControl__control407 and then one further
    ''' enclosing div. None of these end tags has a matching start tag inside this literal, so it
    ''' must stay the last child of AuthenticationPage.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control408() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                            <br />                   " & vbCrLf &
            vbCrLf &
            "                        </div>" & vbCrLf &
            vbCrLf &
            "                    </fieldset>" & vbCrLf &
            "                        " & vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104264, 196, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the authentication tab's page view by attaching 103 children. They alternate a
    ''' literal markup fragment with a settings control (combo box, radio list, text box or image
    ''' button), starting and ending with markup. Each named child's builder also stores it in a
    ''' page field, so after this runs those settings are reachable by name from page code.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControlAuthenticationPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        ' Assigned first so the AuthenticationPage member refers to this view even while its
        ' children are still being added.
        Me.AuthenticationPage = __ctrl
        ' The view is skinned before its ID and children are set, matching the order used for
        ' every web control in this file.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AuthenticationPage"
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control288()
        ' The view is cast to IParserAccessor once and the same reference is used for every child.
        ' Each AddParsedSubObject call appends one child after the previous one, so moving a call
        ' moves that setting on the rendered tab and can split an HTML container that one literal
        ' opens and a later one closes.
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlAuthenticationOption()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As LiteralControl = Me.__BuildControl__control312()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As RadioButtonList = Me.__BuildControlAutoPopManualUserID()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As LiteralControl = Me.__BuildControl__control316()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As RadioButtonList = Me.__BuildControlShowDomainsLoginScreens()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As LiteralControl = Me.__BuildControl__control320()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As RadioButtonList = Me.__BuildControlTwoStepADAuthentication()
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As LiteralControl = Me.__BuildControl__control324()
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As RadioButtonList = Me.__BuildControlAuthDisableADUserID()
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As LiteralControl = Me.__BuildControl__control328()
        __parser.AddParsedSubObject(__ctrl11)
        Dim __ctrl12 As RadioButtonList = Me.__BuildControlDisableFormsPasswordResets()
        __parser.AddParsedSubObject(__ctrl12)
        Dim __ctrl13 As LiteralControl = Me.__BuildControl__control332()
        __parser.AddParsedSubObject(__ctrl13)
        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlPasswordStrengthComboBox()
        __parser.AddParsedSubObject(__ctrl14)
        Dim __ctrl15 As LiteralControl = Me.__BuildControl__control333()
        __parser.AddParsedSubObject(__ctrl15)
        Dim __ctrl16 As TextBox = Me.__BuildControlBruteForceAttempts()
        __parser.AddParsedSubObject(__ctrl16)
        Dim __ctrl17 As LiteralControl = Me.__BuildControl__control334()
        __parser.AddParsedSubObject(__ctrl17)
        Dim __ctrl18 As TextBox = Me.__BuildControlPauseADLoginError()
        __parser.AddParsedSubObject(__ctrl18)
        Dim __ctrl19 As LiteralControl = Me.__BuildControl__control335()
        __parser.AddParsedSubObject(__ctrl19)
        Dim __ctrl20 As TextBox = Me.__BuildControlTOTPMaxClockDrift()
        __parser.AddParsedSubObject(__ctrl20)
        Dim __ctrl21 As LiteralControl = Me.__BuildControl__control336()
        __parser.AddParsedSubObject(__ctrl21)
        Dim __ctrl22 As TextBox = Me.__BuildControlTOTPDefaultTimeStep()
        __parser.AddParsedSubObject(__ctrl22)
        Dim __ctrl23 As LiteralControl = Me.__BuildControl__control337()
        __parser.AddParsedSubObject(__ctrl23)
        Dim __ctrl24 As TextBox = Me.__BuildControlHOTPLookAheadWindowSize()
        __parser.AddParsedSubObject(__ctrl24)
        Dim __ctrl25 As LiteralControl = Me.__BuildControl__control338()
        __parser.AddParsedSubObject(__ctrl25)
        Dim __ctrl26 As TextBox = Me.__BuildControlHOTPDefaultOTPDigits()
        __parser.AddParsedSubObject(__ctrl26)
        Dim __ctrl27 As LiteralControl = Me.__BuildControl__control339()
        __parser.AddParsedSubObject(__ctrl27)
        Dim __ctrl28 As RadioButtonList = Me.__BuildControlSAMLNameID()
        __parser.AddParsedSubObject(__ctrl28)
        Dim __ctrl29 As LiteralControl = Me.__BuildControl__control344()
        __parser.AddParsedSubObject(__ctrl29)
        Dim __ctrl30 As TextBox = Me.__BuildControlSAMLCertificate()
        __parser.AddParsedSubObject(__ctrl30)
        Dim __ctrl31 As LiteralControl = Me.__BuildControl__control345()
        __parser.AddParsedSubObject(__ctrl31)
        Dim __ctrl32 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlSAMLCertType()
        __parser.AddParsedSubObject(__ctrl32)
        Dim __ctrl33 As LiteralControl = Me.__BuildControl__control349()
        __parser.AddParsedSubObject(__ctrl33)
        Dim __ctrl34 As TextBox = Me.__BuildControlSAMLIDPTargetURL()
        __parser.AddParsedSubObject(__ctrl34)
        Dim __ctrl35 As LiteralControl = Me.__BuildControl__control350()
        __parser.AddParsedSubObject(__ctrl35)
        Dim __ctrl36 As TextBox = Me.__BuildControlSAMLIDPIssuerURL()
        __parser.AddParsedSubObject(__ctrl36)
        Dim __ctrl37 As LiteralControl = Me.__BuildControl__control351()
        __parser.AddParsedSubObject(__ctrl37)
        Dim __ctrl38 As TextBox = Me.__BuildControlSAMLAudienceRestriction()
        __parser.AddParsedSubObject(__ctrl38)
        Dim __ctrl39 As LiteralControl = Me.__BuildControl__control352()
        __parser.AddParsedSubObject(__ctrl39)
        Dim __ctrl40 As TextBox = Me.__BuildControlHASAMLCertificate()
        __parser.AddParsedSubObject(__ctrl40)
        Dim __ctrl41 As LiteralControl = Me.__BuildControl__control353()
        __parser.AddParsedSubObject(__ctrl41)
        Dim __ctrl42 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlHASAMLCertType()
        __parser.AddParsedSubObject(__ctrl42)
        Dim __ctrl43 As LiteralControl = Me.__BuildControl__control357()
        __parser.AddParsedSubObject(__ctrl43)
        Dim __ctrl44 As TextBox = Me.__BuildControlHASAMLIDPTargetURL()
        __parser.AddParsedSubObject(__ctrl44)
        Dim __ctrl45 As LiteralControl = Me.__BuildControl__control358()
        __parser.AddParsedSubObject(__ctrl45)
        Dim __ctrl46 As TextBox = Me.__BuildControlHASAMLIDPIssuerURL()
        __parser.AddParsedSubObject(__ctrl46)
        Dim __ctrl47 As LiteralControl = Me.__BuildControl__control359()
        __parser.AddParsedSubObject(__ctrl47)
        Dim __ctrl48 As TextBox = Me.__BuildControlHASAMLAudienceRestriction()
        __parser.AddParsedSubObject(__ctrl48)
        Dim __ctrl49 As LiteralControl = Me.__BuildControl__control360()
        __parser.AddParsedSubObject(__ctrl49)
        Dim __ctrl50 As TextBox = Me.__BuildControlMobileSAMLCertificate()
        __parser.AddParsedSubObject(__ctrl50)
        Dim __ctrl51 As LiteralControl = Me.__BuildControl__control361()
        __parser.AddParsedSubObject(__ctrl51)
        Dim __ctrl52 As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlMobileSAMLCertType()
        __parser.AddParsedSubObject(__ctrl52)
        Dim __ctrl53 As LiteralControl = Me.__BuildControl__control365()
        __parser.AddParsedSubObject(__ctrl53)
        Dim __ctrl54 As TextBox = Me.__BuildControlMobileSAMLIDPTargetURL()
        __parser.AddParsedSubObject(__ctrl54)
        Dim __ctrl55 As LiteralControl = Me.__BuildControl__control366()
        __parser.AddParsedSubObject(__ctrl55)
        Dim __ctrl56 As TextBox = Me.__BuildControlMobileSAMLIDPIssuerURL()
        __parser.AddParsedSubObject(__ctrl56)
        Dim __ctrl57 As LiteralControl = Me.__BuildControl__control367()
        __parser.AddParsedSubObject(__ctrl57)
        Dim __ctrl58 As TextBox = Me.__BuildControlMobileSAMLAudienceRestriction()
        __parser.AddParsedSubObject(__ctrl58)
        Dim __ctrl59 As LiteralControl = Me.__BuildControl__control368()
        __parser.AddParsedSubObject(__ctrl59)
        Dim __ctrl60 As TextBox = Me.__BuildControlRADIUSServerIP()
        __parser.AddParsedSubObject(__ctrl60)
        Dim __ctrl61 As LiteralControl = Me.__BuildControl__control369()
        __parser.AddParsedSubObject(__ctrl61)
        Dim __ctrl62 As TextBox = Me.__BuildControlRADIUSServerPort()
        __parser.AddParsedSubObject(__ctrl62)
        Dim __ctrl63 As LiteralControl = Me.__BuildControl__control370()
        __parser.AddParsedSubObject(__ctrl63)
        Dim __ctrl64 As TextBox = Me.__BuildControlRADIUSSecret()
        __parser.AddParsedSubObject(__ctrl64)
        Dim __ctrl65 As LiteralControl = Me.__BuildControl__control371()
        __parser.AddParsedSubObject(__ctrl65)
        Dim __ctrl66 As TextBox = Me.__BuildControlRADIUSRetries()
        __parser.AddParsedSubObject(__ctrl66)
        Dim __ctrl67 As LiteralControl = Me.__BuildControl__control372()
        __parser.AddParsedSubObject(__ctrl67)
        Dim __ctrl68 As TextBox = Me.__BuildControlRADIUSSendTimeout()
        __parser.AddParsedSubObject(__ctrl68)
        Dim __ctrl69 As LiteralControl = Me.__BuildControl__control373()
        __parser.AddParsedSubObject(__ctrl69)
        Dim __ctrl70 As TextBox = Me.__BuildControlRADIUSReceiveTimeout()
        __parser.AddParsedSubObject(__ctrl70)
        Dim __ctrl71 As LiteralControl = Me.__BuildControl__control374()
        __parser.AddParsedSubObject(__ctrl71)
        Dim __ctrl72 As TextBox = Me.__BuildControlRADIUSTTL()
        __parser.AddParsedSubObject(__ctrl72)
        Dim __ctrl73 As LiteralControl = Me.__BuildControl__control375()
        __parser.AddParsedSubObject(__ctrl73)
        Dim __ctrl74 As RadioButtonList = Me.__BuildControlRADIUSUsernameReadOnly()
        __parser.AddParsedSubObject(__ctrl74)
        Dim __ctrl75 As LiteralControl = Me.__BuildControl__control379()
        __parser.AddParsedSubObject(__ctrl75)
        Dim __ctrl76 As TextBox = Me.__BuildControlAuthAnvilURL()
        __parser.AddParsedSubObject(__ctrl76)
        Dim __ctrl77 As LiteralControl = Me.__BuildControl__control380()
        __parser.AddParsedSubObject(__ctrl77)
        Dim __ctrl78 As TextBox = Me.__BuildControlAuthAnvilSiteID()
        __parser.AddParsedSubObject(__ctrl78)
        Dim __ctrl79 As LiteralControl = Me.__BuildControl__control381()
        __parser.AddParsedSubObject(__ctrl79)
        Dim __ctrl80 As RadioButtonList = Me.__BuildControlAuthAnvilUsernameAutoPop()
        __parser.AddParsedSubObject(__ctrl80)
        Dim __ctrl81 As LiteralControl = Me.__BuildControl__control385()
        __parser.AddParsedSubObject(__ctrl81)
        Dim __ctrl82 As RadioButtonList = Me.__BuildControlAuthAnvilUsernameReadOnly()
        __parser.AddParsedSubObject(__ctrl82)
        Dim __ctrl83 As LiteralControl = Me.__BuildControl__control389()
        __parser.AddParsedSubObject(__ctrl83)
        Dim __ctrl84 As TextBox = Me.__BuildControlDuoIntegrationKey()
        __parser.AddParsedSubObject(__ctrl84)
        Dim __ctrl85 As LiteralControl = Me.__BuildControl__control390()
        __parser.AddParsedSubObject(__ctrl85)
        Dim __ctrl86 As TextBox = Me.__BuildControlDuoSecretKey()
        __parser.AddParsedSubObject(__ctrl86)
        Dim __ctrl87 As LiteralControl = Me.__BuildControl__control391()
        __parser.AddParsedSubObject(__ctrl87)
        Dim __ctrl88 As ImageButton = Me.__BuildControlToggleDuoSecretKeyButton()
        __parser.AddParsedSubObject(__ctrl88)
        Dim __ctrl89 As LiteralControl = Me.__BuildControl__control392()
        __parser.AddParsedSubObject(__ctrl89)
        Dim __ctrl90 As TextBox = Me.__BuildControlDuoAPIHostName()
        __parser.AddParsedSubObject(__ctrl90)
        Dim __ctrl91 As LiteralControl = Me.__BuildControl__control393()
        __parser.AddParsedSubObject(__ctrl91)
        Dim __ctrl92 As RadioButtonList = Me.__BuildControlDuoUsernameReadOnly()
        __parser.AddParsedSubObject(__ctrl92)
        Dim __ctrl93 As LiteralControl = Me.__BuildControl__control397()
        __parser.AddParsedSubObject(__ctrl93)
        Dim __ctrl94 As RadioButtonList = Me.__BuildControlSafeNetUsernameAutoPop()
        __parser.AddParsedSubObject(__ctrl94)
        Dim __ctrl95 As LiteralControl = Me.__BuildControl__control401()
        __parser.AddParsedSubObject(__ctrl95)
        Dim __ctrl96 As RadioButtonList = Me.__BuildControlSafeNetUsernameReadOnly()
        __parser.AddParsedSubObject(__ctrl96)
        Dim __ctrl97 As LiteralControl = Me.__BuildControl__control405()
        __parser.AddParsedSubObject(__ctrl97)
        ' The pin-code length box, expiry label, expiry box, minimum-length markup, minimum-length
        ' box and closing markup form the tail of the tab. They are the six children built just
        ' above this point and below in this file.
        Dim __ctrl98 As TextBox = Me.__BuildControlTempPinCodeLength()
        __parser.AddParsedSubObject(__ctrl98)
        Dim __ctrl99 As LiteralControl = Me.__BuildControl__control406()
        __parser.AddParsedSubObject(__ctrl99)
        Dim __ctrl100 As TextBox = Me.__BuildControlTempPinCodeExpires()
        __parser.AddParsedSubObject(__ctrl100)
        Dim __ctrl101 As LiteralControl = Me.__BuildControl__control407()
        __parser.AddParsedSubObject(__ctrl101)
        Dim __ctrl102 As TextBox = Me.__BuildControlScramblePadMinPinLength()
        __parser.AddParsedSubObject(__ctrl102)
        ' Last child added: the closing markup for the minimum-length section and the tab's
        ' enclosing div.
        Dim __ctrl103 As LiteralControl = Me.__BuildControl__control408()
        __parser.AddParsedSubObject(__ctrl103)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 71098, 33384, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Emits only HTML comments marking the end of the authentication tab and the start of the
    ''' branding tab. It produces markup and no input controls.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control409() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                <!-- End of Authentication Options Tab -->" & vbCrLf &
            vbCrLf &
            "                <!-- Beginning of Branding Tab -->" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104482, 132, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the branding section's padding div and a fieldset for build-number visibility, leaving
    ''' both open for ShowBuilNoToAllUsers. The fieldset is closed by the first end tag in
    ''' __BuildControl__control414, while the div stays open through the following sections.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control410() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                    <div style=""padding: 10px;"">" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                        You can specify your Custom Logos and Page Titles for your site." & vbCrLf &
            "                        <br /><br />" & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                        <legend class=""title"">Show Passwordstate Build Number</legend>" & vbCrLf &
            vbCrLf &
            "                           <strong>Show the Build Number at the top of the screen to:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104668, 524, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' First option, with the string value "True" and preselected. If nothing else changes the
    ''' selection, the list renders "All Users" checked and posts "True".
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control412() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "True"
        __ctrl.Selected = True
        __ctrl.Text = "All Users"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second option, with the string value "False". It has no Selected flag, so the list starts
    ''' with exactly one item checked.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control413() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "Only Security Administrators"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the radio list's existing item collection in place rather than returning a new one. It
    ''' adds "True" before "False", so with horizontal layout "All Users" shows on the left.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Sub __BuildControl__control411(ByVal __ctrl As ListItemCollection)
        Dim __ctrl1 As ListItem = Me.__BuildControl__control412()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As ListItem = Me.__BuildControl__control413()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Build-number visibility choice. A reader of ShowBuilNoToAllUsers.SelectedValue gets a
    ''' string, for example "False" when "Only Security Administrators" is chosen, not a Boolean.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControlShowBuilNoToAllUsers() As RadioButtonList
        Dim __ctrl As RadioButtonList = New RadioButtonList()
        Me.ShowBuilNoToAllUsers = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ShowBuilNoToAllUsers"
        ' Horizontal layout puts both options on one line in the order they were added.
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' The items are added through the list's own Items collection after the skin and layout
        ' are set, so the preselected "True" item is already in place when the list is returned.
        Me.__BuildControl__control411(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105192, 353, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the build-number fieldset and opens a fieldset holding a table for the title
    ''' settings. The first cell's td is left open so PageTitle renders inside it, right after the
    ''' "Page Title Text:" label.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control414() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                            <br />" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                        <br />" & vbCrLf &
            vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                        <legend class=""title"">Main Page Title and Logo</legend>" & vbCrLf &
            vbCrLf &
            "                            <table style=""padding: 0px; border: 0px;"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td style=""vertical-align: top; width: 450px;"">" & vbCrLf &
            "                                         Please specify the main Page Title and Logo for the site.<br /><br />" & vbCrLf &
            "                                         <strong>Page Title Text:</strong> ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105545, 632, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Page title input, 300px wide with a 100-character typing limit. Text is never set, so it
    ''' starts empty.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControlPageTitle() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.PageTitle = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PageTitle"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106177, 87, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the title cell, adds a 25px spacer cell and opens a third cell for the label padding
    ''' prompt. That cell stays open so HeaderColumnPadding renders inside it.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control415() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                    <td style=""vertical-align: top; width: 25px;"">&nbsp;</td>" & vbCrLf &
            "                                    <td style=""vertical-align: top;"">" & vbCrLf &
            "                                        Provide the following bottom padding for any notification labels positioned to the right of the logo.<br /><br />" & vbCrLf &
            "                                        <strong>Label Bottom Padding:</strong> ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106264, 445, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Takes the same 300px width and 100-character limit as PageTitle although it holds a padding
    ''' amount. The value is plain text, so any number or unit format depends on the code that reads
    ''' it.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControlHeaderColumnPadding() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.HeaderColumnPadding = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HeaderColumnPadding"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106709, 97, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the third cell, the row and the table opened by the two preceding literals, then adds
    ''' spacing before the logo caption.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control416() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            "                           " & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106806, 221, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Provides the "Title Logo" text that TitleLabel absorbs as its caption. It is not added to
    ''' the page as a separate control.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control417() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl("Title Logo")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 107086, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption label for the logo section, styled through the "title" CSS class.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControlTitleLabel() As Label
        Dim __ctrl As Label = New Label()
        Me.TitleLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "TitleLabel"
        __ctrl.CssClass = "title"
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control417()
        ' A Label that has no child controls yet takes a parsed LiteralControl as its Text instead
        ' of adding it as a child. After this call, TitleLabel.Text reads "Title Logo".
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 107027, 81, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Gives the size and format hint shown after the caption, for example a 208 by 24 pixel .png
    ''' file.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control418() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(" (Recommended size = 208W x 24H, and either .png .gif or .jpg format)" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 107108, 99, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Contains only a line break and indentation placed between the size hint and the logo image.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control419() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 107323, 34, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Image element for the current title logo. ApplyStyleSheetSkin is not called here, unlike for
    ''' the web controls in this file, so the image carries only the attributes set below.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControlPasswordstateLogo() As HtmlImage
        Dim __ctrl As HtmlImage = New HtmlImage()
        Me.PasswordstateLogo = __ctrl
        __ctrl.ID = "PasswordstateLogo"
        ' Src starts empty, so a path has to be assigned before rendering for any logo to appear.
        __ctrl.Src = ""
        __ctrl.Alt = "Passwordstate Home Page"
        ' Border 0 renders a zero-width border attribute, so an image used as a link shows no
        ' frame.
        __ctrl.Border = 0
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 107357, 93, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Contains only whitespace after the logo image and closes no tags, so the fieldset opened by
    ''' __BuildControl__control414 and the branding div are still open after this builder.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Private Function __BuildControl__control420() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 107450, 30, True})
        Return __ctrl
    End Function
End Class
End Namespace
