' Builds the entries of a Telerik RadComboBox that lists character encodings, one method per
' entry, each pairing a readable label with an encoding name. Every method follows the same fixed
' order. It creates a new RadComboBoxItem, applies the page's style sheet theme, sets Text, Value
' and ToolTip from string literals, passes the item and a set of constants to
' __PageInspector_SetTraceData, and returns it. The methods share no fields and keep no state
' between calls, so each call gives a fresh item and they may run in any order. The caller that
' receives an item decides where it goes.
Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.Caching
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControl__control785 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control785() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Typed as RadComboBoxItem rather than Control so that Text, Value and ToolTip can be set
        ' directly, without the explicit casts Option Strict On would otherwise demand.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ' A new instance on every call; nothing is cached, so two calls return two separate
        ' objects, each of which can be placed in a list on its own.
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ' The cast widens the item to Control to reach ApplyStyleSheetSkin, which applies the skin
        ' from the StyleSheetTheme of the page passed as Me. It runs before the property
        ' assignments so that the explicit values below win over anything the theme sets; calling
        ' it afterwards would let theme values replace them.
        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ' Text is only the label shown in the list; the encoding name itself is kept apart in
        ' Value.
        ctrl.Text = "IBM EBCDIC (Cyrillic Russian)"

        ' Value is stored verbatim, case and prefix included, and the names in these methods come
        ' in several forms (IBM880, cp1025, IBM01142, x-EBCDIC-KoreanExtended, ibm861), so any
        ' matching against them has to use the exact string written here.
        ctrl.Value = "IBM880"

        ' The tooltip is the literal prefix CodePage = followed by the Value string, so Value
        ' IBM880 gives CodePage = IBM880. It is a separate literal, not computed from Value, so
        ' changing one without the other puts them out of step.
        ctrl.ToolTip = "CodePage = IBM880"

        ' Called only after all three properties are set, so the item handed over is already
        ' complete. The array holds the item, Nothing, two integers and False; this method passes
        ' the values on and does nothing else with them.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 172373, 107, False})

        ' The item is returned, not added to any collection here; attaching it to a combo box is
        ' left to the caller.
        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control786 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control786() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (Cyrillic Serbian-Bulgarian)"

        ' Uses the cp prefix instead of IBM, so the matching tooltip reads CodePage = cp1025.
        ctrl.Value = "cp1025"

        ctrl.ToolTip = "CodePage = cp1025"

        ' Same five-element layout as in __BuildControl__control785; across the methods only the
        ' two integers change, while the item always comes first and Nothing and False keep their
        ' places.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 172514, 117, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control787 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control787() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (Denmark-Norway)"

        ' The plain regional entry; its Euro counterpart from __BuildControl__control788 uses
        ' IBM01142 instead of IBM277.
        ctrl.Value = "IBM277"

        ctrl.ToolTip = "CodePage = IBM277"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 172665, 105, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control788 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control788() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ' Like every method here, a fresh item per call, so the same entry can be built again for
        ' another list without sharing state.
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (Denmark-Norway-Euro)"

        ' The five-digit name keeps its leading zero, IBM01142 rather than IBM1142, because Value
        ' is a plain string and nothing here normalizes it.
        ctrl.Value = "IBM01142"

        ctrl.ToolTip = "CodePage = IBM01142"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 172804, 114, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control789 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control789() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (Finland-Sweden)"

        ' Regional entry paired with the Euro variant IBM01143 built next.
        ctrl.Value = "IBM278"

        ctrl.ToolTip = "CodePage = IBM278"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 172952, 105, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control790 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control790() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (Finland-Sweden-Euro)"

        ' Euro variant of the IBM278 entry; the tooltip repeats this exact string as CodePage =
        ' IBM01143.
        ctrl.Value = "IBM01143"

        ctrl.ToolTip = "CodePage = IBM01143"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 173091, 114, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control791 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control791() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (France)"

        ' Entry for France; its Euro counterpart below uses IBM01147.
        ctrl.Value = "IBM297"

        ctrl.ToolTip = "CodePage = IBM297"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 173239, 97, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control792 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control792() As Global.Telerik.Web.UI.RadComboBoxItem
        ' Declared with the concrete item type for the same reason as in the other methods: direct
        ' property access under Option Strict On.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (France-Euro)"

        ' Five-digit Euro name kept exactly as written, leading zero included.
        ctrl.Value = "IBM01147"

        ctrl.ToolTip = "CodePage = IBM01147"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 173370, 106, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control793 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control793() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (Germany)"

        ' Regional entry whose Euro counterpart, built next, uses IBM01141.
        ctrl.Value = "IBM273"

        ctrl.ToolTip = "CodePage = IBM273"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 173510, 98, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control794 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control794() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ' Theme skin applied before the literals are set, so these property values take precedence
        ' over the theme.
        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (Germany-Euro)"

        ' Euro variant of IBM273.
        ctrl.Value = "IBM01141"

        ctrl.ToolTip = "CodePage = IBM01141"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 173642, 107, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control795 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control795() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (Greek Modern)"

        ' Another cp-prefixed name; its tooltip therefore reads CodePage = cp875, not an IBM form.
        ctrl.Value = "cp875"

        ctrl.ToolTip = "CodePage = cp875"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 173783, 101, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control796 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control796() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (Greek)"

        ' Three-digit IBM name for the Greek entry, distinct from the cp875 entry built just
        ' before it.
        ctrl.Value = "IBM423"

        ctrl.ToolTip = "CodePage = IBM423"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 173918, 96, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control797 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control797() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (Hebrew)"

        ' Three-digit IBM name, stored without padding.
        ctrl.Value = "IBM424"

        ctrl.ToolTip = "CodePage = IBM424"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 174048, 97, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control798 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control798() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (Icelandic)"

        ' Regional entry paired with the Euro variant IBM01149 built next.
        ctrl.Value = "IBM871"

        ctrl.ToolTip = "CodePage = IBM871"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 174179, 100, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control799 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control799() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (Icelandic-Euro)"

        ' Euro variant of IBM871.
        ctrl.Value = "IBM01149"

        ctrl.ToolTip = "CodePage = IBM01149"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 174313, 109, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control800 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control800() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (International)"

        ' The International entry; its Euro counterpart from __BuildControl__control801 uses
        ' IBM01148.
        ctrl.Value = "IBM500"

        ctrl.ToolTip = "CodePage = IBM500"

        ' The item is fully configured before this call, as in every method here.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 174456, 104, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control801 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control801() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (International-Euro)"

        ' Euro variant of IBM500.
        ctrl.Value = "IBM01148"

        ctrl.ToolTip = "CodePage = IBM01148"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 174594, 113, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control802 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control802() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (Italy)"

        ' Regional entry paired with the Euro variant IBM01144 built next.
        ctrl.Value = "IBM280"

        ctrl.ToolTip = "CodePage = IBM280"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 174741, 96, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control803 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control803() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (Italy-Euro)"

        ' Euro variant of IBM280.
        ctrl.Value = "IBM01144"

        ctrl.ToolTip = "CodePage = IBM01144"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 174871, 105, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control804 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control804() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (Japanese katakana)"

        ' The label names katakana, while Value holds only the three-digit name IBM290.
        ctrl.Value = "IBM290"

        ctrl.ToolTip = "CodePage = IBM290"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175010, 108, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control805 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control805() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (Korean Extended)"

        ' Uses the x- prefixed form instead of an IBM number, so the tooltip reads CodePage =
        ' x-EBCDIC-KoreanExtended, the longest tooltip in this set.
        ctrl.Value = "x-EBCDIC-KoreanExtended"

        ctrl.ToolTip = "CodePage = x-EBCDIC-KoreanExtended"

        ' The second integer here is larger than for the shorter entries; like the first, it is
        ' only passed along and never used by this method.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175152, 140, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control806 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control806() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (Multilingual Latin-2)"

        ' Three-digit name for the Latin-2 entry.
        ctrl.Value = "IBM870"

        ctrl.ToolTip = "CodePage = IBM870"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175326, 111, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control807 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control807() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (Spain)"

        ' Regional entry paired with the Euro variant IBM01145 built next.
        ctrl.Value = "IBM284"

        ctrl.ToolTip = "CodePage = IBM284"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175471, 96, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control808 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control808() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (Spain-Euro)"

        ' Euro variant of IBM284.
        ctrl.Value = "IBM01145"

        ctrl.ToolTip = "CodePage = IBM01145"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175601, 105, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control809 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control809() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (Thai)"

        ' A hyphenated name rather than a number; stored and matched only as written, IBM-Thai.
        ctrl.Value = "IBM-Thai"

        ctrl.ToolTip = "CodePage = IBM-Thai"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175740, 99, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control810 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control810() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (Turkish Latin-5)"

        ' Four-digit name with no padding, unlike the five-digit Euro names such as IBM01146.
        ctrl.Value = "IBM1026"

        ctrl.ToolTip = "CodePage = IBM1026"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 175873, 108, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control811 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control811() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (Turkish)"

        ' Three-digit name for the Turkish entry, distinct from IBM1026 in the item built just
        ' before.
        ctrl.Value = "IBM905"

        ctrl.ToolTip = "CodePage = IBM905"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176015, 98, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control812 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control812() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (UK)"

        ' Regional entry paired with the Euro variant IBM01146 built next.
        ctrl.Value = "IBM285"

        ctrl.ToolTip = "CodePage = IBM285"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176147, 93, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control813 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control813() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (UK-Euro)"

        ' Euro variant of IBM285.
        ctrl.Value = "IBM01146"

        ctrl.ToolTip = "CodePage = IBM01146"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176274, 102, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control814 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control814() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (US-Canada)"

        ' The US-Canada entry keeps the leading zero in IBM037, and its Euro counterpart below is
        ' IBM01140.
        ctrl.Value = "IBM037"

        ctrl.ToolTip = "CodePage = IBM037"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176410, 100, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control815 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control815() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM EBCDIC (US-Canada-Euro)"

        ' Euro variant of IBM037, written with a leading zero like the other Euro names.
        ctrl.Value = "IBM01140"

        ctrl.ToolTip = "CodePage = IBM01140"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176544, 109, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control816 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control816() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ' Shares the label IBM Latin-1 with the item from __BuildControl__control817, so Value
        ' (IBM01047 here, IBM00924 there) and the tooltip are the only fields that tell the two
        ' apart.
        ctrl.Text = "IBM Latin-1"

        ctrl.Value = "IBM01047"

        ctrl.ToolTip = "CodePage = IBM01047"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176687, 93, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control817 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control817() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM Latin-1"

        ' Same label as the item before; this one is told apart only by IBM00924 and its tooltip
        ' CodePage = IBM00924.
        ctrl.Value = "IBM00924"

        ctrl.ToolTip = "CodePage = IBM00924"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176814, 93, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control818 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control818() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "Icelandic (DOS)"

        ' Written in lower case, ibm861, unlike the upper-case IBM names above; the string is kept
        ' exactly as written.
        ctrl.Value = "ibm861"

        ctrl.ToolTip = "CodePage = ibm861"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 176941, 93, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control819 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control819() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "IBM5550 Taiwan"

        ' An x-cp prefixed name; the tooltip therefore reads CodePage = x-cp20003.
        ctrl.Value = "x-cp20003"

        ctrl.ToolTip = "CodePage = x-cp20003"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 177068, 98, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control820 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control820() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "Icelandic (DOS)"

        ' Lower-case ibm861 again, matching the Value set in __BuildControl__control818.
        ctrl.Value = "ibm861"

        ctrl.ToolTip = "CodePage = ibm861"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 177200, 93, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control821 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control821() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "Icelandic (Mac)"

        ' Mac-family names use the x-mac- prefix in lower case, carried unchanged into the
        ' tooltip.
        ctrl.Value = "x-mac-icelandic"

        ctrl.ToolTip = "CodePage = x-mac-icelandic"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 177327, 111, False})

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control822 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control822() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        CType(ctrl, Global.System.Web.UI.Control).ApplyStyleSheetSkin(Me)

        ctrl.Text = "ISCII Assamese"

        ' Uses the x-iscii- form with a short suffix, giving the tooltip CodePage = x-iscii-as.
        ctrl.Value = "x-iscii-as"

        ctrl.ToolTip = "CodePage = x-iscii-as"

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 177472, 100, False})

        ' Returned like the others, with placement left to the caller.
        Return ctrl

    End Function
End Class
End Namespace
