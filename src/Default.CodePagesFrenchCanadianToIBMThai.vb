' Builds entries for a Telerik RadComboBox that lists code page choices, from "French Canadian
' (DOS)" through the "IBM EBCDIC" variants to "IBM EBCDIC (Thai)". Each private function creates a
' fresh RadComboBoxItem and applies the page's style sheet skin. It then sets a display label, a
' code page name as Value and a tooltip built from that same name, passes the item to
' __PageInspector_SetTraceData, and returns it. None of the functions reads or writes a field or
' calls another, so they can run in any order and every call yields a distinct item.
' DebuggerNonUserCodeAttribute marks each function as non-user code, so the debugger steps over it
' by default.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControl__control843 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control843() As Global.Telerik.Web.UI.RadComboBoxItem
        ' A new item is created on every call and nothing is cached, so two calls give two
        ' separate instances that can be placed in different lists without sharing state.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ' The skin is applied before Text, Value and ToolTip are assigned, so those explicit
        ' values override any of the same properties set by the page's style sheet theme. Moving
        ' this call below them would let the skin overwrite them.
        ctrl.ApplyStyleSheetSkin(Me)
        ' Text is the label the user sees. The builders in this file are numbered in ordinal
        ' alphabetical order of their labels, so a new entry keeps that order only if its number
        ' falls between its neighbours.
        ctrl.Text = "French Canadian (DOS)"
        ' Value is the string that code reading the selection gets back. It is independent of
        ' Text, so renaming the label changes nothing about what a selection of this item yields.
        ctrl.Value = "IBM863"
        ' The tooltip is the literal "CodePage = " followed by the exact Value string, giving
        ' "CodePage = IBM863" here. Nothing derives it, so an edit to Value needs the same edit on
        ' this line.
        ctrl.ToolTip = "CodePage = IBM863"

        ' Runs only after every property is set and just before the return. It receives the item,
        ' Nothing, and a pair of numbers that differ for each builder and are passed through
        ' unchanged.
        Me.__PageInspector_SetTraceData(ctrl,Nothing,185897,99,false)
        ' The configured item goes back to the caller. This function does not add it to any
        ' control, so it appears in a list only where the caller inserts it.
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
        ' The same skeleton repeats: create, skin, set three strings, trace, return. Only the
        ' strings and the two trace numbers change between builders.
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "German (IA5)"
        ' The "x-" prefix and mixed case of "x-IA5-German" are stored exactly as written. Nothing
        ' here trims or changes the case of the string.
        ctrl.Value = "x-IA5-German"
        ' The tooltip reads "CodePage = x-IA5-German", repeating the prefix character for
        ' character.
        ctrl.ToolTip = "CodePage = x-IA5-German"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,186030,102,false)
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
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' This is the first of five labels that begin with "Greek". The parenthesised suffix is
        ' the only part a user can use to tell them apart.
        ctrl.Text = "Greek (DOS)"
        ' "ibm737" is lower case, while the French Canadian entry uses upper case "IBM863". Each
        ' Value keeps the case it was written in, and no normalisation happens here.
        ctrl.Value = "ibm737"
        ctrl.ToolTip = "CodePage = ibm737"

        ' The trace numbers are specific to this builder. Copying a builder to add an entry would
        ' otherwise carry another entry's numbers along.
        Me.__PageInspector_SetTraceData(ctrl,Nothing,186166,89,false)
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
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Greek (ISO)"
        ' "iso-8859-7" is all that distinguishes this entry from "Greek (Mac)" and "Greek
        ' (Windows)" for code that looks at the selected Value.
        ctrl.Value = "iso-8859-7"
        ctrl.ToolTip = "CodePage = iso-8859-7"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,186289,97,false)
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
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Greek (Mac)"
        ' "x-mac-greek" uses the same "x-" form as the German IA5 entry. The tooltip on the next
        ' line must repeat it exactly.
        ctrl.Value = "x-mac-greek"
        ctrl.ToolTip = "CodePage = x-mac-greek"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,186420,99,false)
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
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Greek (Windows)"
        ' The tooltip line below expands this to "CodePage = windows-1253".
        ctrl.Value = "windows-1253"
        ctrl.ToolTip = "CodePage = windows-1253"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,186553,105,false)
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
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' The comma belongs to the label. Because a space sorts before a comma, this entry follows
        ' "Greek (Windows)" in ordinal order.
        ctrl.Text = "Greek, Modern (DOS)"
        ' Lower case, like "ibm737" above, so upper case "IBM" cannot be assumed for the DOS
        ' entries.
        ctrl.Value = "ibm869"
        ctrl.ToolTip = "CodePage = ibm869"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,186692,97,false)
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
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Hebrew (DOS)"
        ' "DOS-862" does not follow the "ibm" pattern of the other DOS entries. Value strings have
        ' no single pattern, so none can be built from the label.
        ctrl.Value = "DOS-862"
        ctrl.ToolTip = "CodePage = DOS-862"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,186823,92,false)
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
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Hebrew (ISO-Logical)"
        ' "iso-8859-8-I" differs from the next builder's "iso-8859-8" only by the trailing "-I".
        ' Dropping that suffix would give both Hebrew ISO entries the same Value, and the two
        ' selections could no longer be told apart.
        ctrl.Value = "iso-8859-8-I"
        ctrl.ToolTip = "CodePage = iso-8859-8-I"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,186949,110,false)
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
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Hebrew (ISO-Visual)"
        ' "iso-8859-8" is a prefix of the previous entry's Value. A prefix test for "iso-8859-8"
        ' would match both Hebrew ISO entries, while a whole-string comparison matches only this
        ' one.
        ctrl.Value = "iso-8859-8"
        ctrl.ToolTip = "CodePage = iso-8859-8"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,187093,105,false)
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
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Hebrew (Mac)"
        ' "x-mac-hebrew" follows the same "x-mac-" pattern as "x-mac-greek".
        ctrl.Value = "x-mac-hebrew"
        ctrl.ToolTip = "CodePage = x-mac-hebrew"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,187232,102,false)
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
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Hebrew (Windows)"
        ' The tooltip becomes "CodePage = windows-1255", following the same rule as every other
        ' builder.
        ctrl.Value = "windows-1255"
        ctrl.ToolTip = "CodePage = windows-1255"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,187368,106,false)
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
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' From this builder to the last, every label starts with "IBM EBCDIC (" and differs only
        ' inside the parentheses. Their alphabetical order is therefore set entirely by that inner
        ' text.
        ctrl.Text = "IBM EBCDIC (Arabic)"
        ' "IBM420" is written in upper case, unlike the lower case DOS entries "ibm737" and
        ' "ibm869".
        ctrl.Value = "IBM420"
        ctrl.ToolTip = "CodePage = IBM420"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,187508,97,false)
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
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Cyrillic Russian)"
        ' "IBM880" belongs to the "Cyrillic Russian" label, and the next builder holds the
        ' Serbian-Bulgarian variant.
        ctrl.Value = "IBM880"
        ctrl.ToolTip = "CodePage = IBM880"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,187639,107,false)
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
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Cyrillic Serbian-Bulgarian)"
        ' "cp1025" uses a "cp" prefix instead of "IBM". The tooltip repeats it as "CodePage =
        ' cp1025", so neighbouring entries are no guide to the prefix.
        ctrl.Value = "cp1025"
        ctrl.ToolTip = "CodePage = cp1025"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,187780,117,false)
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
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Denmark-Norway)"
        ' This is the plain variant. Its "-Euro" twin in the next builder has a different Value,
        ' so the two stay separate selections.
        ctrl.Value = "IBM277"
        ctrl.ToolTip = "CodePage = IBM277"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,187931,105,false)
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
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' The "-Euro" suffix sorts after the plain label because ")" comes before "-" in ordinal
        ' order.
        ctrl.Text = "IBM EBCDIC (Denmark-Norway-Euro)"
        ' "IBM01142" keeps its leading zero because Value is a string. Turning it into a number
        ' would lose that digit.
        ctrl.Value = "IBM01142"
        ctrl.ToolTip = "CodePage = IBM01142"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,188070,114,false)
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
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Finland-Sweden)"
        ' This is paired with the "Finland-Sweden-Euro" entry that follows. The two Values share
        ' no common form, so neither can be derived from the other.
        ctrl.Value = "IBM278"
        ctrl.ToolTip = "CodePage = IBM278"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,188218,105,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control861 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control861() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Finland-Sweden-Euro)"
        ' "IBM01143" is the five-digit form also used by the other "-Euro" entries in this file.
        ctrl.Value = "IBM01143"
        ctrl.ToolTip = "CodePage = IBM01143"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,188357,114,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control862 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control862() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (France)"
        ' The non-Euro France entry. Its tooltip reads "CodePage = IBM297".
        ctrl.Value = "IBM297"
        ctrl.ToolTip = "CodePage = IBM297"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,188505,97,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control863 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control863() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (France-Euro)"
        ' "IBM01147" is the France "-Euro" Value, and the tooltip below repeats it unchanged.
        ctrl.Value = "IBM01147"
        ctrl.ToolTip = "CodePage = IBM01147"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,188636,106,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control864 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control864() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Germany)"
        ' The Germany pair follows the same plain-then-Euro order as the Denmark, Finland and
        ' France pairs above.
        ctrl.Value = "IBM273"
        ctrl.ToolTip = "CodePage = IBM273"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,188776,98,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control865 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control865() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Germany-Euro)"
        ' The tooltip becomes "CodePage = IBM01141".
        ctrl.Value = "IBM01141"
        ctrl.ToolTip = "CodePage = IBM01141"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,188908,107,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control866 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control866() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' This label has no comma, unlike "Greek, Modern (DOS)". The two Greek Modern entries can
        ' be told apart only by label wording and Value.
        ctrl.Text = "IBM EBCDIC (Greek Modern)"
        ' "cp875" is the second "cp"-prefixed Value, alongside "cp1025".
        ctrl.Value = "cp875"
        ctrl.ToolTip = "CodePage = cp875"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,189049,101,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control867 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control867() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' "(Greek)" follows "(Greek Modern)" because a space sorts before ")" in ordinal order.
        ctrl.Text = "IBM EBCDIC (Greek)"
        ctrl.Value = "IBM423"
        ctrl.ToolTip = "CodePage = IBM423"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,189184,96,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control868 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control868() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Hebrew)"
        ' The tooltip on the next line must read "CodePage = IBM424" for it to match this Value.
        ctrl.Value = "IBM424"
        ctrl.ToolTip = "CodePage = IBM424"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,189314,97,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control869 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control869() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Icelandic)"
        ' This is the plain Icelandic entry, and its "-Euro" counterpart follows in the next
        ' builder.
        ctrl.Value = "IBM871"
        ctrl.ToolTip = "CodePage = IBM871"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,189445,100,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control870 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control870() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Icelandic-Euro)"
        ' "IBM01149" must stay distinct from the plain Icelandic Value "IBM871".
        ctrl.Value = "IBM01149"
        ctrl.ToolTip = "CodePage = IBM01149"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,189579,109,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control871 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control871() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (International)"
        ' The "International" label sorts after "Icelandic-Euro" because "n" follows "c" at the
        ' second letter.
        ctrl.Value = "IBM500"
        ctrl.ToolTip = "CodePage = IBM500"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,189722,104,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control872 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control872() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (International-Euro)"
        ' The tooltip repeats the Value to give "CodePage = IBM01148".
        ctrl.Value = "IBM01148"
        ctrl.ToolTip = "CodePage = IBM01148"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,189860,113,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control873 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control873() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Italy)"
        ' The Italy pair keeps the plain-then-Euro order shared by the other country pairs.
        ctrl.Value = "IBM280"
        ctrl.ToolTip = "CodePage = IBM280"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,190007,96,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control874 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control874() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Italy-Euro)"
        ' "IBM01144" is the five-digit "-Euro" form.
        ctrl.Value = "IBM01144"
        ctrl.ToolTip = "CodePage = IBM01144"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,190137,105,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control875 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control875() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' The lower case "katakana" in the label is kept as written, and the label is not used to
        ' build the Value.
        ctrl.Text = "IBM EBCDIC (Japanese katakana)"
        ctrl.Value = "IBM290"
        ctrl.ToolTip = "CodePage = IBM290"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,190276,108,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control876 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control876() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Korean Extended)"
        ' "x-EBCDIC-KoreanExtended" is the longest Value in the file, so its tooltip is also the
        ' longest, "CodePage = x-EBCDIC-KoreanExtended". Nothing here limits the length.
        ctrl.Value = "x-EBCDIC-KoreanExtended"
        ctrl.ToolTip = "CodePage = x-EBCDIC-KoreanExtended"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,190418,140,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control877 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control877() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' "Latin-2" appears in the label while the Value is "IBM870". The hyphen and digit in the
        ' label have no effect on the Value.
        ctrl.Text = "IBM EBCDIC (Multilingual Latin-2)"
        ctrl.Value = "IBM870"
        ctrl.ToolTip = "CodePage = IBM870"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,190592,111,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control878 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control878() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Spain)"
        ' "IBM284" is the plain Spain entry, and the "-Euro" variant comes next.
        ctrl.Value = "IBM284"
        ctrl.ToolTip = "CodePage = IBM284"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,190737,96,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control879 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control879() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "IBM EBCDIC (Spain-Euro)"
        ' "IBM01145" belongs to the last of the plain-then-Euro country pairs in this file.
        ctrl.Value = "IBM01145"
        ctrl.ToolTip = "CodePage = IBM01145"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,190867,105,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control880 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control880() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' This is the last builder and the alphabetical end of the "IBM EBCDIC" group.
        ctrl.Text = "IBM EBCDIC (Thai)"
        ' "IBM-Thai" is a hyphen followed by a word, not digits. Only the tooltip line repeats it,
        ' as "CodePage = IBM-Thai".
        ctrl.Value = "IBM-Thai"
        ctrl.ToolTip = "CodePage = IBM-Thai"

        Me.__PageInspector_SetTraceData(ctrl,Nothing,191006,99,false)
        ' Like every other builder, this one returns a new, unattached item, and it reads or
        ' changes no page state.
        Return ctrl
    End Function
End Class
End Namespace
