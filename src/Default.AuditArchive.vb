' Builds part of the system-settings page's audit-archive section: fixed HTML fragments as
' LiteralControl objects, a text box for a row limit, a Yes/No RadioButtonList for daily API
' archiving, an hour RadComboBox holding 24 items, and a run of items stepping by five. Every
' builder follows one pattern: create the object, store it in the page field when one exists,
' apply the page's skin, set ID and layout properties, fill any item list through a helper Sub,
' pass the object to __PageInspector_SetTraceData, and return it. The on-screen order of list
' choices equals the order in which the helper Subs call the item builders, so reordering those
' calls reorders the choices.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Returns the introductory text and the opening markup of the settings fieldset as one
    ''' LiteralControl; the string opens two div elements and a fieldset without closing any of
    ''' them, so markup emitted later has to supply those closing tags.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control255() As LiteralControl
        ' Lines are joined with vbCrLf and keep their indentation, so only the page source
        ' reflects this layout; browsers collapse the extra whitespace when rendering.
        Dim literal As LiteralControl = New LiteralControl("" & vbCrLf &
            "                    <div style=""padding: 10px;"">" & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    Please specify appropriate settings below for archiving Auditing data into the AuditingArchive table - by keeping the number of rows in the main Auditing table to a reasonable level, will help with performance of the User Interface." & vbCrLf &
            "                    <br /><br />" & vbCrLf &
            "                     " & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Auditing Archive Settings</legend>" & vbCrLf &
            "                             <div style=""padding: 10px;"">" & vbCrLf &
            "                            <strong>Specify the maximum number of rows you would like to keep in the Auditing table - any quantity of records exceeding this, will be moved to the AuditingArchive table.</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                            ")
        ' The object array pairs the literal with fixed numeric values; the literal builders pass
        ' True as the last element, while the text box, radio list, combo box and item builders
        ' pass False.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 68927, 870, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates the text box for the maximum number of rows kept in the Auditing table and binds it
    ''' to the AuditArchiveActiveRows field, so the page's other code reads and writes this same
    ''' instance.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlAuditArchiveActiveRows() As TextBox
        Dim textBox As TextBox = New TextBox()
        ' The field is set before any property; later assignments change the same object, so the
        ' field ends up seeing the final ID and width.
        AuditArchiveActiveRows = textBox
        ' Skin values are applied before ID and Width are assigned, so the explicit 325-pixel
        ' width set below overrides any width the theme skin carries.
        textBox.ApplyStyleSheetSkin(Me)
        ' The ID has to stay "AuditArchiveActiveRows" for lookups by ID and for posted form values
        ' to map back to this control across postbacks.
        textBox.ID = "AuditArchiveActiveRows"
        ' 325.0R is a Double literal; with UnitType.Pixel it renders as a 325px width.
        textBox.Width = New Unit(325.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 69797, 84, False})
        Return textBox
    End Function

    ''' <summary>
    ''' Returns the hint that follows the text box and the heading for the API archiving choice; the
    ''' note that 0 disables archiving is only text, and this builder does no checking of the
    ''' entered value.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control256() As LiteralControl
        ' The leading &nbsp; puts a non-breaking space between the text box and the hint, so the
        ' hint cannot wrap onto a separate line from the box.
        Dim literal As LiteralControl = New LiteralControl("&nbsp;(setting to 0 will disable any archiving)" & vbCrLf &
            "" & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            " & vbCrLf &
            "                            <strong>Archive API Auditing data daily, regardless of the number of 'active' records specified above:</strong>&nbsp;<br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 69881, 304, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the Yes option; its Value "True" matches the string form of Boolean True, so the
    ''' selected value can be compared with a Boolean's string form or read with Boolean.Parse.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control258() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' Builds the No option; its Value "False" pairs with the Yes option, so both values of the
    ''' list can be parsed as Booleans.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control259() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Fills the radio list's items with Yes added before No, so under horizontal layout Yes
    ''' renders first; no item is marked selected here, so the list posts no value until one is
    ''' chosen or set.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control257(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control258()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control259()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Creates the daily API-archiving choice, stores it in AuditArchiveAPI, and fills it through
    ''' __BuildControl__control257.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlAuditArchiveAPI() As RadioButtonList
        Dim radioList As RadioButtonList = New RadioButtonList()
        AuditArchiveAPI = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "AuditArchiveAPI"
        ' Horizontal direction lays the two options out side by side in one row instead of
        ' stacking them.
        radioList.RepeatDirection = RepeatDirection.Horizontal
        ' Passing radioList.Items lets the helper append straight into this control's own
        ' collection after the skin and ID are already set.
        __BuildControl__control257(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 70185, 296, False})
        Return radioList
    End Function

    ''' <summary>
    ''' Returns the markup that starts the time-of-day layout; its string ends with table, tr and td
    ''' elements still open, with the heading placed in the first cell.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control260() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("" & vbCrLf &
            "" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                             " & vbCrLf &
            "                            " & vbCrLf &
            "                            <table>" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""middle"">" & vbCrLf &
            "                                        <strong>Specify what time of data the archiving occurs:</strong><br />" & vbCrLf &
            "                                        <table>" & vbCrLf &
            "                                            <tr>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 70481, 596, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the first hour choice; every hour item through __BuildControl__control285 repeats
    ''' this shape, with Text and Value both set to the same two-digit string.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control262() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        ' Text and Value match, so the combo's selected text and value agree; the leading zero
        ' keeps each entry two characters, e.g. "00", which Integer.Parse turns into 0.
        item.Text = "00"
        item.Value = "00"
        ' Each item gets the page's skin via ApplyStyleSheetSkin before its values are set, the
        ' same order the control builders use, and is reported to __PageInspector_SetTraceData
        ' like them.
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 71348, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control263() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "01"
        item.Value = "01"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 71454, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control264() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "02"
        item.Value = "02"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 71560, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control265() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "03"
        item.Value = "03"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 71666, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control266() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "04"
        item.Value = "04"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 71772, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control267() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "05"
        item.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 71878, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control268() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "06"
        item.Value = "06"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 71984, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control269() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "07"
        item.Value = "07"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 72090, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control270() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "08"
        item.Value = "08"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 72196, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control271() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        ' Zero padding keeps string order equal to numeric order: "09" sorts before "10", whereas
        ' an unpadded "9" would sort after "10".
        item.Text = "09"
        item.Value = "09"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 72302, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control272() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 72408, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control273() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "11"
        item.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 72514, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control274() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "12"
        item.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 72620, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control275() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "13"
        item.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 72726, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control276() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "14"
        item.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 72832, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control277() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15"
        item.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 72938, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control278() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "16"
        item.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 73044, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control279() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "17"
        item.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 73150, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control280() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "18"
        item.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 73256, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control281() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "19"
        item.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 73362, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control282() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 73468, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control283() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "21"
        item.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 73574, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control284() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "22"
        item.Value = "22"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 73680, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control285() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        ' The last hour item is "23", so together with "00" the hour items cover every hour of a
        ' 24-hour clock with no gaps.
        item.Text = "23"
        item.Value = "23"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 73786, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Appends the 24 hour items in ascending order, "00" through "23"; the order of these calls is
    ''' the order shown in the drop-down, and calling one builder twice would add a second, separate
    ''' item with a duplicate value.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control261(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        __ctrl.Add(__BuildControl__control262())
        __ctrl.Add(__BuildControl__control263())
        __ctrl.Add(__BuildControl__control264())
        __ctrl.Add(__BuildControl__control265())
        __ctrl.Add(__BuildControl__control266())
        __ctrl.Add(__BuildControl__control267())
        __ctrl.Add(__BuildControl__control268())
        __ctrl.Add(__BuildControl__control269())
        __ctrl.Add(__BuildControl__control270())
        __ctrl.Add(__BuildControl__control271())
        __ctrl.Add(__BuildControl__control272())
        __ctrl.Add(__BuildControl__control273())
        __ctrl.Add(__BuildControl__control274())
        __ctrl.Add(__BuildControl__control275())
        __ctrl.Add(__BuildControl__control276())
        __ctrl.Add(__BuildControl__control277())
        __ctrl.Add(__BuildControl__control278())
        __ctrl.Add(__BuildControl__control279())
        __ctrl.Add(__BuildControl__control280())
        __ctrl.Add(__BuildControl__control281())
        __ctrl.Add(__BuildControl__control282())
        __ctrl.Add(__BuildControl__control283())
        __ctrl.Add(__BuildControl__control284())
        __ctrl.Add(__BuildControl__control285())
    End Sub

    ''' <summary>
    ''' Creates the hour selector for the archiving time, stores it in Archive_HourRadComboBox, and
    ''' gives it a narrow box with a wider drop-down panel.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlArchive_HourRadComboBox() As Telerik.Web.UI.RadComboBox
        Dim comboBox As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
        Archive_HourRadComboBox = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "Archive_HourRadComboBox"
        ' Skin is assigned after ApplyStyleSheetSkin, so "Metro" replaces any skin name the theme
        ' sets for RadComboBox.
        comboBox.Skin = "Metro"
        ' The drop-down panel is 280 pixels wide while the box itself is 45 pixels, so the closed
        ' box holds just the two-digit value and the open list is styled separately through the
        ' multipleRowsColumns CSS class.
        comboBox.DropDownWidth = New Unit(280.0R, UnitType.Pixel)
        comboBox.DropDownCssClass = "multipleRowsColumns"
        comboBox.Width = New Unit(45.0R, UnitType.Pixel)
        ' Items are added last, after the skin and sizes are set, and none of them is marked
        ' selected here.
        __BuildControl__control261(comboBox.Items)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 71077, 2891, False})
        Return comboBox
    End Function

    ''' <summary>
    ''' Returns the "Hour" label placed after the hour combo box, with &amp;nbsp; keeping the label
    ''' from touching the box or wrapping away from it.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control286() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("" & vbCrLf &
            "                                                &nbsp;Hour" & vbCrLf &
            "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 73968, 106, True})
        Return literal
    End Function

    ''' <summary>
    ''' Starts a second run of items whose values step by five instead of one: "00", "05", "10",
    ''' "15" and "20" across the methods through __BuildControl__control292.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control288() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        ' As with the hour items, Text equals Value and is zero-padded, so "05" parses to 5 and
        ' still sorts before "10" as a string.
        item.Text = "00"
        item.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 74339, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control289() As Telerik.Web.UI.RadComboBoxItem
        ' Because the values step by five, a value such as "07" cannot be picked from this run;
        ' only multiples of five from 00 to 20 are offered.
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "05"
        item.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 74441, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control290() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 74543, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control291() As Telerik.Web.UI.RadComboBoxItem
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15"
        item.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 74645, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control292() As Telerik.Web.UI.RadComboBoxItem
        ' "20" appears here and also as an hour item, but each builder returns a new
        ' RadComboBoxItem, so the two never share state.
        Dim item As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 74747, 48, False})
        Return item
    End Function

End Class
End Namespace
