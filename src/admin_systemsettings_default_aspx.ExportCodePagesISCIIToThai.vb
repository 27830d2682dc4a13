' Builds the encoding choices of a Telerik drop-down, one method per entry. Each creates a fresh
' RadComboBoxItem and applies the page's stylesheet skin. It then sets Text to the label users
' see, Value to an encoding name, and ToolTip to "CodePage = " followed by that same name. The
' item then goes to __PageInspector_SetTraceData with Nothing, two numeric literals and False, and
' is returned. The methods share no fields and do not call one another; the only common input is
' the page itself, passed as Me. Ordered by numeric suffix, the labels run alphabetically from
' ISCII Bengali to Thai (Windows).
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControl__control823 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control823() As Global.Telerik.Web.UI.RadComboBoxItem
        ' ctrl is what the method returns, while __ctrl is the variable every setup step goes
        ' through; both end up naming the same single item.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        ' A new item is made on each call, so no instance is shared: calling the method twice
        ' yields two separate items with equal settings.
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        ' Skin settings from the page's stylesheet theme are applied first, so the Text, Value and
        ' ToolTip assignments that follow take precedence over any skin value for those
        ' properties.
        __ctrl.ApplyStyleSheetSkin(Me)
        
        __ctrl.Text = "ISCII Bengali"
        
        ' Value, not Text, identifies the choice; a RadComboBox reports the selected item's Value,
        ' here x-iscii-be, as its selected value.
        __ctrl.Value = "x-iscii-be"
        
        ' Derived from Value by prefixing "CodePage = ", so x-iscii-be gives "CodePage =
        ' x-iscii-be". Nothing links the two at run time, so an edit to Value must be repeated
        ' here by hand.
        __ctrl.ToolTip = "CodePage = x-iscii-be"
        ' Runs only after all three properties are set, so it sees the finished item; the
        ' arguments are the item, Nothing, two numeric literals that differ from builder to
        ' builder, and False.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 177606, 99, False)
        ' Copies the reference, not the object, so the returned item is the one configured above.
        ctrl = __ctrl
        
        ' Nothing in this method adds the item to any collection, so placing it in a list is up to
        ' the caller.
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control824 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control824() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' Text and Value are set independently; editing this label leaves the value below
        ' unchanged, and vice versa.
        __ctrl.Text = "ISCII Devanagari"
        
        ' Differs from the previous entry's x-iscii-be only in its two-letter suffix, which is the
        ' sole thing distinguishing the nine ISCII values.
        __ctrl.Value = "x-iscii-de"
        
        ' Tooltip string: "CodePage = " plus x-iscii-de.
        __ctrl.ToolTip = "CodePage = x-iscii-de"
        ' Same call shape as in the other builders: the configured item, Nothing, two numeric
        ' literals specific to this method, and False.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 177739, 102, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control825 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control825() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' Third of nine ISCII labels; control823 through control831 cover them in alphabetical
        ' order, Bengali to Telugu.
        __ctrl.Text = "ISCII Gujarati"
        
        ' x-iscii-gu is what code reading the selection receives; the label above is for display
        ' only.
        __ctrl.Value = "x-iscii-gu"
        
        ' Example of the shared pattern: Value x-iscii-gu yields "CodePage = x-iscii-gu".
        __ctrl.ToolTip = "CodePage = x-iscii-gu"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 177875, 100, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control826 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control826() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' The label names Kannada in full, while the value below carries only the suffix ka.
        __ctrl.Text = "ISCII Kannada"
        
        __ctrl.Value = "x-iscii-ka"
        
        ' Repeats the value with the "CodePage = " prefix, so hovering shows x-iscii-ka rather
        ' than the label.
        __ctrl.ToolTip = "CodePage = x-iscii-ka"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 178009, 99, False)
        ' Both locals now refer to the one item configured above.
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control827 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control827() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' Label for the fifth ISCII entry.
        __ctrl.Text = "ISCII Malayalam"
        
        ' The suffix ma is all that sets this value apart from the other eight x-iscii- values.
        __ctrl.Value = "x-iscii-ma"
        
        __ctrl.ToolTip = "CodePage = x-iscii-ma"
        ' Called once per built item, just before the handoff to ctrl.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 178142, 101, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control828 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control828() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' Oriya entry; within the ISCII group, method order matches alphabetical label order.
        __ctrl.Text = "ISCII Oriya"
        
        __ctrl.Value = "x-iscii-or"
        
        ' Tooltip example: "CodePage = x-iscii-or", built from the value, not from the label.
        __ctrl.ToolTip = "CodePage = x-iscii-or"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 178277, 97, False)
        ctrl = __ctrl
        
        ' Returns the instance created at the top of this method.
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control829 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control829() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        ' The skin is applied while the item still holds only default property values.
        __ctrl.ApplyStyleSheetSkin(Me)
        
        __ctrl.Text = "ISCII Punjabi"
        
        ' x-iscii-pa is the value stored for the Punjabi label.
        __ctrl.Value = "x-iscii-pa"
        
        ' Hover text repeats the value after "CodePage = ".
        __ctrl.ToolTip = "CodePage = x-iscii-pa"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 178408, 99, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control830 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control830() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' Tamil label; the value below uses the suffix ta.
        __ctrl.Text = "ISCII Tamil"
        
        __ctrl.Value = "x-iscii-ta"
        
        __ctrl.ToolTip = "CodePage = x-iscii-ta"
        ' Passes the item together with Nothing, this builder's own literal numbers and False.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 178541, 97, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control831 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control831() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' Last of the nine ISCII entries; the next builder moves on to the ISO-6937 label.
        __ctrl.Text = "ISCII Telugu"
        
        ' x-iscii-te differs from x-iscii-ta, the Tamil value, by a single letter.
        __ctrl.Value = "x-iscii-te"
        
        ' Gives "CodePage = x-iscii-te".
        __ctrl.ToolTip = "CodePage = x-iscii-te"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 178672, 98, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control832 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control832() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' Here the label and the value share no text: the list shows ISO-6937 while the value is
        ' x-cp20269.
        __ctrl.Text = "ISO-6937"
        
        __ctrl.Value = "x-cp20269"
        
        ' Because the tooltip is built from the value, users hovering this entry see x-cp20269,
        ' not the ISO-6937 label.
        __ctrl.ToolTip = "CodePage = x-cp20269"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 178804, 92, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control833 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control833() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' First of seven Japanese labels, control833 through control839.
        __ctrl.Text = "Japanese (EUC)"
        
        ' Lower-case euc-jp; the next entry stores EUC-JP, so the two values are equal under any
        ' case-insensitive comparison and differ only under an exact one.
        __ctrl.Value = "euc-jp"
        
        ' The tooltip "CodePage = euc-jp" keeps the lower case of the value.
        __ctrl.ToolTip = "CodePage = euc-jp"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 178930, 92, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control834 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control834() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' This label differs from the previous entry's, even though the values match apart from
        ' case.
        __ctrl.Text = "Japanese (JIS 0208-1990 and 0212-1990)"
        
        ' Upper-case EUC-JP; code that looks up an item by this value must compare
        ' case-sensitively to reach this entry rather than control833's.
        __ctrl.Value = "EUC-JP"
        
        ' Tooltip keeps the upper case: "CodePage = EUC-JP".
        __ctrl.ToolTip = "CodePage = EUC-JP"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 179056, 116, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control835 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control835() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' Shortest of the JIS labels, so it sorts ahead of the two JIS-Allow entries.
        __ctrl.Text = "Japanese (JIS)"
        
        ' The same value, iso-2022-jp, is also given to control836; only the labels tell these two
        ' entries apart, so code that selects an item by value cannot distinguish them.
        __ctrl.Value = "iso-2022-jp"
        
        ' Identical to control836's tooltip, since both derive from the same value.
        __ctrl.ToolTip = "CodePage = iso-2022-jp"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 179206, 102, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control836 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control836() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' Text is the only property of this item that differs from control835's.
        __ctrl.Text = "Japanese (JIS-Allow 1 byte Kana - SO/SI)"
        
        ' Repeats control835's value; whichever of the two entries is chosen, the selected value
        ' reads iso-2022-jp.
        __ctrl.Value = "iso-2022-jp"
        
        __ctrl.ToolTip = "CodePage = iso-2022-jp"
        ' Still receives its own literal numbers, unlike its value and tooltip, which match the
        ' previous builder.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 179342, 128, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control837 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control837() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' Same label as control836's minus the " - SO/SI" tail, which is why it sorts after it.
        __ctrl.Text = "Japanese (JIS-Allow 1 byte Kana)"
        
        ' csISO2022JP is a distinct string from iso-2022-jp, so this entry, unlike the two before
        ' it, has a value of its own.
        __ctrl.Value = "csISO2022JP"
        
        ' Mixed case is carried into the tooltip: "CodePage = csISO2022JP".
        __ctrl.ToolTip = "CodePage = csISO2022JP"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 179504, 120, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control838 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control838() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        __ctrl.Text = "Japanese (Mac)"
        
        ' x-mac-japanese; the Korean, Romanian and Thai Mac entries follow the same x-mac- pattern
        ' further down.
        __ctrl.Value = "x-mac-japanese"
        
        __ctrl.ToolTip = "CodePage = x-mac-japanese"
        ' The trace call happens before ctrl is assigned, so it acts on __ctrl directly.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 179658, 108, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control839 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control839() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' Last Japanese label; the Korean group starts with the next builder.
        __ctrl.Text = "Japanese (Shift-JIS)"
        
        ' Written with an underscore, shift_jis, and stored exactly as typed.
        __ctrl.Value = "shift_jis"
        
        ' Tooltip: "CodePage = shift_jis".
        __ctrl.ToolTip = "CodePage = shift_jis"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 179800, 104, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control840 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control840() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' Plain "Korean" sorts before every "Korean (...)" label, so this entry leads the six-item
        ' Korean group.
        __ctrl.Text = "Korean"
        
        ' Value ks_c_5601-1987 mixes underscores and hyphens; it is kept verbatim, and the tooltip
        ' below repeats it.
        __ctrl.Value = "ks_c_5601-1987"
        
        __ctrl.ToolTip = "CodePage = ks_c_5601-1987"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 179938, 100, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control841 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control841() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        __ctrl.Text = "Korean (EUC)"
        
        ' euc-kr has the same form as control833's euc-jp; unlike the Japanese pair, no other
        ' entry shares this value in any case.
        __ctrl.Value = "euc-kr"
        
        ' Gives "CodePage = euc-kr".
        __ctrl.ToolTip = "CodePage = euc-kr"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 180072, 90, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control842 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control842() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        __ctrl.Text = "Korean (ISO)"
        
        ' iso-2022-kr follows the same hyphenated lower-case form as iso-2022-jp but appears in
        ' only this one entry.
        __ctrl.Value = "iso-2022-kr"
        
        __ctrl.ToolTip = "CodePage = iso-2022-kr"
        ' Called with the configured item before it is returned.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 180196, 100, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control843 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control843() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        __ctrl.Text = "Korean (Johab)"
        
        ' Johab starts with a capital letter, the only mixed-case value in the Korean group; the
        ' string is used unchanged.
        __ctrl.Value = "Johab"
        
        ' Tooltip: "CodePage = Johab".
        __ctrl.ToolTip = "CodePage = Johab"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 180330, 90, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control844 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control844() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        __ctrl.Text = "Korean (Mac)"
        
        ' x-mac-korean, one of the four x-mac- values in this set.
        __ctrl.Value = "x-mac-korean"
        
        __ctrl.ToolTip = "CodePage = x-mac-korean"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 180454, 102, False)
        ' ctrl now refers to the same object as __ctrl; no copy of the item is made.
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control845 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control845() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' Last Korean label; "Korean Wansung" sorts after all the parenthesised Korean labels
        ' because "(" precedes "W".
        __ctrl.Text = "Korean Wansung"
        
        ' x-cp20949 is one of five values here made of an x-cp prefix followed by digits.
        __ctrl.Value = "x-cp20949"
        
        ' Gives "CodePage = x-cp20949".
        __ctrl.ToolTip = "CodePage = x-cp20949"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 180590, 98, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control846 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control846() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' Latin 3 label; the Latin 9 entry follows.
        __ctrl.Text = "Latin 3 (ISO)"
        
        ' iso-8859-3 and the next entry's iso-8859-15 share the iso-8859- prefix and differ only
        ' in the trailing number.
        __ctrl.Value = "iso-8859-3"
        
        __ctrl.ToolTip = "CodePage = iso-8859-3"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 180722, 99, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control847 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control847() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        __ctrl.Text = "Latin 9 (ISO)"
        
        __ctrl.Value = "iso-8859-15"
        
        ' Hover text "CodePage = iso-8859-15".
        __ctrl.ToolTip = "CodePage = iso-8859-15"
        ' The item, Nothing, this builder's literals and False go to the trace call before the
        ' handoff.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 180855, 101, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control848 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control848() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' Nordic (DOS) sorts before Norwegian (IA5) because "d" precedes "w".
        __ctrl.Text = "Nordic (DOS)"
        
        ' IBM865 is upper-case with no separator; the other IBM values in this set keep that form.
        __ctrl.Value = "IBM865"
        
        __ctrl.ToolTip = "CodePage = IBM865"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 180990, 90, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control849 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control849() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        __ctrl.Text = "Norwegian (IA5)"
        
        ' x-IA5-Norwegian mixes cases; the Swedish entry later uses the matching x-IA5- prefix.
        __ctrl.Value = "x-IA5-Norwegian"
        
        ' Gives "CodePage = x-IA5-Norwegian".
        __ctrl.ToolTip = "CodePage = x-IA5-Norwegian"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 181114, 111, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control850 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control850() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' First of three OEM labels, control850 to control852.
        __ctrl.Text = "OEM Cyrillic"
        
        ' IBM855 is the value for an OEM label, as are IBM00858 and IBM437 in the next two
        ' builders.
        __ctrl.Value = "IBM855"
        
        __ctrl.ToolTip = "CodePage = IBM855"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 181259, 90, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control851 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control851() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        __ctrl.Text = "OEM Multilingual Latin I"
        
        ' IBM00858 keeps its leading zeros; dropping them would produce a different string from
        ' the one stored here.
        __ctrl.Value = "IBM00858"
        
        ' Gives "CodePage = IBM00858", zeros included.
        __ctrl.ToolTip = "CodePage = IBM00858"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 181383, 106, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control852 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control852() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        __ctrl.Text = "OEM United States"
        
        ' Last OEM entry; its value IBM437 shares only the IBM prefix with the two before it.
        __ctrl.Value = "IBM437"
        
        __ctrl.ToolTip = "CodePage = IBM437"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 181523, 95, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control853 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control853() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' Portuguese (DOS) is the only label starting with P, between the OEM and Romanian groups.
        __ctrl.Text = "Portuguese (DOS)"
        
        ' IBM860; as with IBM865 for Nordic (DOS), a DOS label pairs with an IBM value.
        __ctrl.Value = "IBM860"
        
        __ctrl.ToolTip = "CodePage = IBM860"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 181652, 94, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control854 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control854() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        __ctrl.Text = "Romanian (Mac)"
        
        ' x-mac-romanian, the third x-mac- value in label order.
        __ctrl.Value = "x-mac-romanian"
        
        ' Gives "CodePage = x-mac-romanian".
        __ctrl.ToolTip = "CodePage = x-mac-romanian"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 181780, 108, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control855 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control855() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        __ctrl.Text = "Swedish (IA5)"
        
        ' x-IA5-Swedish pairs with x-IA5-Norwegian; only the part after the second hyphen differs.
        __ctrl.Value = "x-IA5-Swedish"
        
        ' Gives "CodePage = x-IA5-Swedish".
        __ctrl.ToolTip = "CodePage = x-IA5-Swedish"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 181922, 105, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control856 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control856() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' "T.61" sorts before "TCA Taiwan" because the period precedes the letter C.
        __ctrl.Text = "T.61"
        
        ' Value x-cp20261 has no text in common with the T.61 label; the tooltip shows the value.
        __ctrl.Value = "x-cp20261"
        
        __ctrl.ToolTip = "CodePage = x-cp20261"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 182061, 88, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control857 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control857() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' TCA Taiwan and the next entry, TeleText Taiwan, both end in Taiwan, yet uppercase C
        ' sorts before lowercase e, placing this one first.
        __ctrl.Text = "TCA Taiwan"
        
        ' x-cp20001 differs from the next entry's x-cp20004 only in its last digit.
        __ctrl.Value = "x-cp20001"
        
        __ctrl.ToolTip = "CodePage = x-cp20001"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 182183, 94, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control858 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control858() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        __ctrl.Text = "TeleText Taiwan"
        
        ' Last x-cp value in the set.
        __ctrl.Value = "x-cp20004"
        
        ' Gives "CodePage = x-cp20004".
        __ctrl.ToolTip = "CodePage = x-cp20004"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 182311, 99, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control859 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control859() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' Thai (Mac) precedes Thai (Windows) alphabetically, so the two Thai entries close the
        ' list in this order.
        __ctrl.Text = "Thai (Mac)"
        
        ' x-mac-thai is the fourth and last x-mac- value.
        __ctrl.Value = "x-mac-thai"
        
        __ctrl.ToolTip = "CodePage = x-mac-thai"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 182444, 96, False)
        ctrl = __ctrl
        
        Return ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control860 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control860() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        
        __ctrl.ApplyStyleSheetSkin(Me)
        
        ' Final label in the alphabetical run that begins with ISCII Bengali.
        __ctrl.Text = "Thai (Windows)"
        
        ' windows-874 is the only value here with a windows- prefix.
        __ctrl.Value = "windows-874"
        
        ' Gives "CodePage = windows-874".
        __ctrl.ToolTip = "CodePage = windows-874"
        ' Last trace call in the series, made with this builder's item, its literals and False.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 182574, 102, False)
        ctrl = __ctrl
        
        ' Hands back a new item that this method has not added to any collection; the caller
        ' decides where it goes.
        Return ctrl
        
    End Function
    
End Class
End Namespace
