' Builds the site-wide options section of the settings page: its table rows, captions and input
' controls, in the order they render. Each control builder creates one control, stores it in the
' matching page field, applies the stylesheet skin, sets its ID and fixed properties, and returns
' it. Literal builders return the static HTML that positions these controls. List controls receive
' their items from a separate filler method whose Add calls fix the item order. Every builder that
' returns a control, literal or combo item passes it to __PageInspector_SetTraceData first; the
' plain ListItem builders skip that step.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Opens the padded block and the settings table, and leaves the first row's value cell open so
    ''' the locale combo box lands inside it; __BuildControl__control669 closes that cell.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control668() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & vbCrLf &
            "                       <br />" & vbCrLf &
            "                        <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf &
            "                        <tr>" & vbCrLf &
            "                            <td class=""tdStyle"">Default Locale (Date Format)<span class=""requiredField"">*</span></td>" & vbCrLf &
            "                            <td class=""tdStyle"">:&nbsp;</td>" & vbCrLf &
            "                            <td class=""tdStyle"">" & vbCrLf &
            "                                ")
        ' Same five-slot trace array used throughout: the literal, Nothing, two integers, and True
        ' because this is literal markup rather than a server control.
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 160849
        traceData(3) = 454
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlLocaleComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As New Global.Telerik.Web.UI.RadComboBox()
        LocaleComboBox = comboBox
        ' The page's stylesheet theme is applied before the properties below, so the explicit
        ' Skin, Width and MaxHeight set afterwards take precedence over any theme values.
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "LocaleComboBox"
        comboBox.Skin = "Metro"
        ' Width and MaxHeight are pixel values. The box is 420 px wide, the same as SiteURL, and
        ' its height is capped at 300 px.
        comboBox.Width = New Unit(420.0, UnitType.Pixel)
        comboBox.MaxHeight = New Unit(300.0, UnitType.Pixel)
        ' No items are added in this method; Sort only records ascending order for the combo box.
        comboBox.Sort = Global.Telerik.Web.UI.RadComboBoxSort.Ascending
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = comboBox
        traceData(1) = Nothing
        traceData(2) = 161303
        traceData(3) = 140
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return comboBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control669() As LiteralControl
        ' Closes the locale cell and row, then opens the timeout row and again leaves the value
        ' cell open for the InactivityTimeout box.
        Dim literal As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf &
            "                        </tr>" & vbCrLf &
            "                        <tr>" & vbCrLf &
            "                            <td class=""tdStyle"">Inactivity Time Out (mins)<span class=""requiredField"">*</span></td>" & vbCrLf &
            "                            <td class=""tdStyle"">:&nbsp;</td>" & vbCrLf &
            "                            <td class=""tdStyle"">" & vbCrLf &
            "                                ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 161443
        traceData(3) = 359
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlInactivityTimeout() As TextBox
        Dim textBox As New TextBox()
        InactivityTimeout = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "InactivityTimeout"
        ' The label in the row above gives the unit as minutes. MaxLength caps typed input at 100
        ' characters, and the box starts at "0".
        textBox.MaxLength = 100
        textBox.Width = New Unit(130.0, UnitType.Pixel)
        textBox.Text = "0"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 161802
        traceData(3) = 96
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control670() As LiteralControl
        ' Ends the two-row table and writes the base URL caption; the SiteURL box follows directly
        ' after it, outside the table.
        Dim literal As New LiteralControl(vbCrLf & "                            </td>" & vbCrLf &
            "                        </tr>" & vbCrLf &
            "                    </table>" & vbCrLf &
            "                    " & vbCrLf &
            "                    <br />" & vbCrLf & vbCrLf &
            "                    <strong>Specify the Base URL for your site, which is used within the body of emails, permalinks, etc:</strong><br />" & vbCrLf &
            "                    ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 161898
        traceData(3) = 308
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlSiteURL() As TextBox
        Dim textBox As New TextBox()
        SiteURL = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SiteURL"
        ' No default text is set, so the box starts empty; it accepts up to 200 characters, twice
        ' the limit of the numeric boxes.
        textBox.MaxLength = 200
        textBox.Width = New Unit(420.0, UnitType.Pixel)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 162206
        traceData(3) = 85
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control671() As LiteralControl
        ' The two line breaks and blank line separate this caption from the SiteURL box above it;
        ' the ForceSSL list follows on the next line.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf &
            "                    <strong>Force the use of an SSL Certificate (HTTPS) - the Web Tier will redirect to HTTPS, and the API will return a 403 Forbidden message if HTTPS is not used - your HTTPS binding in IIS must be on Port 443 for this feature to work:</strong><br />" & vbCrLf &
            "                    ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 162291
        traceData(3) = 330
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control673() As ListItem
        Dim item As New ListItem()
        ' The values "True" and "False" are strings that Boolean.Parse accepts, so the selected
        ' Value converts straight into a Boolean.
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control674() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control672(__ctrl As ListItemCollection)
        ' Yes is added before No, and because the list repeats horizontally this fixes their
        ' left-to-right order on screen.
        Dim yesItem As ListItem = __BuildControl__control673()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control674()
        __ctrl.Add(noItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlForceSSL() As RadioButtonList
        Dim radioList As New RadioButtonList()
        ForceSSL = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "ForceSSL"
        ' Neither item is marked selected, so no option is chosen (SelectedIndex is -1) until page
        ' code selects one.
        radioList.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control672(radioList.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = radioList
        traceData(1) = Nothing
        traceData(2) = 162621
        traceData(3) = 265
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return radioList
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control675() As LiteralControl
        ' Caption for the permissions checklist; it ends with a non-breaking space, so the
        ' checklist follows on the same line.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br />" & vbCrLf & vbCrLf &
            "                    <strong>Show Auditing data in the Recent Activity Grid to users with the following permissions:</strong>&nbsp;" & vbCrLf &
            "                    ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 162886
        traceData(3) = 186
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control677() As ListItem
        Dim item As New ListItem()
        ' Every permission item has Value "True", so items differ only by Text and position; code
        ' reading the checklist must use each item's Selected flag or its Text, not its Value.
        item.Value = "True"
        item.Text = "List Administrator"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control678() As ListItem
        Dim item As New ListItem()
        ' Same value as the other permission items; only the Text "Modify" identifies this
        ' checkbox.
        item.Value = "True"
        item.Text = "Modify"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control679() As ListItem
        Dim item As New ListItem()
        ' Same value again; the Text "View" identifies this checkbox.
        item.Value = "True"
        item.Text = "View"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control680() As ListItem
        Dim item As New ListItem()
        ' Same value again; the Text "Guest" identifies this checkbox.
        item.Value = "True"
        item.Text = "Guest"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control681() As ListItem
        Dim item As New ListItem()
        ' Same value again; the Text "Security Administrator" identifies this checkbox, the last
        ' one added.
        item.Value = "True"
        item.Text = "Security Administrator"
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control676(__ctrl As ListItemCollection)
        ' The Add order is the index order. Code that reads the checkboxes by position depends on
        ' List Administrator being index 0 and Security Administrator index 4.
        Dim listAdminItem As ListItem = __BuildControl__control677()
        __ctrl.Add(listAdminItem)
        Dim modifyItem As ListItem = __BuildControl__control678()
        __ctrl.Add(modifyItem)
        Dim viewItem As ListItem = __BuildControl__control679()
        __ctrl.Add(viewItem)
        Dim guestItem As ListItem = __BuildControl__control680()
        __ctrl.Add(guestItem)
        Dim securityAdminItem As ListItem = __BuildControl__control681()
        __ctrl.Add(securityAdminItem)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlShowRecentActivityGridTo() As CheckBoxList
        ' Unlike the single-choice ForceSSL list, a CheckBoxList lets several permissions be
        ' ticked at once; none start checked.
        Dim checkList As New CheckBoxList()
        ShowRecentActivityGridTo = checkList
        checkList.ApplyStyleSheetSkin(Me)
        checkList.ID = "ShowRecentActivityGridTo"
        checkList.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control676(checkList.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = checkList
        traceData(1) = Nothing
        traceData(2) = 163072
        traceData(3) = 528
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return checkList
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control682() As LiteralControl
        ' Caption for the node animation threshold; the line break after it puts the count box on
        ' its own line.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br />" & vbCrLf & vbCrLf &
            "                    <strong>When expanding/collapsing nodes in the Passwords Navigation Tree, show a loading animation icon when the count of nodes in the tree is greater than :</strong>&nbsp;<br />" & vbCrLf &
            "                    ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 163600
        traceData(3) = 254
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlNodeAnimationCount() As TextBox
        Dim textBox As New TextBox()
        NodeAnimationCount = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "NodeAnimationCount"
        ' Starts at "0"; the caption above says the animation shows when the tree's node count is
        ' greater than this value. MaxLength is 100 characters, as for the other numeric boxes.
        textBox.MaxLength = 100
        textBox.Width = New Unit(130.0, UnitType.Pixel)
        textBox.Text = "0"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 163854
        traceData(3) = 97
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control683() As LiteralControl
        ' The caption says the last generated password is used once the retry count is reached, so
        ' this number bounds the generation attempts.
        Dim literal As New LiteralControl(vbCrLf & "                                           " & vbCrLf &
            "                    <br /><br />" & vbCrLf & vbCrLf &
            "                    <strong>When generating a password based on a Password Generator Policy, perform the following number of retries to ensure the password meets the strength of the selected Password Strength Policy:</strong>&nbsp;(the last password generated will be used if the retry count below is reached)<br />" & vbCrLf &
            "                    ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 163951
        traceData(3) = 420
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPasswordGenComplianceRetries() As TextBox
        Dim textBox As New TextBox()
        PasswordGenComplianceRetries = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "PasswordGenComplianceRetries"
        textBox.MaxLength = 100
        textBox.Width = New Unit(130.0, UnitType.Pixel)
        ' This is the only numeric box in the section with a non-zero starting value, 50 retries.
        textBox.Text = "50"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 164371
        traceData(3) = 108
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control684() As LiteralControl
        ' Caption for the report size picker; MaxReportSize follows on the next line after the
        ' break.
        Dim literal As New LiteralControl(vbCrLf & "                                           " & vbCrLf &
            "                    <br /><br />" & vbCrLf & vbCrLf &
            "                    <strong>Limit the size of scheduled HTML email reports to (large HTML reports can cause performance issues when viewing, and CSV attached reports are recommended instead):</strong><br />" & vbCrLf &
            "                    ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 164479
        traceData(3) = 311
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control686() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        ' Each combo item also applies the page's stylesheet skin, and is traced like the
        ' controls.
        item.ApplyStyleSheetSkin(Me)
        ' Text shows KB or MB for reading, while Value is always the size in kilobytes: 256 KB has
        ' Value "256".
        item.Text = "256 KB"
        item.Value = "256"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 164962
        traceData(3) = 53
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control687() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "512 KB"
        ' 512 KB keeps the same number as its Value, "512".
        item.Value = "512"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 165045
        traceData(3) = 53
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control688() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "768 KB"
        ' 768 KB keeps the same number as its Value, "768".
        item.Value = "768"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 165128
        traceData(3) = 53
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control689() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "1.0 MB"
        ' Megabytes convert at 1024 KB, not 1000: 1.0 MB × 1024 gives Value "1024".
        item.Value = "1024"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 165211
        traceData(3) = 54
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control690() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "1.5 MB"
        ' 1.5 MB × 1024 = 1536 KB.
        item.Value = "1536"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 165295
        traceData(3) = 54
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control691() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "2.0 MB"
        ' 2.0 MB × 1024 = 2048 KB.
        item.Value = "2048"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 165379
        traceData(3) = 54
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control692() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "2.5 MB"
        ' 2.5 MB × 1024 = 2560 KB.
        item.Value = "2560"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 165463
        traceData(3) = 54
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control693() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "3.0 MB"
        ' 3.0 MB × 1024 = 3072 KB.
        item.Value = "3072"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 165547
        traceData(3) = 54
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control694() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "3.5 MB"
        ' 3.5 MB × 1024 = 3584 KB.
        item.Value = "3584"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 165631
        traceData(3) = 54
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control695() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "4.0 MB"
        ' 4.0 MB × 1024 = 4096 KB.
        item.Value = "4096"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 165715
        traceData(3) = 54
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control696() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "4.5 MB"
        ' 4.5 MB × 1024 = 4608 KB.
        item.Value = "4608"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 165799
        traceData(3) = 54
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control697() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "5.0 MB"
        ' This is the largest choice: 5.0 MB × 1024 = 5120 KB.
        item.Value = "5120"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = item
        traceData(1) = Nothing
        traceData(2) = 165883
        traceData(3) = 54
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control685(__ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' Twelve items are added, from 256 KB to 5120 KB, in steps of 256 KB up to 1024 and 512 KB
        ' after that. MaxReportSize sets no Sort, so this ascending Add order is the display
        ' order.
        Dim item256 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control686()
        __ctrl.Add(item256)
        ' These three are declared early but assigned near the end; only the order of the Add
        ' calls affects the list, not where the variables are declared.
        Dim item4096, item4608, item5120 As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item512 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control687()
        __ctrl.Add(item512)
        Dim item768 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control688()
        __ctrl.Add(item768)
        Dim item1024 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control689()
        __ctrl.Add(item1024)
        Dim item1536 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control690()
        __ctrl.Add(item1536)
        Dim item2048 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control691()
        __ctrl.Add(item2048)
        Dim item2560 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control692()
        __ctrl.Add(item2560)
        Dim item3072 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control693()
        __ctrl.Add(item3072)
        Dim item3584 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control694()
        __ctrl.Add(item3584)
        item4096 = __BuildControl__control695()
        __ctrl.Add(item4096)
        item4608 = __BuildControl__control696()
        __ctrl.Add(item4608)
        item5120 = __BuildControl__control697()
        __ctrl.Add(item5120)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlMaxReportSize() As Global.Telerik.Web.UI.RadComboBox
        ' No item is marked selected here, so which size appears chosen depends on page code.
        Dim comboBox As New Global.Telerik.Web.UI.RadComboBox()
        MaxReportSize = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "MaxReportSize"
        comboBox.Skin = "Metro"
        comboBox.Width = New Unit(225.0, UnitType.Pixel)
        ' The padding goes on as a raw style attribute through IAttributeAccessor rather than
        ' through a typed style property.
        DirectCast(comboBox, IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' Items are added after the skin and width are set, and the trace call below runs only
        ' once all twelve are in place.
        __BuildControl__control685(comboBox.Items)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = comboBox
        traceData(1) = Nothing
        traceData(2) = 164790
        traceData(3) = 1225
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return comboBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control698() As LiteralControl
        ' Caption for the bad-password regex option; it ends with a non-breaking space so the hint
        ' icon sits on the same line.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />                                          " & vbCrLf & vbCrLf &
            "                    <strong>Use regular expressions when matching 'Bad Passwords':</strong>&nbsp;")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 166015
        traceData(3) = 179
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlImage1() As Image
        Dim img As New Image()
        Image1 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image1"
        ' The "~/" prefix resolves the icon path from the application root, so the image loads
        ' whatever folder the page is served from.
        img.ImageUrl = "~/images/comment.png"
        img.ImageAlign = ImageAlign.AbsMiddle
        ' The hint is carried only in the ToolTip, which shows on hover; AbsMiddle lines the icon
        ' up with the caption beside it.
        img.ToolTip = "For example, Password01 would be a bad password as the word 'password' is deemed to be bad"
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = img
        traceData(1) = Nothing
        traceData(2) = 166194
        traceData(3) = 196
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return img
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control699() As LiteralControl
        ' Ends the caption line with a break so the next control starts on its own line.
        Dim literal As New LiteralControl("<br />" & vbCrLf & "                    ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 166390
        traceData(3) = 28
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

End Class
End Namespace
