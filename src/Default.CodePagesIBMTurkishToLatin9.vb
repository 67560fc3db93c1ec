' Builds one Telerik RadComboBoxItem per text-encoding choice for the system settings page, as
' part of the partial page class that inherits admin_systemsettings_default. Each function runs
' the same steps in the same order: create the item, apply the page's style sheet skin, and set
' Text to the visible label, Value to the encoding name and ToolTip to "CodePage = " followed by
' that Value. It then passes the item to __PageInspector_SetTraceData and returns it. The
' functions read and write no shared fields; the page itself, Me, is the only common object, used
' for skinning and trace data, so they can run in any order. The DebuggerNonUserCode attribute on
' each one makes the debugger step over it.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default
    
    '''<summary>
    '''__BuildControl__control881 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control881() As Global.Telerik.Web.UI.RadComboBoxItem
        ' The item is declared and created fresh on every call, so two calls to the same function
        ' return two separate objects that share no state.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' Skinning comes before the property assignments. The style sheet skin supplies defaults,
        ' and the Text, Value and ToolTip set below replace any the skin provided. Moving this
        ' call after them would let the skin overwrite those settings.
        ctrl.ApplyStyleSheetSkin(Me)
        ' Text is only the label shown in the list; the Value below is what identifies the chosen
        ' encoding.
        ctrl.Text = "IBM EBCDIC (Turkish Latin-5)"
        ctrl.Value = "IBM1026"
        ' The tooltip is the fixed prefix "CodePage = " plus the Value string, so IBM1026 shows as
        ' "CodePage = IBM1026". Nothing derives it, so a change to Value must be repeated here by
        ' hand.
        ctrl.ToolTip = "CodePage = IBM1026"
        ' The trace array holds five elements in a fixed order: the item itself, Nothing, two
        ' integer literals particular to this item, and False. The integers are not computed from
        ' Text or Value.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 191139, 108, False})
        ' The configured item is handed back; this function does not place it in any combo box
        ' itself.
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control882 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control882() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' Me is the page that calls this, and its style sheet theme supplies the skin applied
        ' here.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Turkish)"
        ' The value string is stored exactly as written, with its upper-case IBM prefix.
        ctrl.Value = "IBM905"
        ctrl.ToolTip = "CodePage = IBM905"
        ' Same five-element layout as the first item, with this item's own integer pair, 191281
        ' and 98.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 191281, 98, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control883 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control883() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' Text and Value are set independently, and nothing checks that the label matches the
        ' encoding named by Value.
        ctrl.Text = "IBM EBCDIC (UK)"
        ctrl.Value = "IBM285"
        ctrl.ToolTip = "CodePage = IBM285"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 191413, 93, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control884 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control884() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (UK-Euro)"
        ' IBM01146 keeps its leading zero. Value is a string, so IBM01146 and IBM1146 would count
        ' as different values.
        ctrl.Value = "IBM01146"
        ctrl.ToolTip = "CodePage = IBM01146"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 191540, 102, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control885 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control885() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (US-Canada)"
        ' IBM037 likewise keeps its leading zero as part of the string.
        ctrl.Value = "IBM037"
        ctrl.ToolTip = "CodePage = IBM037"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 191676, 100, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control886 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control886() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (US-Canada-Euro)"
        ctrl.Value = "IBM01140"
        ' The tooltip reads "CodePage = IBM01140", built from the same literal as Value.
        ctrl.ToolTip = "CodePage = IBM01140"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 191810, 109, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control887 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control887() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' This label is the same as the one in control888. The Value, IBM01047 here and IBM00924
        ' there, is the only set property that tells the two items apart.
        ctrl.Text = "IBM Latin-1"
        ctrl.Value = "IBM01047"
        ctrl.ToolTip = "CodePage = IBM01047"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 191953, 93, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control888 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control888() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM Latin-1"
        ' IBM00924 separates this item from control887, whose Text and style are otherwise set the
        ' same way.
        ctrl.Value = "IBM00924"
        ctrl.ToolTip = "CodePage = IBM00924"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 192080, 93, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control889 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control889() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Icelandic (DOS)"
        ' Unlike the upper-case IBM values above, this Value is lower case. The string is kept as
        ' written, so a case-sensitive match against it must use ibm861.
        ctrl.Value = "ibm861"
        ctrl.ToolTip = "CodePage = ibm861"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 192207, 93, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control890 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control890() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM5550 Taiwan"
        ' x-cp20003 is kept exactly as written, and the tooltip copies it character for character.
        ctrl.Value = "x-cp20003"
        ctrl.ToolTip = "CodePage = x-cp20003"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 192334, 98, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control891 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control891() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' As in every builder here, the skin is applied before the three properties so that they
        ' take precedence over it.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Icelandic (DOS)"
        ctrl.Value = "ibm861"
        ctrl.ToolTip = "CodePage = ibm861"
        ' The integer pair here, 192466 and 93, belongs to this item alone, even though its Text
        ' and Value appear earlier as well.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 192466, 93, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control892 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control892() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Icelandic (Mac)"
        ' The hyphenated lower-case name is the Value; "Icelandic (Mac)" is only the label.
        ctrl.Value = "x-mac-icelandic"
        ctrl.ToolTip = "CodePage = x-mac-icelandic"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 192593, 111, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control893 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control893() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' The ten ISCII items, from here through control902, share one pattern. Each Value is
        ' x-iscii- plus a two-letter code, here as, and each Text is "ISCII " plus a language
        ' name.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Assamese"
        ctrl.Value = "x-iscii-as"
        ctrl.ToolTip = "CodePage = x-iscii-as"
        ' The trace integers 192738 and 100 are literals for this item and follow the same
        ' five-element layout.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 192738, 100, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control894 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control894() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Bengali"
        ' The two-letter suffix be is the only part of this Value that differs from the other
        ' ISCII entries.
        ctrl.Value = "x-iscii-be"
        ctrl.ToolTip = "CodePage = x-iscii-be"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 192872, 99, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control895 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control895() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Devanagari"
        ' The suffix de marks this entry; the tooltip reads "CodePage = x-iscii-de".
        ctrl.Value = "x-iscii-de"
        ctrl.ToolTip = "CodePage = x-iscii-de"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 193005, 102, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control896 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control896() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Gujarati"
        ' Value x-iscii-gu follows the same x-iscii- prefix rule as its neighbours.
        ctrl.Value = "x-iscii-gu"
        ctrl.ToolTip = "CodePage = x-iscii-gu"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 193141, 100, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control897 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control897() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Kannada"
        ' Suffix ka; as in the other entries, Text and Value are independent literals.
        ctrl.Value = "x-iscii-ka"
        ctrl.ToolTip = "CodePage = x-iscii-ka"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 193275, 99, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control898 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control898() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Malayalam"
        ' Suffix ma; the tooltip below must carry the same string.
        ctrl.Value = "x-iscii-ma"
        ctrl.ToolTip = "CodePage = x-iscii-ma"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 193408, 101, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control899 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control899() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Oriya"
        ' Suffix or; the Value stays lower case like every ISCII entry here.
        ctrl.Value = "x-iscii-or"
        ctrl.ToolTip = "CodePage = x-iscii-or"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 193543, 97, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control900 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control900() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Punjabi"
        ' Suffix pa, following the same pattern as the other ISCII entries.
        ctrl.Value = "x-iscii-pa"
        ctrl.ToolTip = "CodePage = x-iscii-pa"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 193674, 99, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control901 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control901() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Tamil"
        ' Suffix ta; this and the next item end the ISCII group.
        ctrl.Value = "x-iscii-ta"
        ctrl.ToolTip = "CodePage = x-iscii-ta"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 193807, 97, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control902 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control902() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISCII Telugu"
        ctrl.Value = "x-iscii-te"
        ctrl.ToolTip = "CodePage = x-iscii-te"
        ' Last ISCII item in the sequence, with its own integer pair, 193938 and 98.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 193938, 98, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control903 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control903() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ISO-6937"
        ' The label is ISO-6937, while the stored Value is x-cp20269; only Value and ToolTip carry
        ' that name.
        ctrl.Value = "x-cp20269"
        ctrl.ToolTip = "CodePage = x-cp20269"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 194070, 92, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control904 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control904() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (EUC)"
        ' euc-jp here and EUC-JP in control905 differ only in letter case. A case-sensitive
        ' comparison of Value treats them as two values, and a case-insensitive one treats them as
        ' the same.
        ctrl.Value = "euc-jp"
        ctrl.ToolTip = "CodePage = euc-jp"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 194196, 92, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control905 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control905() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (JIS 0208-1990 and 0212-1990)"
        ' The upper-case spelling is kept as is, and the tooltip copies it the same way.
        ctrl.Value = "EUC-JP"
        ctrl.ToolTip = "CodePage = EUC-JP"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 194322, 116, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control906 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control906() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (JIS)"
        ' The value contains hyphens and digits and is stored verbatim.
        ctrl.Value = "iso-2022-jp"
        ctrl.ToolTip = "CodePage = iso-2022-jp"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 194472, 102, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control907 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control907() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (JIS-Allow 1 byte Kana - SO/SI)"
        ctrl.Value = "iso-2022-jp"
        ctrl.ToolTip = "CodePage = iso-2022-jp"
        ' The second integer, 128, is larger than in most items here; like the others, it is a
        ' literal and not derived from anything set above.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 194608, 128, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control908 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control908() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (JIS-Allow 1 byte Kana)"
        ' csISO2022JP is mixed-case and is stored and shown in the tooltip exactly so.
        ctrl.Value = "csISO2022JP"
        ctrl.ToolTip = "CodePage = csISO2022JP"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 194770, 120, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control909 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control909() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (Mac)"
        ' The label "Japanese (Mac)" and the Value x-mac-japanese are set separately; a change to
        ' one leaves the other alone.
        ctrl.Value = "x-mac-japanese"
        ctrl.ToolTip = "CodePage = x-mac-japanese"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 194924, 108, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control910 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control910() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Japanese (Shift-JIS)"
        ' shift_jis uses an underscore, kept exactly in both Value and ToolTip.
        ctrl.Value = "shift_jis"
        ctrl.ToolTip = "CodePage = shift_jis"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 195066, 104, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control911 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control911() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Korean"
        ' ks_c_5601-1987 mixes underscores and a hyphen and is copied character for character into
        ' the tooltip.
        ctrl.Value = "ks_c_5601-1987"
        ctrl.ToolTip = "CodePage = ks_c_5601-1987"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 195204, 100, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control912 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control912() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Korean (EUC)"
        ' Lower-case euc-kr, following the same pattern as the other EUC entries.
        ctrl.Value = "euc-kr"
        ctrl.ToolTip = "CodePage = euc-kr"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 195338, 90, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control913 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control913() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Korean (ISO)"
        ' Value iso-2022-kr; the tooltip below repeats it after the prefix.
        ctrl.Value = "iso-2022-kr"
        ctrl.ToolTip = "CodePage = iso-2022-kr"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 195462, 100, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control914 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control914() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Korean (Johab)"
        ' Johab is capitalised only at its first letter and is stored that way.
        ctrl.Value = "Johab"
        ctrl.ToolTip = "CodePage = Johab"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 195596, 90, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control915 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control915() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Korean (Mac)"
        ' Follows the x-mac- naming used by the other Mac entries in this class.
        ctrl.Value = "x-mac-korean"
        ctrl.ToolTip = "CodePage = x-mac-korean"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 195720, 102, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control916 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control916() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Korean Wansung"
        ' x-cp20949 takes the same x-cp form as control890 and control903.
        ctrl.Value = "x-cp20949"
        ctrl.ToolTip = "CodePage = x-cp20949"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 195856, 98, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control917 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control917() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Latin 3 (ISO)"
        ' iso-8859-3 is stored in lower case with hyphens.
        ctrl.Value = "iso-8859-3"
        ctrl.ToolTip = "CodePage = iso-8859-3"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 195988, 99, False})
        Return ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control918 control.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control918() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Latin 9 (ISO)"
        ' iso-8859-15 is the value of the last item built in this class; its tooltip reads
        ' "CodePage = iso-8859-15".
        ctrl.Value = "iso-8859-15"
        ctrl.ToolTip = "CodePage = iso-8859-15"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 196121, 101, False})
        ' As with every builder here, the item is returned after the trace call, fully configured.
        Return ctrl
    End Function
    
End Class
End Namespace
