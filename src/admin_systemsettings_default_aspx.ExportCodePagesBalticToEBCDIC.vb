' Builds the drop-down entries for a range of character-encoding choices on the system settings
' admin page, from "Baltic (Windows)" to "IBM EBCDIC (Arabic)", with one private function per
' entry in ascending order of display text. Each function creates a new Telerik RadComboBoxItem
' and applies the page's stylesheet skin to it first. It then sets the display label, an
' encoding-name value, and a tooltip built from that value. Before returning, each function puts
' the new item and fixed markers into a five-slot array and passes it to the page's
' __PageInspector_SetTraceData. The functions share no state beyond the page instance passed as
' Me, so they can run in any order.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger treat the function as non-user code, so with Just My
    ''' Code enabled it steps over the function instead of breaking inside. Every builder in this
    ''' class carries the same attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control747() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        ' Each call creates a new instance, so calling the builder twice gives two separate items.
        ' The caller must add each returned object only once.
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ' The skin is applied before Text, Value and ToolTip are set. That way the explicit
        ' assignments below override any value the page's stylesheet theme gives these properties,
        ' and reversing the order could let skin values replace them.
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Baltic (Windows)"
        ' Value holds the encoding name that a selection carries, and Text is only the label the
        ' user sees. Code that reads the choice should match on Value.
        item.Value = "windows-1257"
        ' The tooltip is the literal prefix "CodePage = " followed by the Value text, so here it
        ' reads "CodePage = windows-1257". Keep the two strings in step if Value is changed.
        item.ToolTip = "CodePage = windows-1257"
        ' currentPage is simply Me, typed as this page class. It exists only to make the trace
        ' call below.
        Dim currentPage As admin_systemsettings_default_aspx = Me
        ' In VB, New Object(4) declares the upper bound rather than the length, so the array has
        ' five slots, indexed 0 to 4.
        Dim traceData As Object() = New Object(4) {}
        ' Slot 0 holds the same instance that is returned, so the trace call and the caller both
        ' refer to one object.
        traceData(0) = item
        traceData(1) = Nothing
        ' Slots 2 and 3 hold integer literals specific to this entry and are not computed. Each
        ' builder has its own pair.
        traceData(2) = 167116
        traceData(3) = 106
        traceData(4) = False
        ' The call is made after Text, Value and ToolTip are set, so the array it receives already
        ' points to a fully configured item.
        currentPage.__PageInspector_SetTraceData(traceData)
        ' result only holds the item before it is returned. No copy is made.
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control748() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        ' "Central European (DOS)" sorts after "Baltic (Windows)" and before the ISO variant. This
        ' keeps the entries in ascending label order, and the control numbers follow the same
        ' order.
        item.Text = "Central European (DOS)"
        ' "ibm852" is stored in lowercase. An ordinal comparison against "IBM852" would not match
        ' it.
        item.Value = "ibm852"
        item.ToolTip = "CodePage = ibm852"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        ' The literals here (167256 and 100) differ from the previous entry's (167116 and 106).
        ' Copying a builder to add an entry copies these numbers as well.
        traceData(2) = 167256
        traceData(3) = 100
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control749() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        ' This label and the other Central European labels differ only in the qualifier in
        ' parentheses. The qualifier is what keeps the labels unique in the list.
        item.Text = "Central European (ISO)"
        item.Value = "iso-8859-2"
        ' Following the prefix rule, the tooltip reads "CodePage = iso-8859-2".
        item.ToolTip = "CodePage = iso-8859-2"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        ' Slot 1 is set to Nothing here, as it is in every builder of this class.
        traceData(1) = Nothing
        traceData(2) = 167390
        traceData(3) = 108
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control750() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (Mac)"
        ' The value "x-mac-ce" keeps its "x-" prefix verbatim. The word "Mac" appears only in the
        ' label, not in any separate field.
        item.Value = "x-mac-ce"
        item.ToolTip = "CodePage = x-mac-ce"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 167532
        traceData(3) = 104
        ' Slot 4 is False here, as it is in every builder of this class.
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control751() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        ' This is the last of the four Central European entries, and its value "windows-1250" is
        ' one of five windows-125x names in this class. Each of those names appears only once.
        item.Text = "Central European (Windows)"
        item.Value = "windows-1250"
        item.ToolTip = "CodePage = windows-1250"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 167670
        traceData(3) = 116
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control752() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (EUC)"
        ' "EUC-CN" is uppercase, unlike most values here. Any comparison that is not
        ' case-insensitive must use the exact casing.
        item.Value = "EUC-CN"
        item.ToolTip = "CodePage = EUC-CN"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 167820
        traceData(3) = 102
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control753() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB18030)"
        ' "GB18030" is also uppercase, and its tooltip reads "CodePage = GB18030".
        item.Value = "GB18030"
        item.ToolTip = "CodePage = GB18030"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 167956
        traceData(3) = 108
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control754() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB2312)"
        ' The labels "GB2312" and "GB2312-80" are almost the same, but their values are "gb2312"
        ' and "x-cp20936". Lookups must go by Value to tell these two entries apart.
        item.Value = "gb2312"
        item.ToolTip = "CodePage = gb2312"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 168098
        traceData(3) = 105
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control755() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB2312-80)"
        ' The value "x-cp20936" does not contain "gb2312", even though the label does. Searching
        ' values for the label text would therefore miss this entry.
        item.Value = "x-cp20936"
        item.ToolTip = "CodePage = x-cp20936"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 168237
        traceData(3) = 114
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control756() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (HZ)"
        ' "hz-gb-2312" contains "gb-2312" but not "gb2312". An exact match on "gb2312" selects
        ' only the GB2312 entry above, whereas a looser text match could pick up both.
        item.Value = "hz-gb-2312"
        item.ToolTip = "CodePage = hz-gb-2312"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 168385
        traceData(3) = 109
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control757() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (ISO-2022)"
        ' The label says ISO-2022, but the value is "x-cp50227". The tooltip repeats the value,
        ' not the label.
        item.Value = "x-cp50227"
        item.ToolTip = "CodePage = x-cp50227"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 168528
        traceData(3) = 113
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control758() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (Mac)"
        ' "x-mac-chinesesimp" and the later "x-mac-chinesetrad" share their first 15 characters.
        ' Only the suffix after "chinese" tells them apart.
        item.Value = "x-mac-chinesesimp"
        item.ToolTip = "CodePage = x-mac-chinesesimp"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 168675
        ' Slot 3 is 124 here, larger than in the neighbouring entries. The integer literals vary
        ' from entry to entry and follow no pattern a caller could rely on.
        traceData(3) = 124
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control759() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (Big5)"
        ' "big5" is the shortest value in this class, and its tooltip is "CodePage = big5".
        item.Value = "big5"
        item.ToolTip = "CodePage = big5"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 168833
        traceData(3) = 100
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control760() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (CNS)"
        ' "x-Chinese-CNS" mixes upper and lower case. A stored value written as "x-chinese-cns"
        ' would match it only under a case-insensitive comparison.
        item.Value = "x-Chinese-CNS"
        item.ToolTip = "CodePage = x-Chinese-CNS"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 168967
        traceData(3) = 117
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control761() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (Eten)"
        ' "x-Chinese-Eten" uses the same mixed casing as the CNS entry above.
        item.Value = "x-Chinese-Eten"
        item.ToolTip = "CodePage = x-Chinese-Eten"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 169118
        traceData(3) = 120
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control762() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (Mac)"
        ' This is the last Chinese Traditional entry, placed before "Croatian (Mac)" because
        ' "Chinese" sorts before "Croatian" ('h' comes before 'r').
        item.Value = "x-mac-chinesetrad"
        item.ToolTip = "CodePage = x-mac-chinesetrad"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 169272
        traceData(3) = 125
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control763() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        ' This is the only Croatian entry, and its value "x-mac-croatian" follows the x-mac-
        ' pattern used by the other Mac entries.
        item.Text = "Croatian (Mac)"
        item.Value = "x-mac-croatian"
        item.ToolTip = "CodePage = x-mac-croatian"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 169431
        traceData(3) = 108
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control764() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (DOS)"
        ' The DOS Cyrillic value is "cp866", not an "ibm…" name. A filter on the "ibm" prefix
        ' would skip this entry.
        item.Value = "cp866"
        item.ToolTip = "CodePage = cp866"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 169573
        traceData(3) = 90
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control765() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (ISO)"
        ' This is the ISO Cyrillic entry, and its tooltip reads "CodePage = iso-8859-5".
        item.Value = "iso-8859-5"
        item.ToolTip = "CodePage = iso-8859-5"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 169697
        traceData(3) = 100
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control766() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (KOI8-R)"
        ' "koi8-r" and the next entry's "koi8-u" differ only in their last character. Any
        ' truncated or prefix match would make the two entries collide.
        item.Value = "koi8-r"
        item.ToolTip = "CodePage = koi8-r"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 169831
        traceData(3) = 95
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control767() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (KOI8-U)"
        ' Apart from that last character, this entry matches the KOI8-R one, including the literal
        ' 95 in slot 3.
        item.Value = "koi8-u"
        item.ToolTip = "CodePage = koi8-u"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 169960
        traceData(3) = 95
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control768() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (Mac)"
        ' This is the Mac Cyrillic entry, and its value is "x-mac-cyrillic".
        item.Value = "x-mac-cyrillic"
        item.ToolTip = "CodePage = x-mac-cyrillic"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 170089
        traceData(3) = 108
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control769() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (Windows)"
        ' "windows-1251" sits between the Mac entry and the Estonian one because of the label
        ' order, not because of its value.
        item.Value = "windows-1251"
        item.ToolTip = "CodePage = windows-1251"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 170231
        traceData(3) = 108
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control770() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Estonian (ISO)"
        ' "iso-8859-13" starts with "iso-8859-1". A prefix test for that shorter name would also
        ' accept this value, so only an exact comparison singles it out.
        item.Value = "iso-8859-13"
        item.ToolTip = "CodePage = iso-8859-13"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 170373
        traceData(3) = 102
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control771() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        ' "Europa" is the only label here without a qualifier in parentheses. It still sorts
        ' between "Estonian (ISO)" and "French Canadian (DOS)".
        item.Text = "Europa"
        ' The value adds an "x-" prefix to the label, giving a tooltip of "CodePage = x-Europa".
        item.Value = "x-Europa"
        item.ToolTip = "CodePage = x-Europa"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 170509
        traceData(3) = 88
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control772() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "French Canadian (DOS)"
        ' "IBM863" is uppercase, while the Greek DOS value "ibm737" below is lowercase. The same
        ' prefix appears in two casings within this class.
        item.Value = "IBM863"
        item.ToolTip = "CodePage = IBM863"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 170631
        traceData(3) = 99
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control773() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "German (IA5)"
        ' "x-IA5-German" keeps its mixed casing exactly as written.
        item.Value = "x-IA5-German"
        item.ToolTip = "CodePage = x-IA5-German"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 170764
        traceData(3) = 102
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control774() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Greek (DOS)"
        ' The Greek DOS value is "ibm737", and the later "Greek, Modern (DOS)" entry uses
        ' "ibm869". The two share the label text "DOS" but no part of their value.
        item.Value = "ibm737"
        item.ToolTip = "CodePage = ibm737"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 170900
        traceData(3) = 89
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control775() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Greek (ISO)"
        ' This is the ISO Greek entry, and its tooltip reads "CodePage = iso-8859-7".
        item.Value = "iso-8859-7"
        item.ToolTip = "CodePage = iso-8859-7"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 171023
        traceData(3) = 97
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control776() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Greek (Mac)"
        ' This is the Mac Greek entry, and its value "x-mac-greek" follows the same x-mac-
        ' pattern.
        item.Value = "x-mac-greek"
        item.ToolTip = "CodePage = x-mac-greek"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 171154
        traceData(3) = 99
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control777() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Greek (Windows)"
        ' "windows-1253" is the Windows Greek entry, and its literal in slot 3 is 105.
        item.Value = "windows-1253"
        item.ToolTip = "CodePage = windows-1253"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 171287
        traceData(3) = 105
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control778() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        ' The comma puts this label after "Greek (Windows)". Both start with "Greek", and the next
        ' character is a space (code 32) in that label and a comma (code 44) in this one, so
        ' ordinal order places the space first.
        item.Text = "Greek, Modern (DOS)"
        item.Value = "ibm869"
        item.ToolTip = "CodePage = ibm869"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 171426
        traceData(3) = 97
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control779() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Hebrew (DOS)"
        ' "DOS-862" is written in uppercase and, unlike the other DOS values here, uses neither an
        ' ibm nor a cp prefix.
        item.Value = "DOS-862"
        item.ToolTip = "CodePage = DOS-862"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 171557
        traceData(3) = 92
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control780() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Hebrew (ISO-Logical)"
        ' "iso-8859-8-I" and the next entry's "iso-8859-8" differ only in the trailing "-I". A
        ' prefix test for "iso-8859-8" would match both, so selection must compare whole values.
        item.Value = "iso-8859-8-I"
        item.ToolTip = "CodePage = iso-8859-8-I"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 171683
        traceData(3) = 110
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control781() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Hebrew (ISO-Visual)"
        ' The visual entry has the shorter value and sorts after the logical one only because its
        ' label ("ISO-Visual") comes after "ISO-Logical".
        item.Value = "iso-8859-8"
        item.ToolTip = "CodePage = iso-8859-8"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 171827
        traceData(3) = 105
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control782() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Hebrew (Mac)"
        ' This is the Mac Hebrew entry, and its value is "x-mac-hebrew".
        item.Value = "x-mac-hebrew"
        item.ToolTip = "CodePage = x-mac-hebrew"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 171966
        traceData(3) = 102
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control783() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Hebrew (Windows)"
        ' "windows-1255" is the last windows-125x value in this class. The others are 1250, 1251,
        ' 1253 and 1257.
        item.Value = "windows-1255"
        item.ToolTip = "CodePage = windows-1255"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 172102
        traceData(3) = 106
        traceData(4) = False
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control784() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        ' This is the final entry. "IBM EBCDIC (Arabic)" follows "Hebrew (Windows)" because 'I'
        ' sorts after 'H'.
        item.Text = "IBM EBCDIC (Arabic)"
        ' "IBM420" is uppercase like "IBM863", and its tooltip reads "CodePage = IBM420".
        item.Value = "IBM420"
        item.ToolTip = "CodePage = IBM420"
        Dim currentPage As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 172242
        traceData(3) = 97
        traceData(4) = False
        ' As in every builder above, the trace call comes before the return, so the item is
        ' already passed on by the time the caller receives it.
        currentPage.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function
End Class
End Namespace
