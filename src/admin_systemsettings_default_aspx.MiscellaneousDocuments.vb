' Builds the control tree for the miscellaneous settings tab of the system settings page. Each
' setting is a literal HTML label followed by an input: a Yes/No RadioButtonList, a TextBox, or a
' Telerik RadComboBox of size limits. Every input builder stores its new control in a page field
' before configuring it, so the inherited page class can read and set values through those fields.
' The builders for the Yes/No lists and the combo box fill item collections through helper
' methods. __BuildControlMiscellaneousPage then calls the builders in a fixed order and appends
' each result to a RadPageView, and that order is the order in which the tab renders.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the radio list for showing icons beside URL fields. It assigns the page field,
    ''' applies the skin, sets the ID and horizontal layout, and gets its items from
    ''' __BuildControl__control643 through the list's Items collection.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlShowIconForURLFields() As RadioButtonList
        Dim __ctrl As RadioButtonList = New RadioButtonList()
        ' The field is set before anything else so the page class can reach this exact instance
        ' once the tree is built, for example to read SelectedValue on postback.
        Me.ShowIconForURLFields = __ctrl
        ' ApplyStyleSheetSkin runs before the explicit property assignments, so the ID and
        ' RepeatDirection set below win over any value the theme's stylesheet skin supplies.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ShowIconForURLFields"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control643(__ctrl.Items)
        ' Each builder passes __PageInspector_SetTraceData an array holding the control, Nothing,
        ' two numbers and a flag. The flag is False for input controls like this one and True for
        ' the literal label builders.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153084, 300, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Produces the bold label and line breaks that come before the document upload option. The
    ''' string is written to the response as raw HTML, so tags in it must stay well formed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control646() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />     " & vbCrLf & vbCrLf & "                    <strong>Allow documents to be uploaded into Passwordstate:</strong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153384, 160, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The Value strings "True" and "False" are what the list posts back. Boolean.Parse accepts
    ''' both, while the Text "Yes" and "No" is only what the user sees.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control648() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control649() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes before No, so Yes sits at index 0 and appears first in the horizontal row.
    ''' Reordering these calls changes the visible order and every index-based selection.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control647(ByVal __ctrl As ListItemCollection)
        Dim __ctrl1 As ListItem = Me.__BuildControl__control648()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As ListItem = Me.__BuildControl__control649()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the radio list that turns document uploads on or off, using the same steps as the
    ''' other Yes/No lists: field, skin, ID, layout, then items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAllowDocuments() As RadioButtonList
        Dim __ctrl As RadioButtonList = New RadioButtonList()
        Me.AllowDocuments = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowDocuments"
        ' Horizontal repeat direction puts the two options side by side on one line under the
        ' label instead of stacking them.
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control647(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153544, 271, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label for restricting handshake approvers to list administrators. Like every label literal,
    ''' it starts with blank lines and breaks that separate it from the previous setting.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control650() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                            " & vbCrLf & "                    <strong>For Handshake Approval to Password Lists and Passwords, only show Administrators on the Password List when selecting the approvers:</strong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153815, 264, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Each radio list gets its own new ListItem objects rather than sharing instances. A ListItem
    ''' carries its own Selected flag, so shared items would tie the selection of two lists
    ''' together.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control652() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control653() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the handshake list, Yes then No, so "True" is at index 0 and "False" at index 1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control651(ByVal __ctrl As ListItemCollection)
        Dim __ctrl1 As ListItem = Me.__BuildControl__control652()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As ListItem = Me.__BuildControl__control653()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the radio list for the handshake approver restriction and exposes it through the
    ''' HandshakeListAdminsOnly field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHandshakeListAdminsOnly() As RadioButtonList
        Dim __ctrl As RadioButtonList = New RadioButtonList()
        Me.HandshakeListAdminsOnly = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HandshakeListAdminsOnly"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control651(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154079, 280, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label for the discovery job history purge setting, which takes a number of days typed into
    ''' the text box that follows.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control654() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Purge Discovery Job History older that (x) days :</strong>&nbsp;<br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154359, 160, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the text box for the number of days of discovery job history to keep before purging.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPurgeDiscoveryHistory() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.PurgeDiscoveryHistory = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PurgeDiscoveryHistory"
        ' MaxLength 2 renders a maxlength attribute, so the browser accepts at most two
        ' characters. "90" can be typed, but a third digit as in "120" is refused at input time.
        __ctrl.MaxLength = 2
        ' Sets a fixed pixel width so the box lines up with the other inputs on the tab.
        __ctrl.Width = New Unit(130.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154519, 97, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label for the document size limit combo box that follows. It begins with a line break and
    ''' whitespace, so the break tags carry the visible spacing.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control655() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                           " & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                     <strong>Limit the size of documents which can be uploaded to:</strong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154616, 202, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' First combo item. Its Value "0" stands for no size limit, unlike the later items, whose
    ''' values are megabyte counts.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control657() As RadComboBoxItem
        Dim __ctrl As RadComboBoxItem = New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "No Restrictions"
        __ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154992, 60, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The size items keep a display text with a decimal and unit, while Value holds only the whole
    ''' number. Choosing "1.0 MB" posts "1".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control658() As RadComboBoxItem
        Dim __ctrl As RadComboBoxItem = New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "1.0 MB"
        __ctrl.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 155082, 51, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control659() As RadComboBoxItem
        Dim __ctrl As RadComboBoxItem = New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Same pattern: the text "2.0 MB" posts the value "2".
        __ctrl.Text = "2.0 MB"
        __ctrl.Value = "2"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 155163, 51, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control660() As RadComboBoxItem
        Dim __ctrl As RadComboBoxItem = New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "3.0 MB"
        __ctrl.Value = "3"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 155244, 51, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control661() As RadComboBoxItem
        Dim __ctrl As RadComboBoxItem = New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "5.0 MB"
        __ctrl.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 155325, 51, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control662() As RadComboBoxItem
        Dim __ctrl As RadComboBoxItem = New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Values grow to two digits here. "10.0 MB" posts "10", so code reading the value must
        ' parse it as a number, not compare its length or text.
        __ctrl.Text = "10.0 MB"
        __ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 155406, 53, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control663() As RadComboBoxItem
        Dim __ctrl As RadComboBoxItem = New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "20.0 MB"
        __ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 155489, 53, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control664() As RadComboBoxItem
        Dim __ctrl As RadComboBoxItem = New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "25.0 MB"
        __ctrl.Value = "25"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 155572, 53, False})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control665() As RadComboBoxItem
        Dim __ctrl As RadComboBoxItem = New RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Largest offered limit. Selecting "50.0 MB" posts "50".
        __ctrl.Text = "50.0 MB"
        __ctrl.Value = "50"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 155655, 53, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the nine size items in ascending order, with "No Restrictions" (value "0") at index 0
    ''' and "50.0 MB" (value "50") last. The dropdown shows them in exactly this order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control656(ByVal __ctrl As RadComboBoxItemCollection)
        Dim __ctrl1 As RadComboBoxItem = Me.__BuildControl__control657()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As RadComboBoxItem = Me.__BuildControl__control658()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As RadComboBoxItem = Me.__BuildControl__control659()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As RadComboBoxItem = Me.__BuildControl__control660()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As RadComboBoxItem = Me.__BuildControl__control661()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As RadComboBoxItem = Me.__BuildControl__control662()
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As RadComboBoxItem = Me.__BuildControl__control663()
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As RadComboBoxItem = Me.__BuildControl__control664()
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As RadComboBoxItem = Me.__BuildControl__control665()
        __ctrl.Add(__ctrl9)
    End Sub

    ''' <summary>
    ''' Builds the Telerik combo box for the document size limit. It assigns the MaxDocumentSize
    ''' field and then sets skin, width, style and items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMaxDocumentSize() As RadComboBox
        Dim __ctrl As RadComboBox = New RadComboBox()
        Me.MaxDocumentSize = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MaxDocumentSize"
        ' "Metro" names a Telerik visual skin. It is a separate mechanism from the ASP.NET
        ' stylesheet skin applied just above.
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Unit(225.0R, UnitType.Pixel)
        ' Setting "style" through IAttributeAccessor writes the text straight into the rendered
        ' attribute, adding 10 pixels of space above the box.
        DirectCast(__ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' Items are added last, after ID and appearance are set, through the combo box's own
        ' RadComboBoxItemCollection.
        Me.__BuildControl__control656(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154818, 968, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label telling the user to enter allowed extensions as a comma-separated list with no dots,
    ''' for example docx,pdf,xlsx.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control666() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Restrict uploading of documents to the following extensions only (comma separate like docx,pdf,xlsx) :</strong>&nbsp;<br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 155786, 213, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the text box for allowed upload extensions, exposed through the AllowedDocumentTypes
    ''' field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAllowedDocumentTypes() As TextBox
        Dim __ctrl As TextBox = New TextBox()
        Me.AllowedDocumentTypes = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowedDocumentTypes"
        ' The browser limits input to 200 characters. The sample "docx,pdf,xlsx" uses 13 of them,
        ' leaving room for many more extensions.
        __ctrl.MaxLength = 200
        ' Wider than the purge box at 600 pixels, because this field holds a list rather than a
        ' short number.
        __ctrl.Width = New Unit(600.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 155999, 98, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label for turning off the popup guided tour for new accounts. The tour stays reachable from
    ''' the Help menu either way.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control667() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                           " & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & "                    <strong>Disable the popup Guided Tour for new user accounts (this is still available under the Help menu):</strong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 156097, 246, True})
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control669() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control670() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the guided tour list, Yes then No, so "True" (disable the tour) is at index 0.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control668(ByVal __ctrl As ListItemCollection)
        Dim __ctrl1 As ListItem = Me.__BuildControl__control669()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As ListItem = Me.__BuildControl__control670()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the radio list for the guided tour setting and exposes it through the
    ''' DisableGuidedTour field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDisableGuidedTour() As RadioButtonList
        Dim __ctrl As RadioButtonList = New RadioButtonList()
        Me.DisableGuidedTour = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DisableGuidedTour"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control668(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 156343, 274, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Label for choosing which user roles may see the stored email address list on the Permalink
    ''' screens.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control671() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(" " & vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                                          " & vbCrLf & "                    <strong>On the Permalink screens, allow the following types of user roles to see the list of email address stored in Passwordstate:</strong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 156617, 271, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' "All Users" is paired with Value "False". Unlike the Yes/No lists, the first option here
    ''' posts "False", not "True".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control673() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "All Users"
        Return __ctrl
    End Function

    ''' <summary>
    ''' "Just Security Administrators" posts "True", so reading the selection as a Boolean gives
    ''' True when only security administrators may see the list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control674() As ListItem
        Dim __ctrl As ListItem = New ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Just Security Administrators"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds "All Users" first, so index 0 holds "False" and index 1 holds "True". This is the
    ''' reverse of the value order in the Yes/No lists.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control672(ByVal __ctrl As ListItemCollection)
        Dim __ctrl1 As ListItem = Me.__BuildControl__control673()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As ListItem = Me.__BuildControl__control674()
        __ctrl.Add(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the radio list for the Permalink email visibility choice and exposes it through the
    ''' HideEmailsInPermalinks field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHideEmailsInPermalinks() As RadioButtonList
        Dim __ctrl As RadioButtonList = New RadioButtonList()
        Me.HideEmailsInPermalinks = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HideEmailsInPermalinks"
        __ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control672(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 156888, 311, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Emits a closing div tag after the last setting. It must stay the final child of the page
    ''' view so the div wraps every setting above it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control675() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(" " & vbCrLf & vbCrLf & "                </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 157199, 45, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the RadPageView for the tab and appends about forty children in sequence. Labels
    ''' from the numbered literal builders alternate with the named input builders, so each label
    ''' renders directly above its input.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMiscellaneousPage() As RadPageView
        Dim __ctrl As RadPageView = New RadPageView()
        Me.MiscellaneousPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MiscellaneousPage"
        Dim __ctrl1 As LiteralControl = Me.__BuildControl__control603()
        ' The page view is cast to IParserAccessor once and reused. Each AddParsedSubObject call
        ' appends one child, so the call order is the render order.
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As RadComboBox = Me.__BuildControlLocaleComboBox()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As LiteralControl = Me.__BuildControl__control604()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As TextBox = Me.__BuildControlInactivityTimeout()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As LiteralControl = Me.__BuildControl__control605()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As TextBox = Me.__BuildControlSiteURL()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As LiteralControl = Me.__BuildControl__control606()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As RadioButtonList = Me.__BuildControlForceSSL()
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As LiteralControl = Me.__BuildControl__control610()
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As CheckBoxList = Me.__BuildControlShowRecentActivityGridTo()
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As LiteralControl = Me.__BuildControl__control617()
        __parser.AddParsedSubObject(__ctrl11)
        Dim __ctrl12 As TextBox = Me.__BuildControlNodeAnimationCount()
        __parser.AddParsedSubObject(__ctrl12)
        Dim __ctrl13 As LiteralControl = Me.__BuildControl__control618()
        __parser.AddParsedSubObject(__ctrl13)
        Dim __ctrl14 As TextBox = Me.__BuildControlPasswordGenComplianceRetries()
        __parser.AddParsedSubObject(__ctrl14)
        Dim __ctrl15 As LiteralControl = Me.__BuildControl__control619()
        __parser.AddParsedSubObject(__ctrl15)
        Dim __ctrl16 As RadComboBox = Me.__BuildControlMaxReportSize()
        __parser.AddParsedSubObject(__ctrl16)
        Dim __ctrl17 As LiteralControl = Me.__BuildControl__control633()
        __parser.AddParsedSubObject(__ctrl17)
        ' The image sits between two literals rather than after a single label, so this stretch
        ' breaks the simple label-then-input pairing.
        Dim __ctrl18 As WebControls.Image = Me.__BuildControlImage1()
        __parser.AddParsedSubObject(__ctrl18)
        Dim __ctrl19 As LiteralControl = Me.__BuildControl__control634()
        __parser.AddParsedSubObject(__ctrl19)
        Dim __ctrl20 As RadioButtonList = Me.__BuildControlUseRegExMatchingBadPasswords()
        __parser.AddParsedSubObject(__ctrl20)
        Dim __ctrl21 As LiteralControl = Me.__BuildControl__control638()
        __parser.AddParsedSubObject(__ctrl21)
        Dim __ctrl22 As RadioButtonList = Me.__BuildControlSortNavTree()
        __parser.AddParsedSubObject(__ctrl22)
        Dim __ctrl23 As LiteralControl = Me.__BuildControl__control642()
        __parser.AddParsedSubObject(__ctrl23)
        ' From here on the children come from the builders above, starting with the URL icon list
        ' and ending with the Permalink email list and the closing literal.
        Dim __ctrl24 As RadioButtonList = Me.__BuildControlShowIconForURLFields()
        __parser.AddParsedSubObject(__ctrl24)
        Dim __ctrl25 As LiteralControl = Me.__BuildControl__control646()
        __parser.AddParsedSubObject(__ctrl25)
        Dim __ctrl26 As RadioButtonList = Me.__BuildControlAllowDocuments()
        __parser.AddParsedSubObject(__ctrl26)
        Dim __ctrl27 As LiteralControl = Me.__BuildControl__control650()
        __parser.AddParsedSubObject(__ctrl27)
        Dim __ctrl28 As RadioButtonList = Me.__BuildControlHandshakeListAdminsOnly()
        __parser.AddParsedSubObject(__ctrl28)
        Dim __ctrl29 As LiteralControl = Me.__BuildControl__control654()
        __parser.AddParsedSubObject(__ctrl29)
        Dim __ctrl30 As TextBox = Me.__BuildControlPurgeDiscoveryHistory()
        __parser.AddParsedSubObject(__ctrl30)
        Dim __ctrl31 As LiteralControl = Me.__BuildControl__control655()
        __parser.AddParsedSubObject(__ctrl31)
        ' The size combo box follows its label literal __control655. Moving either call would put
        ' the label beside a different input.
        Dim __ctrl32 As RadComboBox = Me.__BuildControlMaxDocumentSize()
        __parser.AddParsedSubObject(__ctrl32)
        Dim __ctrl33 As LiteralControl = Me.__BuildControl__control666()
        __parser.AddParsedSubObject(__ctrl33)
        Dim __ctrl34 As TextBox = Me.__BuildControlAllowedDocumentTypes()
        __parser.AddParsedSubObject(__ctrl34)
        Dim __ctrl35 As LiteralControl = Me.__BuildControl__control667()
        __parser.AddParsedSubObject(__ctrl35)
        Dim __ctrl36 As RadioButtonList = Me.__BuildControlDisableGuidedTour()
        __parser.AddParsedSubObject(__ctrl36)
        Dim __ctrl37 As LiteralControl = Me.__BuildControl__control671()
        __parser.AddParsedSubObject(__ctrl37)
        Dim __ctrl38 As RadioButtonList = Me.__BuildControlHideEmailsInPermalinks()
        __parser.AddParsedSubObject(__ctrl38)
        ' The closing literal is appended last so its end tag comes after every input on the tab.
        Dim __ctrl39 As LiteralControl = Me.__BuildControl__control675()
        __parser.AddParsedSubObject(__ctrl39)
        ' Trace data for the page view is recorded only after all children are attached, with the
        ' False flag used for non-literal controls.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 146381, 10885, False})
        Return __ctrl
    End Function
End Class
End Namespace
