' Builds part of an admin settings page's control tree: the hidden HP_Length panel with three
' length thresholds and their "Hide in" boxes, the RadPageView tab page that holds the
' password-option controls, and the start of the password-reset tab with its Active Directory
' settings. Each builder creates one control, stores it in the page field of the same name where
' there is one, applies the page skin, sets its ID and size, passes it to
' __PageInspector_SetTraceData and returns it. Container builders call their child builders in a
' fixed order and add each result through IParserAccessor.AddParsedSubObject, so call order is
' render order. Literal chunks often open HTML tags that a later literal closes, so the markup is
' only well formed when every piece is added in that sequence.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Emits the markup that opens the three-column table, its header row and the first cell with
    ''' its "&lt;=" label. The table, row and cell are left open: __control1064 closes the cell and
    ''' __control1068 closes the table. This chunk must therefore be added to HP_Length before
    ''' LengthValue1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1062() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                            <table cellpadding=""0"" cellspacing = ""0"" border=""0"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""top"" style=""width: 110px; height: 15px;"">Length 1</td>" & vbCrLf &
            "                                    <td valign=""top"" style=""width: 110px; height: 15px;"">Length 2</td>" & vbCrLf &
            "                                    <td valign=""top"" style=""width: 110px; height: 15px;"">Length 3</td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""top"">" & vbCrLf &
            "                                        <div style=""padding-left: 10px; padding-right: 15px; padding-top: 3px; float: left;""><=</div>" & vbCrLf &
            "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 215829, 741, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the first length box and assigns it to Me.LengthValue1 before configuring it, so
    ''' that field and the child added to HP_Length are the same instance. MaxLength 100 only limits
    ''' how many characters the browser accepts. Nothing here restricts the value to digits.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLengthValue1() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.LengthValue1 = __ctrl
        ' The skin is applied before ID, Width and Height are set, so those explicit values
        ' replace any the skin gives for the same properties.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LengthValue1"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        __ctrl.Height = New Unit(17.0R, UnitType.Pixel)
        ' The array holds the control, Nothing, two numbers and a Boolean. In this class the
        ' Boolean is True for every literal chunk and False for every server control.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 216570, 103, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Emits a line break and opens the "Hide in " div without closing it. HideIn1 is placed inside
    ''' that div, and __control1064 closes it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1063() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                                        <br />" & vbCrLf &
            "                                        <div style=""padding-top: 3px;"">" & vbCrLf &
            "                                            Hide in ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 216673, 175, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Uses the same 50 by 17 pixel size and 100-character limit as LengthValue1, so the two boxes
    ''' in the first cell match.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHideIn1() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.HideIn1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HideIn1"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        __ctrl.Height = New Unit(17.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 216848, 98, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the "Hide in" div and the first cell, then opens the second cell with the same
    ''' floated "&lt;=" label used in the first.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1064() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                                        </div>" & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                    <td valign=""top"">" & vbCrLf &
            "                                        <div style=""padding-left: 10px; padding-right: 15px; padding-top: 3px; float: left;""><=</div>" & vbCrLf &
            "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 216946, 323, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second length box, stored in Me.LengthValue2. Its limits and size are the same as the first
    ''' box's.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLengthValue2() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.LengthValue2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LengthValue2"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        __ctrl.Height = New Unit(17.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 217269, 103, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same markup as __control1063, but it is a separate LiteralControl instance that opens the
    ''' "Hide in" div of the second cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1065() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                                        <br />" & vbCrLf &
            "                                        <div style=""padding-top: 3px;"">" & vbCrLf &
            "                                            Hide in ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 217372, 175, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second "Hide in" box, stored in Me.HideIn2 and placed inside the div opened by
    ''' __control1065.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHideIn2() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.HideIn2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HideIn2"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        __ctrl.Height = New Unit(17.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 217547, 98, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the second cell and opens the third. Unlike the first two cells, its label is "&gt;="
    ''' rather than "&lt;=", so the third threshold is shown as a lower bound.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1066() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                                        </div>" & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                    <td valign=""top"">" & vbCrLf &
            "                                        <div style=""padding-left: 10px; padding-right: 15px; padding-top: 3px; float: left;"">>=</div>" & vbCrLf &
            "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 217645, 323, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Third length box, stored in Me.LengthValue3. It sits after the "&gt;=" label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLengthValue3() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.LengthValue3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LengthValue3"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        __ctrl.Height = New Unit(17.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 217968, 103, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens the "Hide in" div of the third cell, which __control1068 closes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1067() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                                        <br />" & vbCrLf &
            "                                        <div style=""padding-top: 3px;"">" & vbCrLf &
            "                                            Hide in ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 218071, 175, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Third "Hide in" box, stored in Me.HideIn3. It is the last server control inside the table.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHideIn3() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.HideIn3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HideIn3"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        __ctrl.Height = New Unit(17.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 218246, 98, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the last "Hide in" div, the third cell, the row and the table that __control1062
    ''' opened, which ends the markup nested inside HP_Length.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1068() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                                        </div>" & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 218344, 194, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the HP_Length div, stores it in Me.HP_Length, and fills it with thirteen children
    ''' that alternate literal markup and textboxes. No skin is applied to this div, unlike the
    ''' textboxes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHP_Length() As HtmlGenericControl
        Dim __ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.HP_Length = __ctrl
        __ctrl.ID = "HP_Length"
        ' The whole inline style goes in as one attribute string. Because it includes display:
        ' none, the div and all six boxes inside it render hidden until that style value is
        ' changed.
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px; padding-left: 7px; display: none;")
        Dim __parser As IParserAccessor = DirectCast(__ctrl, IParserAccessor)
        ' Children render in call order: 1062 opens the table and cell 1, then LengthValue1, then
        ' 1063 opens a div, then HideIn1, then 1064 moves on to cell 2, and so on until 1068
        ' closes the table. Swapping two calls would move a box into another cell or leave tags
        ' unbalanced.
        __parser.AddParsedSubObject(Me.__BuildControl__control1062())
        __parser.AddParsedSubObject(Me.__BuildControlLengthValue1())
        __parser.AddParsedSubObject(Me.__BuildControl__control1063())
        __parser.AddParsedSubObject(Me.__BuildControlHideIn1())
        __parser.AddParsedSubObject(Me.__BuildControl__control1064())
        __parser.AddParsedSubObject(Me.__BuildControlLengthValue2())
        __parser.AddParsedSubObject(Me.__BuildControl__control1065())
        __parser.AddParsedSubObject(Me.__BuildControlHideIn2())
        __parser.AddParsedSubObject(Me.__BuildControl__control1066())
        __parser.AddParsedSubObject(Me.__BuildControlLengthValue3())
        __parser.AddParsedSubObject(Me.__BuildControl__control1067())
        __parser.AddParsedSubObject(Me.__BuildControlHideIn3())
        __parser.AddParsedSubObject(Me.__BuildControl__control1068())
        ' Trace data for the container is recorded only after all thirteen children have been
        ' added.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 215734, 2810, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Emits a closing div. It is the last child added to PasswordOptionsPage, right after
    ''' HP_Length, so the div it closes must have been opened by an earlier child of that page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1069() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                    </div>" & vbCrLf &
            vbCrLf &
            "                 ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 218544, 49, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the password-options tab as a Telerik RadPageView and stores it in
    ''' Me.PasswordOptionsPage. Skin and ID are set through Control before children are added. It
    ''' then adds 43 children in a fixed order, alternating literal chunks with settings controls,
    ''' and ends with the three HP_ panels and the closing literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordOptionsPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.PasswordOptionsPage = __ctrl
        DirectCast(__ctrl, Control).ApplyStyleSheetSkin(Me)
        DirectCast(__ctrl, Control).ID = "PasswordOptionsPage"
        Dim __parser As IParserAccessor = DirectCast(__ctrl, IParserAccessor)
        ' Each builder is called exactly once here, and the order decides where its control
        ' appears on the tab. HP_SetTime, HP_Complexity and HP_Length follow
        ' HidePasswordsRadioButton, each after its own literal chunk.
        __parser.AddParsedSubObject(Me.__BuildControl__control989())
        __parser.AddParsedSubObject(Me.__BuildControlImage7())
        __parser.AddParsedSubObject(Me.__BuildControl__control990())
        __parser.AddParsedSubObject(Me.__BuildControlSyncLinkedPasswordDeleteStatus())
        __parser.AddParsedSubObject(Me.__BuildControl__control994())
        __parser.AddParsedSubObject(Me.__BuildControlEnableCompareScreen())
        __parser.AddParsedSubObject(Me.__BuildControl__control999())
        __parser.AddParsedSubObject(Me.__BuildControlCompareScreenPasswordVisibility())
        __parser.AddParsedSubObject(Me.__BuildControl__control1004())
        __parser.AddParsedSubObject(Me.__BuildControlPreventPersonalGenerator())
        __parser.AddParsedSubObject(Me.__BuildControl__control1008())
        __parser.AddParsedSubObject(Me.__BuildControlExpireNowViewAccess())
        __parser.AddParsedSubObject(Me.__BuildControl__control1012())
        __parser.AddParsedSubObject(Me.__BuildControlCheckManagedSettings())
        __parser.AddParsedSubObject(Me.__BuildControl__control1016())
        __parser.AddParsedSubObject(Me.__BuildControlDefaultPasswordGenerator())
        __parser.AddParsedSubObject(Me.__BuildControl__control1017())
        __parser.AddParsedSubObject(Me.__BuildControlPreventGeneratorChange())
        __parser.AddParsedSubObject(Me.__BuildControl__control1021())
        __parser.AddParsedSubObject(Me.__BuildControlDefaultPasswordGeneratorToolbar())
        __parser.AddParsedSubObject(Me.__BuildControl__control1022())
        __parser.AddParsedSubObject(Me.__BuildControlBadPasswordStrengthIndicator())
        __parser.AddParsedSubObject(Me.__BuildControl__control1030())
        __parser.AddParsedSubObject(Me.__BuildControlAutoClearClipboard())
        __parser.AddParsedSubObject(Me.__BuildControl__control1031())
        __parser.AddParsedSubObject(Me.__BuildControlPasswordMaskingLength())
        __parser.AddParsedSubObject(Me.__BuildControl__control1032())
        __parser.AddParsedSubObject(Me.__BuildControlHideFieldsRequestAccess())
        __parser.AddParsedSubObject(Me.__BuildControl__control1037())
        __parser.AddParsedSubObject(Me.__BuildControlImage5())
        __parser.AddParsedSubObject(Me.__BuildControl__control1038())
        __parser.AddParsedSubObject(Me.__BuildControlGuestCanCreatePasswords())
        __parser.AddParsedSubObject(Me.__BuildControl__control1042())
        __parser.AddParsedSubObject(Me.__BuildControlViewCanCreatePasswords())
        __parser.AddParsedSubObject(Me.__BuildControl__control1046())
        __parser.AddParsedSubObject(Me.__BuildControlHidePasswordsRadioButton())
        __parser.AddParsedSubObject(Me.__BuildControl__control1051())
        __parser.AddParsedSubObject(Me.__BuildControlHP_SetTime())
        __parser.AddParsedSubObject(Me.__BuildControl__control1054())
        __parser.AddParsedSubObject(Me.__BuildControlHP_Complexity())
        __parser.AddParsedSubObject(Me.__BuildControl__control1061())
        __parser.AddParsedSubObject(Me.__BuildControlHP_Length())
        __parser.AddParsedSubObject(Me.__BuildControl__control1069())
        ' Trace data for the tab page is recorded after its last child, __control1069, has been
        ' added.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 203298, 15317, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Emits HTML comments marking the end of the password-options tab and the start of the
    ''' password-reset tab. These markers appear in the page source but not on screen.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1070() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                <!-- End of Password Options Tab -->" & vbCrLf &
            "                " & vbCrLf &
            "                 <!-- Beginning of Password Reset Options Tab -->" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 218615, 157, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Emits the intro text for the reset tab and opens a padded div, a fieldset titled "Active
    ''' Directory Accounts" and an inner div. The fieldset and inner div stay open until
    ''' __control1080. The chunk ends with the bold question answered by ValidateADPasswordsInSync.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1071() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                    <div style=""padding: 10px;"">" & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    Please specify appropriate settings for resetting passwords in Active Directory, and also who is allowed to check/uncheck the 'Password Reset' option for Password Lists." & vbCrLf &
            "                    <br /><br />" & vbCrLf &
            vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Active Directory Accounts</legend>" & vbCrLf &
            "                             <div style=""padding: 10px;"">" & vbCrLf &
            "                            Specify various settings below for updating Active Directory passwords, and Password Reset Tasks." & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>When resetting passwords for Active Directory accounts, validate the passwords match before allowing a password to be changed:</strong>&nbsp;<br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 218831, 892, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The "Yes" item has the value "True" and is marked Selected, so Yes is the choice shown
    ''' unless something else changes the selection. "True" and "False" are in the form
    ''' Boolean.Parse accepts.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1073() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "True"
        __ctrl.Selected = True
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' The "No" item has the value "False" and is not preselected.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1074() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the collection it is given, adding Yes before No, so with a horizontal layout Yes
    ''' renders first on the left.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1072(ByVal __ctrl As ListItemCollection)
        __ctrl.Add(Me.__BuildControl__control1073())
        __ctrl.Add(Me.__BuildControl__control1074())
    End Sub

    ''' <summary>
    ''' Builds the horizontal Yes/No list for checking that AD passwords match and stores it in
    ''' Me.ValidateADPasswordsInSync. Its items come from __control1072 instead of being created
    ''' inline.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlValidateADPasswordsInSync() As RadioButtonList
        Dim __ctrl As RadioButtonList = New RadioButtonList()
        Me.ValidateADPasswordsInSync = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ValidateADPasswordsInSync"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' The Items collection is filled only after the skin, ID and layout are set. Yes stays the
        ' preselected value.
        Me.__BuildControl__control1072(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 219723, 322, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the first question with line breaks and emits the bold prompt answered by
    ''' AllowADActions.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1075() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf &
            vbCrLf &
            "                            <br />" & vbCrLf &
            vbCrLf &
            "                            <strong>Enable the Password List setting of 'Show Active Directory Actions for Passwords which are enabled for Reset':</strong>&nbsp;<br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 220045, 239, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' A separate "True"/"Yes" item, preselected, for AllowADActions. Each list gets its own
    ''' ListItem instances, so selecting in one list does not change the other.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1077() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "True"
        __ctrl.Selected = True
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' The "False"/"No" item for AllowADActions.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1078() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes then No to the AllowADActions item collection, in the same order as __control1072.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1076(ByVal __ctrl As ListItemCollection)
        __ctrl.Add(Me.__BuildControl__control1077())
        __ctrl.Add(Me.__BuildControl__control1078())
    End Sub

    ''' <summary>
    ''' Builds the horizontal Yes/No list for the Active Directory actions setting and stores it in
    ''' Me.AllowADActions. Its structure matches ValidateADPasswordsInSync.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAllowADActions() As RadioButtonList
        Dim __ctrl As RadioButtonList = New RadioButtonList()
        Me.AllowADActions = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowADActions"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control1076(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 220284, 311, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Emits the bold prompt for the delay between an AD password update and the dependent Password
    ''' Reset Tasks. The following textbox sits right after it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1079() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf &
            vbCrLf &
            "                            <br />" & vbCrLf &
            "                                 " & vbCrLf &
            "                                  <strong>After an Active Directory account password is updated, wait for the following time period before starting any associated Password Reset Tasks (Dependencies):</strong>" & vbCrLf &
            "                                 <br />" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 220595, 359, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the delay box, stored in Me.DelayPasswordResetTasks. It is 100 pixels wide with no
    ''' height set, and its text is limited to 100 characters. The unit comes only from the "
    ''' second(s)" literal that follows, and nothing here restricts the value to a number.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDelayPasswordResetTasks() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.DelayPasswordResetTasks = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DelayPasswordResetTasks"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Unit(100.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 220954, 101, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Emits the " second(s)" unit and closes the inner div and the Active Directory fieldset that
    ''' __control1071 opened. It then opens a "Miscellaneous Settings" fieldset and inner div with
    ''' its first prompt, leaving both open for the children that follow.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1080() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(" second(s)" & vbCrLf &
            "                                 <br />                               " & vbCrLf &
            "                            </div>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            vbCrLf &
            "                    <br />" & vbCrLf &
            vbCrLf &
            "                         <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Miscellaneous Settings</legend>" & vbCrLf &
            "                             <div style=""padding: 10px;"">" & vbCrLf &
            "                                 <strong>Select which types of Password Lists are allowed to be configured to perform Password Resets:</strong>" & vbCrLf &
            "                                <br />" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 221055, 607, True})
        Return __ctrl
    End Function

End Class
End Namespace
