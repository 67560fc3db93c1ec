' Builds part of a settings page's control tree. It makes literal HTML labels, a horizontal Yes/No
' radio list that the page also keeps in the ExportSharedPasswordLists field, and a run of Telerik
' combo-box items, one per text code page, each with display text, a stored name and a matching
' tooltip. Each builder creates a fresh control and sets it up. For the radio list and the combo
' items, the page's style sheet skin is applied before any explicit property. Each builder except
' the list-item helpers then hands a five-slot trace array to __PageInspector_SetTraceData on the
' same page before returning the control. Apart from that one field, the builders share nothing
' but the page instance, and none adds a combo item to a parent, so where each control goes is up
' to the caller.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Returns a literal with blank lines, a double line break and a bold label for the
    ''' export-permission choice. Its text ends in a non-breaking space and indentation rather than
    ''' a break, so the next control renders on the same line as the label. DebuggerNonUserCode
    ''' makes the debugger step over this method and the others marked with it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control803() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        ' The vbCrLf pairs and leading spaces are emitted verbatim, but browsers collapse that
        ' whitespace, so only the two <br /> tags add visible vertical space before the bold
        ' label.
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow Password List Administrators to export passwords from Shared Password Lists:</strong>&nbsp;" & vbCrLf & "                        ")
        Dim page As admin_systemsettings_default_aspx = Me
        ' In Visual Basic, New Object(4) gives the upper bound, not the length, so the array has
        ' five slots, indexes 0 through 4, and each is filled below before the call.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        ' Slot 1 is Nothing in every trace call in this file; only the control in slot 0 and the
        ' values in slots 2 to 4 vary.
        traceData(1) = Nothing
        traceData(2) = 180326
        traceData(3) = 199
        ' Slot 4 is True for each literal builder here and False for the radio list and every
        ' combo item, which is the only difference in shape between those calls.
        traceData(4) = True
        ' The page is reached through a local alias, and page and Me are the same instance. The
        ' call comes only after the control is fully set up, and its result is not used.
        page.__PageInspector_SetTraceData(traceData)
        ' The local result only carries the control to the Return; the same object is returned
        ' that was passed to the trace call.
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Builds the affirmative option. Its Value is the string True, which Boolean.Parse accepts,
    ''' and Text Yes is what the user sees. List items get neither a skin nor trace data.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control805() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Mirrors the Yes option with Value False and Text No. The two values are exactly what
    ''' Boolean.ToString yields for true and false, so a Boolean setting round-trips through the
    ''' list as text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control806() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Fills the collection it is given rather than making one. It adds Yes first and No second, so
    ''' Yes sits at index 0 and renders first. A second call on the same collection would add
    ''' another Yes/No pair, because Add keeps duplicates.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control804(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control805()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control806()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Creates the export-permission radio list. It stores the list in the page field, then skins
    ''' it, names it, lays it out and fills it, and registers trace data last.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlExportSharedPasswordLists() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim result As Global.System.Web.UI.WebControls.RadioButtonList
        Dim list As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        ' The field is assigned before any other setup, so code using the field and the control
        ' tree both work with this one instance, the same object the method returns.
        ExportSharedPasswordLists = list
        ' The skin goes on first. ID, RepeatDirection and the items set after this line override
        ' any value the skin supplied for the same properties.
        list.ApplyStyleSheetSkin(Me)
        ' The page's naming container finds the control by this ID, and ASP.NET builds its
        ' client-side name from it. Renaming it breaks any lookup or form read that uses the old
        ' name.
        list.ID = "ExportSharedPasswordLists"
        ' Horizontal places Yes and No side by side in one row instead of one per row.
        list.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Passing list.Items hands the helper the live collection, so the items land in this list
        ' directly. No item is marked Selected here, so the control starts with nothing checked
        ' unless something sets it later.
        __BuildControl__control804(list.Items)
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = list
        traceData(1) = Nothing
        traceData(2) = 180525
        traceData(3) = 294
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = list
        Return result
    End Function

    ''' <summary>
    ''' Returns the literal that labels the code-page choice. Unlike the export label, its text ends
    ''' with a &lt;br /&gt; before the indentation, so the control that follows starts on its own
    ''' line instead of beside the label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control807() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim literal As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Select which Code Page to use when Importing or Exporting data:</strong>&nbsp;" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 180819
        traceData(3) = 212
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = literal
        Return result
    End Function

    ''' <summary>
    ''' Builds the first code-page item. It is the only one with no ToolTip, and its Value is the
    ''' digit string 0 instead of a code page name, which keeps it distinct from every named item
    ''' that follows.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control809() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        ' Applying the skin before Text and Value means these explicit settings win over anything
        ' the skin sets for the item.
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Use Web Server Default Code Page"
        ' Value is the string 0, not a number. Any match against the selected value is a text
        ' match against this exact string.
        item.Value = "0"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 181224
        traceData(3) = 77
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Builds an Arabic item whose Text shows only the number 864, while Value stores the full name
    ''' IBM864 in upper case. From here to the end of the file, each item's ToolTip is "CodePage = "
    ''' followed by its Value, so keep the two in step when editing a Value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control810() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (864)"
        ' Value, not Text, is the code page name this item stores, so changing the label alone
        ' leaves the stored setting unchanged.
        item.Value = "IBM864"
        item.ToolTip = "CodePage = IBM864"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 181335
        traceData(3) = 90
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Text writes ASMO 708 with a space, while Value uses a hyphen, ASMO-708. Only the hyphenated
    ''' form is stored and shown in the ToolTip.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control811() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (ASMO 708)"
        item.Value = "ASMO-708"
        item.ToolTip = "CodePage = ASMO-708"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 181459
        traceData(3) = 99
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value DOS-720 combines the word DOS from the Text with the number 720, which the Text leaves
    ''' out. The number is visible to the user only through the ToolTip.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control812() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (DOS)"
        item.Value = "DOS-720"
        item.ToolTip = "CodePage = DOS-720"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 181592
        traceData(3) = 92
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value iso-8859-6 is lower case, and the Text says only ISO, so the part number appears only
    ''' in the stored name and its tooltip.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control813() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (ISO)"
        item.Value = "iso-8859-6"
        item.ToolTip = "CodePage = iso-8859-6"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 181718
        traceData(3) = 98
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' This is the first Mac item. Each Mac item in this file stores a Value beginning with x-mac-,
    ''' here x-mac-arabic.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control814() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (Mac)"
        item.Value = "x-mac-arabic"
        item.ToolTip = "CodePage = x-mac-arabic"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 181850
        traceData(3) = 102
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Each Windows item in this file stores windows- followed by a four-digit number. Here that is
    ''' windows-1256, the last of the Arabic group.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control815() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (Windows)"
        item.Value = "windows-1256"
        item.ToolTip = "CodePage = windows-1256"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 181986
        traceData(3) = 106
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value ibm775 is lower case, while the Arabic DOS item above stores IBM864 in upper case.
    ''' Both strings are kept exactly as typed.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control816() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Baltic (DOS)"
        item.Value = "ibm775"
        item.ToolTip = "CodePage = ibm775"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 182126
        traceData(3) = 90
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value iso-8859-4. The Estonian item near the end stores iso-8859-13, so the two ISO entries
    ''' differ only in the part number after the last hyphen.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control817() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Baltic (ISO)"
        item.Value = "iso-8859-4"
        item.ToolTip = "CodePage = iso-8859-4"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 182250
        traceData(3) = 98
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value windows-1257 closes the Baltic group of DOS, ISO and Windows items, with no Mac
    ''' variant.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control818() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Baltic (Windows)"
        item.Value = "windows-1257"
        item.ToolTip = "CodePage = windows-1257"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 182382
        traceData(3) = 106
        traceData(4) = False
        ' The trace call is identical in shape to those of the other combo items; only the control
        ' and the two integers in slots 2 and 3 change.
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value ibm852 is the second lower-case ibm name in the file, after ibm775 on the Baltic DOS
    ''' item.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control819() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (DOS)"
        item.Value = "ibm852"
        item.ToolTip = "CodePage = ibm852"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 182522
        traceData(3) = 100
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value iso-8859-2. Text Central European (ISO) names the region, and only the stored value
    ''' carries the part number.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control820() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (ISO)"
        item.Value = "iso-8859-2"
        item.ToolTip = "CodePage = iso-8859-2"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 182656
        traceData(3) = 108
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value x-mac-ce shortens the Text's Central European to ce, so the label and the stored name
    ''' need not match word for word.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control821() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (Mac)"
        item.Value = "x-mac-ce"
        item.ToolTip = "CodePage = x-mac-ce"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 182798
        traceData(3) = 104
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value windows-1250 follows the same windows- plus four-digit form as the other Windows
    ''' items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control822() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Central European (Windows)"
        item.Value = "windows-1250"
        item.ToolTip = "CodePage = windows-1250"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 182936
        traceData(3) = 116
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value EUC-CN is upper case with a hyphen, while the Text shows EUC in parentheses without
    ''' the CN suffix.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control823() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (EUC)"
        item.Value = "EUC-CN"
        item.ToolTip = "CodePage = EUC-CN"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 183086
        traceData(3) = 102
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value GB18030 is the one name here that appears unchanged inside its own Text, so label and
    ''' stored value read the same.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control824() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB18030)"
        item.Value = "GB18030"
        item.ToolTip = "CodePage = GB18030"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 183222
        traceData(3) = 108
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Text shows GB2312 in capitals, but Value stores gb2312 in lower case. The tooltip shows the
    ''' lower-case form.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control825() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB2312)"
        item.Value = "gb2312"
        item.ToolTip = "CodePage = gb2312"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 183364
        traceData(3) = 105
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Text GB2312-80 and Value x-cp20936 share no token, so nothing in the label reveals the
    ''' stored name. The ToolTip is the only place the user sees it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control826() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (GB2312-80)"
        item.Value = "x-cp20936"
        item.ToolTip = "CodePage = x-cp20936"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 183503
        traceData(3) = 114
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value hz-gb-2312 adds an hz- prefix to the gb-2312 name, while the Text shows only HZ.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control827() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (HZ)"
        item.Value = "hz-gb-2312"
        item.ToolTip = "CodePage = hz-gb-2312"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 183651
        traceData(3) = 109
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Text says ISO-2022, but Value stores x-cp50227. As with the GB2312-80 item, only the tooltip
    ''' links the two.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control828() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (ISO-2022)"
        item.Value = "x-cp50227"
        item.ToolTip = "CodePage = x-cp50227"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 183794
        traceData(3) = 113
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value x-mac-chinesesimp runs the Text's Chinese Simplified together into one lower-case word
    ''' after the x-mac- prefix.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control829() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Simplified (Mac)"
        item.Value = "x-mac-chinesesimp"
        item.ToolTip = "CodePage = x-mac-chinesesimp"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 183941
        traceData(3) = 124
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value big5 is lower case, while the Text shows Big5 with a capital B.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control830() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (Big5)"
        item.Value = "big5"
        item.ToolTip = "CodePage = big5"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 184099
        traceData(3) = 100
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value x-Chinese-CNS mixes cases, with a capital C in Chinese and all capitals in CNS, and is
    ''' stored exactly so.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control831() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (CNS)"
        item.Value = "x-Chinese-CNS"
        item.ToolTip = "CodePage = x-Chinese-CNS"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 184233
        traceData(3) = 117
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value x-Chinese-Eten has the same mixed-case shape as the CNS item, differing only in the
    ''' final segment.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control832() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (Eten)"
        item.Value = "x-Chinese-Eten"
        item.ToolTip = "CodePage = x-Chinese-Eten"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 184384
        traceData(3) = 120
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value x-mac-chinesetrad is the Traditional counterpart of x-mac-chinesesimp on the
    ''' Simplified Mac item.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control833() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Chinese Traditional (Mac)"
        item.Value = "x-mac-chinesetrad"
        item.ToolTip = "CodePage = x-mac-chinesetrad"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 184538
        traceData(3) = 125
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Croatian has only this Mac item. Its Value, x-mac-croatian, follows the x-mac- form.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control834() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Croatian (Mac)"
        item.Value = "x-mac-croatian"
        item.ToolTip = "CodePage = x-mac-croatian"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 184697
        traceData(3) = 108
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value cp866 uses a cp prefix, while the other DOS items store DOS-720, ibm775 and ibm852.
    ''' DOS names in this file do not share one prefix.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control835() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (DOS)"
        item.Value = "cp866"
        item.ToolTip = "CodePage = cp866"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 184839
        traceData(3) = 90
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value iso-8859-5 is the Cyrillic member of the iso-8859- family listed in this file.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control836() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (ISO)"
        item.Value = "iso-8859-5"
        item.ToolTip = "CodePage = iso-8859-5"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 184963
        traceData(3) = 100
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value koi8-r is the lower-case form of the KOI8-R shown in the Text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control837() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (KOI8-R)"
        item.Value = "koi8-r"
        item.ToolTip = "CodePage = koi8-r"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 185097
        traceData(3) = 95
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value koi8-u differs from the KOI8-R item only in its last letter, so a typo here would
    ''' silently select the other Cyrillic variant.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control838() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (KOI8-U)"
        item.Value = "koi8-u"
        item.ToolTip = "CodePage = koi8-u"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 185226
        traceData(3) = 95
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value x-mac-cyrillic follows the x-mac- form shared by every Mac item.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control839() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (Mac)"
        item.Value = "x-mac-cyrillic"
        item.ToolTip = "CodePage = x-mac-cyrillic"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 185355
        traceData(3) = 108
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value windows-1251 is the last Windows item in the file.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control840() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Cyrillic (Windows)"
        item.Value = "windows-1251"
        item.ToolTip = "CodePage = windows-1251"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 185497
        traceData(3) = 108
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value iso-8859-13 is the only two-digit part number among the ISO items in this file.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control841() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Estonian (ISO)"
        item.Value = "iso-8859-13"
        item.ToolTip = "CodePage = iso-8859-13"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 185639
        traceData(3) = 102
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Builds the last item, and the only one whose Text has no parenthesised variant. Value
    ''' x-Europa is the Text with an x- prefix.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control842() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Europa"
        item.Value = "x-Europa"
        item.ToolTip = "CodePage = x-Europa"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 185775
        traceData(3) = 88
        traceData(4) = False
        ' As in every builder here, the item goes to the trace call fully configured and is then
        ' returned unchanged, with no parent set, for the caller to place.
        page.__PageInspector_SetTraceData(traceData)
        result = item
        Return result
    End Function
End Class
End Namespace
