' Builds the tail of a code-page picker and the first pieces of a permissions section for the
' system settings admin page. __BuildControlCodePage creates the CodePage combo box, stores it in
' the CodePage field, styles it, and passes its Items collection to __BuildControl__control737.
' That method calls the per-entry builders __BuildControl__control738 through
' __BuildControl__control879 in ascending order and appends each returned item, so the order of
' the Add calls is the on-screen order. Separately, __BuildControl__control880 returns a block of
' static HTML, and __BuildControl__control881 fills a list with two items from
' __BuildControl__control882 and __BuildControl__control883. Every builder creates a fresh control
' on each call and shares no state apart from the CodePage field.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Every code-page entry builder in this class follows the same pattern: create an item, apply
    ''' the page's stylesheet skin, then set display text, value and tooltip. Finally the item is
    ''' handed to the page inspector and returned unattached. The DebuggerNonUserCode attribute lets
    ''' a debugger with Just My Code enabled step over this method and every builder below it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control861() As Telerik.Web.UI.RadComboBoxItem
        ' The item is local to this call, so each call returns a new, unattached instance. Calling
        ' a builder twice and adding both results would show the same entry twice.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        ' The stylesheet skin is applied before the explicit property assignments, so any Text,
        ' Value or ToolTip the theme might supply is overwritten by the values below rather than
        ' the other way round.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        ' Text is the label the user sees in the drop-down. The position of this entry in the list
        ' comes only from where __BuildControl__control737 adds it (comboItem124, index 123), not
        ' from this label.
        __ctrl.Text = "Turkish (DOS)"
        ' Value is the string the combo box carries for this entry when it is selected, kept
        ' separate from the display label. Here the label reads "Turkish (DOS)" while the value is
        ' "ibm857".
        __ctrl.Value = "ibm857"
        ' The tooltip is the literal prefix "CodePage = " followed by a copy of Value. If Value is
        ' changed, this string must be changed to match, because nothing links the two.
        __ctrl.ToolTip = "CodePage = ibm857"
        ' Registers the finished item with the page inspector before it is returned. The constant
        ' numbers in the array are specific to this entry and are passed through unchanged.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 182710, 91, False})
        ' Nothing is added to a collection here. The caller, __BuildControl__control737, appends
        ' the returned item.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the ISO Turkish entry. __BuildControl__control737 adds it as comboItem125, directly
    ''' after the DOS variant from __BuildControl__control861.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control862() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Turkish (ISO)"
        __ctrl.Value = "iso-8859-9"
        __ctrl.ToolTip = "CodePage = iso-8859-9"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 182835, 99, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Mac Turkish entry, added as comboItem126. Its value uses the x- prefixed name
    ''' "x-mac-turkish", kept exactly as written here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control863() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Turkish (Mac)"
        __ctrl.Value = "x-mac-turkish"
        __ctrl.ToolTip = "CodePage = x-mac-turkish"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 182968, 105, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Windows Turkish entry, added as comboItem127. It is the last of the four Turkish
    ''' labels, which run DOS, ISO, Mac, Windows in ascending order of their parenthesised suffix.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control864() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Turkish (Windows)"
        __ctrl.Value = "windows-1254"
        __ctrl.ToolTip = "CodePage = windows-1254"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 183107, 107, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Mac Ukrainian entry, added as comboItem128. Its label sorts between the Turkish
    ''' entries and the Unicode entries, which is why its builder sits between them in the Add
    ''' sequence.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control865() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Ukrainian (Mac)"
        __ctrl.Value = "x-mac-ukrainian"
        __ctrl.ToolTip = "CodePage = x-mac-ukrainian"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 183248, 111, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the plain "Unicode" entry with value "utf-16", added as comboItem129. The bare label
    ''' comes before every "Unicode (...)" label because it is a prefix of them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control866() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Unicode"
        __ctrl.Value = "utf-16"
        __ctrl.ToolTip = "CodePage = utf-16"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 183393, 85, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the big-endian Unicode entry, added as comboItem130. The label is "Unicode (Big
    ''' endian)" but the value is "unicodeFFFE". Code that looks an entry up must use this value,
    ''' not anything derived from the label.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control867() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Unicode (Big endian)"
        __ctrl.Value = "unicodeFFFE"
        __ctrl.ToolTip = "CodePage = unicodeFFFE"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 183512, 108, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the big-endian UTF-32 entry, added as comboItem131. Its label comes before "Unicode
    ''' (UTF-32)" because, comparing character by character, the space after "UTF-32" precedes the
    ''' closing parenthesis.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control868() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Unicode (UTF-32 Big endian)"
        __ctrl.Value = "utf-32BE"
        __ctrl.ToolTip = "CodePage = utf-32BE"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 183654, 109, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the UTF-32 entry, added as comboItem132. Nothing sorts the list at run time. Adding a
    ''' new encoding means placing its builder call at the right spot in __BuildControl__control737
    ''' by hand to keep the labels in order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control869() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Unicode (UTF-32)"
        __ctrl.Value = "utf-32"
        __ctrl.ToolTip = "CodePage = utf-32"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 183797, 94, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the UTF-7 entry, added as comboItem133. In this part of the list the UTF labels run
    ''' UTF-32 Big endian, UTF-32, UTF-7, UTF-8, so the order follows the characters of the label
    ''' rather than numeric size.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control870() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Unicode (UTF-7)"
        __ctrl.Value = "utf-7"
        __ctrl.ToolTip = "CodePage = utf-7"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 183925, 91, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the UTF-8 entry with value "utf-8", added as comboItem134. It is the last Unicode
    ''' variant before "US-ASCII".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control871() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Unicode (UTF-8)"
        __ctrl.Value = "utf-8"
        __ctrl.ToolTip = "CodePage = utf-8"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 184050, 91, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the US-ASCII entry, added as comboItem135. Its label comes after the "Unicode" labels
    ''' because the second letter is compared without regard to case, "n" before "s".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control872() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "US-ASCII"
        __ctrl.Value = "us-ascii"
        __ctrl.ToolTip = "CodePage = us-ascii"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 184175, 90, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Windows Vietnamese entry, added as comboItem136, between US-ASCII and Wang
    ''' Taiwan.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control873() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Vietnamese (Windows)"
        __ctrl.Value = "windows-1258"
        __ctrl.ToolTip = "CodePage = windows-1258"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 184299, 110, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Wang Taiwan entry, added as comboItem137. Its value is the x- prefixed name
    ''' "x-cp20005", stored verbatim.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control874() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Wang Taiwan"
        __ctrl.Value = "x-cp20005"
        __ctrl.ToolTip = "CodePage = x-cp20005"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 184443, 95, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the first of the Western European entries (DOS, value "ibm850"), added as
    ''' comboItem138. The four Western European variants follow in DOS, IA5, ISO, Mac, Windows
    ''' order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control875() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Western European (DOS)"
        __ctrl.Value = "ibm850"
        __ctrl.ToolTip = "CodePage = ibm850"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 184572, 100, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the IA5 Western European entry, added as comboItem139. Its value "x-IA5" keeps mixed
    ''' case as written.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control876() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Western European (IA5)"
        __ctrl.Value = "x-IA5"
        __ctrl.ToolTip = "CodePage = x-IA5"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 184706, 98, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the ISO Western European entry with value "iso-8859-1", added as comboItem140.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control877() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Western European (ISO)"
        __ctrl.Value = "iso-8859-1"
        __ctrl.ToolTip = "CodePage = iso-8859-1"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 184838, 108, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Mac Western European entry, added as comboItem141. Its value is the single word
    ''' "macintosh" rather than an x-mac name like the other Mac entries in this group.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control878() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Western European (Mac)"
        __ctrl.Value = "macintosh"
        __ctrl.ToolTip = "CodePage = macintosh"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 184980, 106, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the final entry of the whole list (comboItem142, index 141): the Windows Western
    ''' European code page.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control879() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Western European (Windows)"
        ' This value is stored with a capital W, unlike the lower-case "windows-1254" and
        ' "windows-1258" entries. A case-sensitive comparison against this value must use exactly
        ' this casing.
        __ctrl.Value = "Windows-1252"
        __ctrl.ToolTip = "CodePage = Windows-1252"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 185120, 116, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the code-page combo box's item collection passed in by __BuildControlCodePage. It
    ''' calls each entry builder once, in ascending builder order from __BuildControl__control738 to
    ''' __BuildControl__control879, and appends each result immediately. That gives 142 items whose
    ''' collection index is one less than the comboItem number.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control737(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        ' The first builder supplies index 0. Because every call returns a new item, running this
        ' method twice on the same collection would append a second full copy of the list rather
        ' than replace it.
        Dim comboItem1 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control738
        ' Each item is added right after it is built, so a builder that throws leaves the
        ' collection holding only the entries before it.
        __ctrl.Add(comboItem1)
        Dim comboItem2 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control739
        __ctrl.Add(comboItem2)
        Dim comboItem3 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control740
        __ctrl.Add(comboItem3)
        Dim comboItem4 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control741
        __ctrl.Add(comboItem4)
        Dim comboItem5 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control742
        __ctrl.Add(comboItem5)
        Dim comboItem6 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control743
        __ctrl.Add(comboItem6)
        Dim comboItem7 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control744
        __ctrl.Add(comboItem7)
        Dim comboItem8 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control745
        __ctrl.Add(comboItem8)
        Dim comboItem9 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control746
        __ctrl.Add(comboItem9)
        Dim comboItem10 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control747
        __ctrl.Add(comboItem10)
        Dim comboItem11 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control748
        __ctrl.Add(comboItem11)
        Dim comboItem12 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control749
        __ctrl.Add(comboItem12)
        Dim comboItem13 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control750
        __ctrl.Add(comboItem13)
        Dim comboItem14 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control751
        __ctrl.Add(comboItem14)
        Dim comboItem15 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control752
        __ctrl.Add(comboItem15)
        Dim comboItem16 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control753
        __ctrl.Add(comboItem16)
        Dim comboItem17 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control754
        __ctrl.Add(comboItem17)
        Dim comboItem18 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control755
        __ctrl.Add(comboItem18)
        Dim comboItem19 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control756
        __ctrl.Add(comboItem19)
        Dim comboItem20 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control757
        __ctrl.Add(comboItem20)
        Dim comboItem21 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control758
        __ctrl.Add(comboItem21)
        Dim comboItem22 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control759
        __ctrl.Add(comboItem22)
        Dim comboItem23 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control760
        __ctrl.Add(comboItem23)
        Dim comboItem24 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control761
        __ctrl.Add(comboItem24)
        Dim comboItem25 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control762
        __ctrl.Add(comboItem25)
        Dim comboItem26 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control763
        __ctrl.Add(comboItem26)
        Dim comboItem27 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control764
        __ctrl.Add(comboItem27)
        Dim comboItem28 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control765
        __ctrl.Add(comboItem28)
        Dim comboItem29 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control766
        __ctrl.Add(comboItem29)
        Dim comboItem30 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control767
        __ctrl.Add(comboItem30)
        Dim comboItem31 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control768
        __ctrl.Add(comboItem31)
        Dim comboItem32 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control769
        __ctrl.Add(comboItem32)
        Dim comboItem33 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control770
        __ctrl.Add(comboItem33)
        Dim comboItem34 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control771
        __ctrl.Add(comboItem34)
        Dim comboItem35 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control772
        __ctrl.Add(comboItem35)
        Dim comboItem36 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control773
        __ctrl.Add(comboItem36)
        Dim comboItem37 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control774
        __ctrl.Add(comboItem37)
        Dim comboItem38 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control775
        __ctrl.Add(comboItem38)
        Dim comboItem39 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control776
        __ctrl.Add(comboItem39)
        Dim comboItem40 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control777
        __ctrl.Add(comboItem40)
        Dim comboItem41 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control778
        __ctrl.Add(comboItem41)
        Dim comboItem42 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control779
        __ctrl.Add(comboItem42)
        Dim comboItem43 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control780
        __ctrl.Add(comboItem43)
        Dim comboItem44 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control781
        __ctrl.Add(comboItem44)
        Dim comboItem45 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control782
        __ctrl.Add(comboItem45)
        Dim comboItem46 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control783
        __ctrl.Add(comboItem46)
        Dim comboItem47 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control784
        __ctrl.Add(comboItem47)
        Dim comboItem48 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control785
        __ctrl.Add(comboItem48)
        Dim comboItem49 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control786
        __ctrl.Add(comboItem49)
        Dim comboItem50 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control787
        __ctrl.Add(comboItem50)
        Dim comboItem51 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control788
        __ctrl.Add(comboItem51)
        Dim comboItem52 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control789
        __ctrl.Add(comboItem52)
        Dim comboItem53 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control790
        __ctrl.Add(comboItem53)
        Dim comboItem54 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control791
        __ctrl.Add(comboItem54)
        Dim comboItem55 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control792
        __ctrl.Add(comboItem55)
        Dim comboItem56 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control793
        __ctrl.Add(comboItem56)
        Dim comboItem57 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control794
        __ctrl.Add(comboItem57)
        Dim comboItem58 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control795
        __ctrl.Add(comboItem58)
        Dim comboItem59 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control796
        __ctrl.Add(comboItem59)
        Dim comboItem60 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control797
        __ctrl.Add(comboItem60)
        Dim comboItem61 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control798
        __ctrl.Add(comboItem61)
        Dim comboItem62 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control799
        __ctrl.Add(comboItem62)
        Dim comboItem63 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control800
        __ctrl.Add(comboItem63)
        Dim comboItem64 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control801
        __ctrl.Add(comboItem64)
        Dim comboItem65 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control802
        __ctrl.Add(comboItem65)
        Dim comboItem66 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control803
        __ctrl.Add(comboItem66)
        Dim comboItem67 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control804
        __ctrl.Add(comboItem67)
        Dim comboItem68 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control805
        __ctrl.Add(comboItem68)
        Dim comboItem69 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control806
        __ctrl.Add(comboItem69)
        Dim comboItem70 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control807
        __ctrl.Add(comboItem70)
        Dim comboItem71 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control808
        __ctrl.Add(comboItem71)
        Dim comboItem72 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control809
        __ctrl.Add(comboItem72)
        Dim comboItem73 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control810
        __ctrl.Add(comboItem73)
        Dim comboItem74 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control811
        __ctrl.Add(comboItem74)
        Dim comboItem75 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control812
        __ctrl.Add(comboItem75)
        Dim comboItem76 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control813
        __ctrl.Add(comboItem76)
        Dim comboItem77 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control814
        __ctrl.Add(comboItem77)
        Dim comboItem78 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control815
        __ctrl.Add(comboItem78)
        Dim comboItem79 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control816
        __ctrl.Add(comboItem79)
        Dim comboItem80 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control817
        __ctrl.Add(comboItem80)
        Dim comboItem81 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control818
        __ctrl.Add(comboItem81)
        Dim comboItem82 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control819
        __ctrl.Add(comboItem82)
        Dim comboItem83 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control820
        __ctrl.Add(comboItem83)
        Dim comboItem84 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control821
        __ctrl.Add(comboItem84)
        Dim comboItem85 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control822
        __ctrl.Add(comboItem85)
        Dim comboItem86 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control823
        __ctrl.Add(comboItem86)
        Dim comboItem87 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control824
        __ctrl.Add(comboItem87)
        Dim comboItem88 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control825
        __ctrl.Add(comboItem88)
        Dim comboItem89 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control826
        __ctrl.Add(comboItem89)
        Dim comboItem90 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control827
        __ctrl.Add(comboItem90)
        Dim comboItem91 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control828
        __ctrl.Add(comboItem91)
        Dim comboItem92 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control829
        __ctrl.Add(comboItem92)
        Dim comboItem93 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control830
        __ctrl.Add(comboItem93)
        Dim comboItem94 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control831
        __ctrl.Add(comboItem94)
        Dim comboItem95 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control832
        __ctrl.Add(comboItem95)
        Dim comboItem96 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control833
        __ctrl.Add(comboItem96)
        Dim comboItem97 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control834
        __ctrl.Add(comboItem97)
        Dim comboItem98 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control835
        __ctrl.Add(comboItem98)
        Dim comboItem99 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control836
        __ctrl.Add(comboItem99)
        Dim comboItem100 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control837
        __ctrl.Add(comboItem100)
        Dim comboItem101 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control838
        __ctrl.Add(comboItem101)
        Dim comboItem102 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control839
        __ctrl.Add(comboItem102)
        Dim comboItem103 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control840
        __ctrl.Add(comboItem103)
        Dim comboItem104 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control841
        __ctrl.Add(comboItem104)
        Dim comboItem105 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control842
        __ctrl.Add(comboItem105)
        Dim comboItem106 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control843
        __ctrl.Add(comboItem106)
        Dim comboItem107 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control844
        __ctrl.Add(comboItem107)
        Dim comboItem108 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control845
        __ctrl.Add(comboItem108)
        Dim comboItem109 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control846
        __ctrl.Add(comboItem109)
        Dim comboItem110 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control847
        __ctrl.Add(comboItem110)
        Dim comboItem111 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control848
        __ctrl.Add(comboItem111)
        Dim comboItem112 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control849
        __ctrl.Add(comboItem112)
        Dim comboItem113 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control850
        __ctrl.Add(comboItem113)
        Dim comboItem114 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control851
        __ctrl.Add(comboItem114)
        Dim comboItem115 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control852
        __ctrl.Add(comboItem115)
        Dim comboItem116 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control853
        __ctrl.Add(comboItem116)
        Dim comboItem117 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control854
        __ctrl.Add(comboItem117)
        Dim comboItem118 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control855
        __ctrl.Add(comboItem118)
        Dim comboItem119 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control856
        __ctrl.Add(comboItem119)
        Dim comboItem120 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control857
        __ctrl.Add(comboItem120)
        Dim comboItem121 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control858
        __ctrl.Add(comboItem121)
        Dim comboItem122 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control859
        __ctrl.Add(comboItem122)
        Dim comboItem123 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control860
        __ctrl.Add(comboItem123)
        ' From here the items come from the builders in this file: comboItem124 (index 123) is the
        ' Turkish DOS entry, through to comboItem142.
        Dim comboItem124 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control861
        __ctrl.Add(comboItem124)
        Dim comboItem125 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control862
        __ctrl.Add(comboItem125)
        Dim comboItem126 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control863
        __ctrl.Add(comboItem126)
        Dim comboItem127 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control864
        __ctrl.Add(comboItem127)
        Dim comboItem128 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control865
        __ctrl.Add(comboItem128)
        Dim comboItem129 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control866
        __ctrl.Add(comboItem129)
        Dim comboItem130 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control867
        __ctrl.Add(comboItem130)
        Dim comboItem131 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control868
        __ctrl.Add(comboItem131)
        Dim comboItem132 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control869
        __ctrl.Add(comboItem132)
        Dim comboItem133 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control870
        __ctrl.Add(comboItem133)
        Dim comboItem134 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control871
        __ctrl.Add(comboItem134)
        Dim comboItem135 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control872
        __ctrl.Add(comboItem135)
        Dim comboItem136 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control873
        __ctrl.Add(comboItem136)
        Dim comboItem137 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control874
        __ctrl.Add(comboItem137)
        Dim comboItem138 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control875
        __ctrl.Add(comboItem138)
        Dim comboItem139 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control876
        __ctrl.Add(comboItem139)
        Dim comboItem140 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control877
        __ctrl.Add(comboItem140)
        Dim comboItem141 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control878
        __ctrl.Add(comboItem141)
        ' The last entry goes in at index 141, bringing the total to 142. Any new entry added
        ' after it would appear below Western European (Windows).
        Dim comboItem142 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control879
        __ctrl.Add(comboItem142)

    End Sub

    '''<summary>
    '''__BuildControlCodePage builds the control CodePage.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlCodePage() As Telerik.Web.UI.RadComboBox
        ' Creates the code-page combo box and wires it into the page. It first publishes the
        ' instance through the CodePage field, then styles and sizes it, then fills it through
        ' __BuildControl__control737, registers it with the page inspector and returns it to the
        ' caller for placement in the control tree.
        Dim __ctrl As Telerik.Web.UI.RadComboBox
        __ctrl = New Telerik.Web.UI.RadComboBox
        ' The field is assigned before any configuration, so page code reading CodePage sees this
        ' same instance with the settings and 142 items applied below.
        Me.CodePage = __ctrl
        ' The stylesheet skin is applied first, so the ID, Skin, Width, MaxHeight and style values
        ' set next take precedence over anything the theme sets.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        ' The ID "CodePage" identifies this control among its naming-container siblings and is the
        ' name under which its posted value can be found.
        __ctrl.ID = "CodePage"
        ' Selects the control's "Metro" skin by name, independently of the ASP.NET stylesheet skin
        ' applied above.
        __ctrl.Skin = "Metro"
        ' A Unit of 420 with UnitType.Pixel renders as "420px", giving the box a fixed width
        ' regardless of the length of the longest label.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(420, System.Web.UI.WebControls.UnitType.Pixel)
        ' Caps the drop-down height at 300 pixels. With 142 entries the list scrolls inside that
        ' height instead of stretching down the page.
        __ctrl.MaxHeight = New System.Web.UI.WebControls.Unit(300, System.Web.UI.WebControls.UnitType.Pixel)
        ' SetAttribute is reached through the IAttributeAccessor interface, hence the explicit
        ' cast. It writes the raw string "padding-top: 10px;" as the style attribute, outside the
        ' typed style properties set above.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' The items are added after the control is configured, through its own Items collection.
        ' Ordering and count are therefore entirely decided by __BuildControl__control737.
        Me.__BuildControl__control737(__ctrl.Items)
        ' Registers the combo box with the page inspector once its items are in place. The numeric
        ' arguments are constants tied to this control and are passed through unchanged.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 165765, 19557, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a LiteralControl holding fixed HTML that opens the permissions section below the
    ''' code-page picker. A new instance is built on every call.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control880() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        ' The text is emitted verbatim. vbCrLf pairs and leading spaces only shape the HTML
        ' source, while the three <br /> tags add the visible vertical gap. The <strong> heading
        ' states that Admin access is always allowed when creating nested Password Lists.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>When creating nested Password Lists, users must have the following permissions on the parent Folder (Admin access is always allowed):</strong><br />" & vbCrLf & "                        ")

        ' Unlike the combo box and its items, the final element of this trace array is True. The
        ' other arguments are constants for this literal, passed through unchanged.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 185322, 256, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "View" list item. Unlike the combo box builders, this one applies no skin and
    ''' makes no page-inspector call.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control882() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        ' The value is the string "True", not a Boolean. Its partner built by
        ' __BuildControl__control883 has the same value, so reading the value alone cannot tell
        ' View from Modify.
        __ctrl.Value = "True"
        __ctrl.Text = "View"

        ' The item is returned with Selected left at its default of False.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "Modify" list item, the second entry added by __BuildControl__control881.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control883() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        ' This repeats the "True" value of the View item. A lookup by value such as
        ' ListItemCollection.FindByValue returns the first match, which is View. Code that must
        ' tell the two apart should use index or Text instead.
        __ctrl.Value = "True"
        __ctrl.Text = "Modify"

        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the given ListItemCollection with the two permission choices, View first and Modify
    ''' second. Calling it twice on the same collection appends a second pair, since each builder
    ''' returns a new item.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control881(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)

        Dim listItem1 As System.Web.UI.WebControls.ListItem
        ' View is added first, so it has index 0 in the collection.
        listItem1 = Me.__BuildControl__control882
        __ctrl.Add(listItem1)

        Dim listItem2 As System.Web.UI.WebControls.ListItem
        ' Modify is added second, so it has index 1. Swapping the two Add calls would swap which
        ' permission each index refers to.
        listItem2 = Me.__BuildControl__control883
        __ctrl.Add(listItem2)

    End Sub

End Class
End Namespace
