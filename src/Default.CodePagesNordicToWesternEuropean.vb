' Builds 32 drop-down entries for a Telerik RadComboBox on the system settings page. Each entry
' pairs a readable label such as "Turkish (ISO)" with a code page identifier such as "iso-8859-9".
' Every builder follows the same steps: create a fresh item, apply the page's stylesheet skin, set
' Text, Value and ToolTip, pass a five-slot array holding the item to
' __PageInspector_SetTraceData, and return the item. The builders share no state. Me serves only
' as the skin source and as the receiver of the trace arrays.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Creates the "Nordic (DOS)" entry. DebuggerNonUserCode makes the debugger treat this method
    ''' as non-user code, so stepping passes over it; every builder here carries it. Each call
    ''' constructs a new item, so two calls yield two distinct items with equal settings. The method
    ''' only builds and returns the item and adds it to no control itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control919() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ' The skin is applied before any property is set, so anything a stylesheet skin puts into
        ' Text or ToolTip is overwritten by the assignments below. Moving this call after them
        ' would let the skin values win.
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Nordic (DOS)"
        ' Value is the string a selection reports, while Text is only what the user reads.
        ' "IBM865" is stored exactly as written, case included, so any code matching values by
        ' string must use this spelling.
        item.Value = "IBM865"
        ' The tooltip is always "CodePage = " followed by the Value string, so a changed Value
        ' needs the same change here to keep them in step.
        item.ToolTip = "CodePage = IBM865"
        ' In Visual Basic the declared bound is the upper index, so traceData(4) has five slots,
        ' numbered 0 through 4.
        Dim traceData(4) As Object
        ' Slot 0 carries the item just built, so the receiver of the array gets the very object
        ' this method returns.
        traceData(0) = item
        traceData(1) = Nothing
        ' Slots 2 and 3 hold a fixed pair of literals for this entry, here 196256 and 90. They are
        ' passed on unchanged and nothing else in the method reads them.
        traceData(2) = 196256
        traceData(3) = 90
        ' Slots 1 and 4 are Nothing and False in all 32 builders; only slots 0, 2 and 3 vary from
        ' entry to entry.
        traceData(4) = False
        ' This call is made after every property is set and just before the return, so the item in
        ' slot 0 is already fully configured when the array is handed over.
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Norwegian (IA5)" entry with value "x-IA5-Norwegian". Its steps match the first
    ''' builder; only the label, value, tooltip and the two numeric trace slots differ.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control920() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Norwegian (IA5)"
        item.Value = "x-IA5-Norwegian"
        item.ToolTip = "CodePage = x-IA5-Norwegian"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        ' The third slot rises from builder to builder: 196256 in the first, 196380 here, up to
        ' 200386 in the last.
        traceData(2) = 196380
        traceData(3) = 111
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "OEM Cyrillic" entry, value "IBM855". The three OEM labels follow one another as
    ''' Cyrillic, Multilingual, United States, matching the alphabetical order of the words after
    ''' "OEM".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control921() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "OEM Cyrillic"
        item.Value = "IBM855"
        item.ToolTip = "CodePage = IBM855"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 196525
        traceData(3) = 90
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "OEM Multilingual Latin I" entry. Its value "IBM00858" keeps its zero padding,
    ''' so it differs as a string from a form such as "IBM858".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control922() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "OEM Multilingual Latin I"
        item.Value = "IBM00858"
        item.ToolTip = "CodePage = IBM00858"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 196649
        traceData(3) = 106
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "OEM United States" entry with value "IBM437", the last of the three OEM labels.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control923() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "OEM United States"
        item.Value = "IBM437"
        item.ToolTip = "CodePage = IBM437"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 196789
        traceData(3) = 95
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Portuguese (DOS)" entry with value "IBM860" in upper case, like the other
    ''' uppercase IBM values here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control924() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Portuguese (DOS)"
        item.Value = "IBM860"
        item.ToolTip = "CodePage = IBM860"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 196918
        traceData(3) = 94
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Romanian (Mac)" entry with value "x-mac-romanian". Mac entries use lowercase
    ''' "x-mac-" values throughout this file.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control925() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Romanian (Mac)"
        item.Value = "x-mac-romanian"
        item.ToolTip = "CodePage = x-mac-romanian"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 197046
        traceData(3) = 108
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Swedish (IA5)" entry. Its value "x-IA5-Swedish" follows the same "x-IA5-"
    ''' pattern as the Norwegian entry and the plain "x-IA5" Western European entry.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control926() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Swedish (IA5)"
        item.Value = "x-IA5-Swedish"
        item.ToolTip = "CodePage = x-IA5-Swedish"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 197188
        traceData(3) = 105
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "T.61" entry with value "x-cp20261". It sorts before "TCA Taiwan" because the
    ''' period comes before any letter.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control927() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "T.61"
        item.Value = "x-cp20261"
        item.ToolTip = "CodePage = x-cp20261"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 197327
        traceData(3) = 88
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "TCA Taiwan" entry, value "x-cp20001". It precedes "TeleText Taiwan" because,
    ''' ignoring case, "c" comes before "e" in the second character.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control928() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "TCA Taiwan"
        item.Value = "x-cp20001"
        item.ToolTip = "CodePage = x-cp20001"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 197449
        traceData(3) = 94
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "TeleText Taiwan" entry with value "x-cp20004". The Taiwan entries here are not
    ''' grouped together: "Wang Taiwan" appears much later because ordering is by the whole label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control929() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "TeleText Taiwan"
        item.Value = "x-cp20004"
        item.ToolTip = "CodePage = x-cp20004"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 197577
        traceData(3) = 99
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Thai (Mac)" entry, value "x-mac-thai". It comes before "Thai (Windows)"
    ''' because, after the shared "Thai (", "M" precedes "W".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control930() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Thai (Mac)"
        item.Value = "x-mac-thai"
        item.ToolTip = "CodePage = x-mac-thai"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 197710
        traceData(3) = 96
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Thai (Windows)" entry with value "windows-874", lowercase like most Windows
    ''' values here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control931() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Thai (Windows)"
        item.Value = "windows-874"
        item.ToolTip = "CodePage = windows-874"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 197840
        traceData(3) = 102
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Turkish (DOS)" entry. Its value "ibm857" is lowercase, unlike "IBM865" or
    ''' "IBM860", and is stored with exactly that case.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control932() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Turkish (DOS)"
        item.Value = "ibm857"
        item.ToolTip = "CodePage = ibm857"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 197976
        traceData(3) = 91
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Turkish (ISO)" entry with value "iso-8859-9". The four Turkish labels run DOS,
    ''' ISO, Mac, Windows, which is alphabetical by the parenthesised word.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control933() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Turkish (ISO)"
        item.Value = "iso-8859-9"
        item.ToolTip = "CodePage = iso-8859-9"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 198101
        traceData(3) = 99
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Turkish (Mac)" entry with value "x-mac-turkish".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control934() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Turkish (Mac)"
        item.Value = "x-mac-turkish"
        item.ToolTip = "CodePage = x-mac-turkish"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 198234
        traceData(3) = 105
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Turkish (Windows)" entry with value "windows-1254", the last of the four
    ''' Turkish entries.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control935() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Turkish (Windows)"
        item.Value = "windows-1254"
        item.ToolTip = "CodePage = windows-1254"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 198373
        traceData(3) = 107
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Ukrainian (Mac)" entry with value "x-mac-ukrainian". It precedes the Unicode
    ''' group because, ignoring case, "k" comes before "n".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control936() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Ukrainian (Mac)"
        item.Value = "x-mac-ukrainian"
        item.ToolTip = "CodePage = x-mac-ukrainian"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 198514
        traceData(3) = 111
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the plain "Unicode" entry. Its value is "utf-16", and the label is shorter than
    ''' every other Unicode label, so it heads that group.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control937() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Unicode"
        item.Value = "utf-16"
        item.ToolTip = "CodePage = utf-16"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 198659
        traceData(3) = 85
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Unicode (Big endian)" entry with value "unicodeFFFE". "B" precedes "U", so it
    ''' comes before the UTF-labelled entries.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control938() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Unicode (Big endian)"
        item.Value = "unicodeFFFE"
        item.ToolTip = "CodePage = unicodeFFFE"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 198778
        traceData(3) = 108
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Unicode (UTF-32 Big endian)" entry with value "utf-32BE". It comes before
    ''' "Unicode (UTF-32)" because, after the shared "UTF-32", a space precedes the closing
    ''' parenthesis.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control939() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Unicode (UTF-32 Big endian)"
        item.Value = "utf-32BE"
        item.ToolTip = "CodePage = utf-32BE"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 198920
        traceData(3) = 109
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Unicode (UTF-32)" entry with value "utf-32". It comes before "UTF-7" and
    ''' "UTF-8" because the comparison goes character by character, and "3" precedes "7".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control940() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Unicode (UTF-32)"
        item.Value = "utf-32"
        item.ToolTip = "CodePage = utf-32"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 199063
        traceData(3) = 94
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Unicode (UTF-7)" entry with value "utf-7".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control941() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Unicode (UTF-7)"
        item.Value = "utf-7"
        item.ToolTip = "CodePage = utf-7"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 199191
        traceData(3) = 91
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Unicode (UTF-8)" entry with value "utf-8", the last of the Unicode group.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control942() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Unicode (UTF-8)"
        item.Value = "utf-8"
        item.ToolTip = "CodePage = utf-8"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 199316
        traceData(3) = 91
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "US-ASCII" entry with value "us-ascii". It follows every Unicode label because,
    ''' ignoring case, "s" comes after "n". An ordinal, case-sensitive order would put uppercase "S"
    ''' first, so the order here is case-insensitive.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control943() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "US-ASCII"
        item.Value = "us-ascii"
        item.ToolTip = "CodePage = us-ascii"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 199441
        traceData(3) = 90
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Vietnamese (Windows)" entry with value "windows-1258".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control944() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Vietnamese (Windows)"
        item.Value = "windows-1258"
        item.ToolTip = "CodePage = windows-1258"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 199565
        traceData(3) = 110
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Wang Taiwan" entry with value "x-cp20005". "Wa" sorts before "We", so it
    ''' precedes the four Western European entries.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control945() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Wang Taiwan"
        item.Value = "x-cp20005"
        item.ToolTip = "CodePage = x-cp20005"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 199709
        traceData(3) = 95
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Western European (DOS)" entry. Its value "ibm850" is lowercase, like "ibm857",
    ''' and is kept exactly as written.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control946() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Western European (DOS)"
        item.Value = "ibm850"
        item.ToolTip = "CodePage = ibm850"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 199838
        traceData(3) = 100
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Western European (IA5)" entry with value "x-IA5", the bare form of the prefix
    ''' used by the Norwegian and Swedish IA5 entries.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control947() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Western European (IA5)"
        item.Value = "x-IA5"
        item.ToolTip = "CodePage = x-IA5"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 199972
        traceData(3) = 98
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Western European (ISO)" entry with value "iso-8859-1". "IA5" precedes "ISO"
    ''' because "A" comes before "S".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control948() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Western European (ISO)"
        item.Value = "iso-8859-1"
        item.ToolTip = "CodePage = iso-8859-1"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 200104
        traceData(3) = 108
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Western European (Mac)" entry. Its value "macintosh" does not follow the
    ''' "x-mac-" pattern of the other Mac entries.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control949() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Western European (Mac)"
        item.Value = "macintosh"
        item.ToolTip = "CodePage = macintosh"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 200246
        traceData(3) = 106
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    ''' <summary>
    ''' Creates the "Western European (Windows)" entry, the last in this run. Its value
    ''' "Windows-1252" starts with a capital W, unlike the other Windows values here. Its third
    ''' trace slot, 200386, is the highest in the file.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control950() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Western European (Windows)"
        item.Value = "Windows-1252"
        item.ToolTip = "CodePage = Windows-1252"
        Dim traceData(4) As Object
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 200386
        traceData(3) = 116
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function
End Class
End Namespace
