' Builds part of the admin system-settings page's control tree for password options: two Yes/No
' radio lists about creating password records, a three-way radio list choosing how visible
' passwords are auto-hidden, and two divs holding the textboxes for the time rule and the
' complexity rule, plus the start of a table for length rules. The named builders (radio lists,
' textboxes, divs) create one control, store it in the page field of the same name, set its ID and
' layout, attach items or children, and return it. The ListItem builders only create an item and
' set its value and text. Container builders call the textbox and literal builders in a strict
' sequence, because each AddParsedSubObject call appends a child, so call order becomes render
' order. The literal builders supply the raw HTML fragments (captions, table tags, whitespace)
' that sit between the textboxes.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Second option of the GuestCanCreatePasswords list, with value "False" shown as "No". This
    ''' builder sets no Selected flag.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1124() As ListItem
        Dim item As ListItem = New ListItem()
        ' A posted selection reports the Value string, not the Text, so code reading these lists
        ' compares against "True"/"False" rather than "Yes"/"No".
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Fills the GuestCanCreatePasswords items in display order: the item from
    ''' __BuildControl__control1123 first, then the "No" item. Swapping the two Add calls swaps the
    ''' order the radio buttons render in.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1122(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1123()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1124()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Creates the GuestCanCreatePasswords radio list and assigns it to the page field right after
    ''' construction, so any code reading that field works with this same instance.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGuestCanCreatePasswords() As RadioButtonList
        Dim ctrl As RadioButtonList = New RadioButtonList()
        GuestCanCreatePasswords = ctrl
        ' Applies the page's stylesheet-theme skin before ID and layout are set, so the explicit
        ' property values below take precedence over values coming from the skin.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GuestCanCreatePasswords"
        ' Horizontal layout renders the options side by side in one row instead of stacking them.
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' Only the list's Items collection is handed over, so the fill helper needs nothing but a
        ' ListItemCollection.
        __BuildControl__control1122(ctrl.Items)
        ' The final argument is False on the server-control builders and True on the literal
        ' builders; it is the only trace argument that follows the kind of control.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 228899, 308, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Static markup: two line breaks and a bold caption asking whether users with only View
    ''' permission on the Password List may create password records. It ends with a &lt;br /&gt; so
    ''' whatever renders next starts on a new line.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1125() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf &
            "                        <br /><br />" & vbCrLf & vbCrLf &
            "                        <strong>Allow users to create password records when they only have View permissions to the Password List:</strong>" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 229207, 240, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' First ViewCanCreatePasswords option, "Yes"/"True", marked Selected, so the list starts with
    ''' Yes chosen unless a later assignment changes the selection.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1127() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' "No"/"False" option for ViewCanCreatePasswords. It has no Selected flag, so Yes stays the
    ''' initial choice.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1128() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes, then No; the order of these calls is the order the buttons render.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1126(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1127()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1128()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Same construction pattern as the guest list: construct, assign the page field, apply the
    ''' skin, then set the ID, layout and items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlViewCanCreatePasswords() As RadioButtonList
        Dim ctrl As RadioButtonList = New RadioButtonList()
        ViewCanCreatePasswords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ViewCanCreatePasswords"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1126(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 229447, 307, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Caption for the auto-hide rules, stating that their thresholds are given in seconds. The
    ''' whitespace-only line inside it is carried into the output unchanged.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1129() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf &
            "                        <br /><br />" & vbCrLf &
            "                                           " & vbCrLf &
            "                        <strong>Automatically hide visible passwords based on the following conditions (in seconds):</strong>&nbsp;<br />" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 229754, 250, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' "Set Time" option, value "T", selected by default. This matches the setup below: HP_SetTime
    ''' is built visible, while HP_Complexity starts with display: none.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1131() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "T"
        item.Selected = True
        item.Text = "Set Time"
        Return item
    End Function

    ''' <summary>
    ''' Value "C" is the single-letter code a posted selection of this option reports.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1132() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "C"
        item.Text = "Password Complexity"
        Return item
    End Function

    ''' <summary>
    ''' Value "L" is the code reported when the length rule is chosen.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1133() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "L"
        item.Text = "Password Length"
        Return item
    End Function

    ''' <summary>
    ''' Adds the options in the order T, C, L, which is also their left-to-right order on screen.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1130(ByVal __ctrl As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control1131()
        __ctrl.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control1132()
        __ctrl.Add(secondItem)
        Dim thirdItem As ListItem = __BuildControl__control1133()
        __ctrl.Add(thirdItem)
    End Sub

    ''' <summary>
    ''' Builds the radio list that selects which auto-hide rule applies. The selection's value is
    ''' one of the codes "T", "C" or "L" defined above.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHidePasswordsRadioButton() As RadioButtonList
        Dim ctrl As RadioButtonList = New RadioButtonList()
        HidePasswordsRadioButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HidePasswordsRadioButton"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' The onclick attribute is written into the rendered markup, so clicking the list calls
        ' the page's client-side function showHidePasswordsOptions.
        CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "showHidePasswordsOptions();")
        __BuildControl__control1130(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 230004, 447, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace-only literal (line breaks plus indentation), copied to the output as-is.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1134() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 230451, 28, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Leading whitespace that HP_SetTime adds as its first child, ahead of the seconds textbox.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1135() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 230575, 30, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' AutoHidePasswords holds the time threshold in seconds. MaxLength 100 limits what the browser
    ''' accepts, and the width is 150 px. Nothing here parses or range-checks the entry, so it
    ''' arrives as raw text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAutoHidePasswords() As TextBox
        Dim ctrl As TextBox = New TextBox()
        AutoHidePasswords = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AutoHidePasswords"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(150.0R, UnitType.Pixel)
        ' Adds the top margin as a raw style attribute, alongside the Width set above.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 7px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 230605, 120, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Hint shown after the seconds textbox, a non-breaking space then "specify 0 to disable", so 0
    ''' is the value users are told turns the time rule off.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1136() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("&nbsp;specify 0 to disable" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 230725, 52, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' HP_SetTime div. Its children are, in order, the leading whitespace, AutoHidePasswords, and
    ''' the hint text. It carries no display: none, so it shows on first load, in line with "T"
    ''' being the default selection.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHP_SetTime() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        HP_SetTime = ctrl
        ctrl.ID = "HP_SetTime"
        ' Visible = False here would drop the div and its textbox from the output entirely, rather
        ' than just hiding them on screen.
        ctrl.Visible = True
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px; padding-left: 7px;")
        Dim leadingLiteral As LiteralControl = __BuildControl__control1135()
        Dim secondsBox As TextBox
        Dim trailingLiteral As LiteralControl
        ' Children are added through IParserAccessor, the same interface the page parser uses,
        ' instead of Controls.Add.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(leadingLiteral)
        secondsBox = __BuildControlAutoHidePasswords()
        parser.AddParsedSubObject(secondsBox)
        trailingLiteral = __BuildControl__control1136()
        parser.AddParsedSubObject(trailingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 230479, 304, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace-only literal between the time div and the complexity div markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1137() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 230783, 28, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opening markup of the complexity table. It has a header row of five 75 px cells, Very Poor
    ''' through Excellent, then opens the second row and its first cell, leaving that cell open so
    ''' the VeryPoorComplexity textbox lands inside it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1138() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                            <table cellpadding=""0"" cellspacing = ""0"" border=""0"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""top"" style=""width: 75px; height: 15px;"">Very Poor</td>" & vbCrLf &
            "                                    <td valign=""top"" style=""width: 75px; height: 15px;"">Weak</td>" & vbCrLf &
            "                                    <td valign=""top"" style=""width: 75px; height: 15px;"">Average</td>" & vbCrLf &
            "                                    <td valign=""top"" style=""width: 75px; height: 15px;"">Strong</td>" & vbCrLf &
            "                                    <td valign=""top"" style=""width: 75px; height: 15px;"">Excellent</td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 230910, 749, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' VeryPoorComplexity textbox, 50 px wide with MaxLength 100. The five complexity textboxes
    ''' share this exact setup and differ only in field and ID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlVeryPoorComplexity() As TextBox
        Dim ctrl As TextBox = New TextBox()
        VeryPoorComplexity = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "VeryPoorComplexity"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 231659, 95, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the Very Poor cell and opens the Weak cell. Builders 1139 to 1142 return identical
    ''' text, but each call makes a separate instance, because a control can belong to only one
    ''' parent.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1139() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("</td>" & vbCrLf &
            "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 231754, 47, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' WeakComplexity textbox, placed in the second column of the complexity table.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlWeakComplexity() As TextBox
        Dim ctrl As TextBox = New TextBox()
        WeakComplexity = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "WeakComplexity"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 231801, 91, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the Weak cell and opens the Average cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1140() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("</td>" & vbCrLf &
            "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 231892, 47, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' AverageComplexity textbox, placed in the third column.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAverageComplexity() As TextBox
        Dim ctrl As TextBox = New TextBox()
        AverageComplexity = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AverageComplexity"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 231939, 94, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the Average cell and opens the Strong cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1141() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("</td>" & vbCrLf &
            "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 232033, 47, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' StrongComplexity textbox, placed in the fourth column.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlStrongComplexity() As TextBox
        Dim ctrl As TextBox = New TextBox()
        StrongComplexity = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "StrongComplexity"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 232080, 93, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the Strong cell and opens the Excellent cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1142() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("</td>" & vbCrLf &
            "                                    <td>")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 232173, 47, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' ExcellentComplexity textbox, placed in the fifth and last column.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlExcellentComplexity() As TextBox
        Dim ctrl As TextBox = New TextBox()
        ExcellentComplexity = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExcellentComplexity"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 232220, 96, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the Excellent cell, the body row and the table opened by __BuildControl__control1138.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1143() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("</td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 232316, 108, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' HP_Complexity div. It starts hidden through inline display: none but is not made invisible
    ''' on the server, so its five textboxes are still rendered and, as hidden form fields, still
    ''' posted with the form.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHP_Complexity() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        HP_Complexity = ctrl
        ctrl.ID = "HP_Complexity"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px; padding-left: 7px; display: none;")
        ' The locals are declared out of order, but the Add calls follow table order: start, Very
        ' Poor, separator, Weak, separator, Average, separator, Strong, separator, Excellent, end.
        ' This yields <td>[VeryPoor]</td><td>[Weak]</td>…<td>[Excellent]</td></tr></table>, five
        ' inputs under five headers. Misplacing one Add would put a textbox in the wrong column or
        ' outside the table.
        Dim tableStart As LiteralControl = __BuildControl__control1138()
        Dim excellentBox As TextBox
        Dim tableEnd As LiteralControl
        Dim veryPoorBox As TextBox
        Dim afterVeryPoor As LiteralControl
        Dim weakBox As TextBox
        Dim afterWeak As LiteralControl
        Dim averageBox As TextBox
        Dim afterAverage As LiteralControl
        Dim strongBox As TextBox
        Dim afterStrong As LiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(tableStart)
        veryPoorBox = __BuildControlVeryPoorComplexity()
        parser.AddParsedSubObject(veryPoorBox)
        afterVeryPoor = __BuildControl__control1139()
        parser.AddParsedSubObject(afterVeryPoor)
        weakBox = __BuildControlWeakComplexity()
        parser.AddParsedSubObject(weakBox)
        afterWeak = __BuildControl__control1140()
        parser.AddParsedSubObject(afterWeak)
        averageBox = __BuildControlAverageComplexity()
        parser.AddParsedSubObject(averageBox)
        afterAverage = __BuildControl__control1141()
        parser.AddParsedSubObject(afterAverage)
        strongBox = __BuildControlStrongComplexity()
        parser.AddParsedSubObject(strongBox)
        afterStrong = __BuildControl__control1142()
        parser.AddParsedSubObject(afterStrong)
        excellentBox = __BuildControlExcellentComplexity()
        parser.AddParsedSubObject(excellentBox)
        tableEnd = __BuildControl__control1143()
        parser.AddParsedSubObject(tableEnd)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 230811, 1619, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace-only literal following the complexity div markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1144() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 232430, 28, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opening markup of the length table: three 110 px header cells, Length 1 to Length 3. It then
    ''' opens the first body cell with a floated "&lt;=" label and leaves the cell open for the next
    ''' control.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1145() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                            <table cellpadding=""0"" cellspacing = ""0"" border=""0"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""top"" style=""width: 110px; height: 15px;"">Length 1</td>" & vbCrLf &
            "                                    <td valign=""top"" style=""width: 110px; height: 15px;"">Length 2</td>" & vbCrLf &
            "                                    <td valign=""top"" style=""width: 110px; height: 15px;"">Length 3</td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""top"">" & vbCrLf &
            "                                        <div style=""padding-left: 10px; padding-right: 15px; padding-top: 3px; float: left;""><=</div>" & vbCrLf &
            "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 232553, 741, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' LengthValue1 is 50 by 17 px. Unlike the complexity textboxes, it sets an explicit height.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLengthValue1() As TextBox
        Dim ctrl As TextBox = New TextBox()
        LengthValue1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LengthValue1"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        ctrl.Height = New Unit(17.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 233294, 103, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Line break, then opens a padded div containing the words "Hide in ". The div is left open,
    ''' so the next control added sits inside it, right after those words.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1146() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                                        <br />" & vbCrLf &
            "                                        <div style=""padding-top: 3px;"">" & vbCrLf &
            "                                            Hide in ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 233397, 175, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' HideIn1 has the same size and length limit as LengthValue1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHideIn1() As TextBox
        Dim ctrl As TextBox = New TextBox()
        HideIn1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HideIn1"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        ctrl.Height = New Unit(17.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 233572, 98, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the "Hide in" div and the first length cell, then opens the second cell with another
    ''' floated "&lt;=" label, ready for the next textbox.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1147() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                                        </div>" & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                    <td valign=""top"">" & vbCrLf &
            "                                        <div style=""padding-left: 10px; padding-right: 15px; padding-top: 3px; float: left;""><=</div>" & vbCrLf &
            "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 233670, 323, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' LengthValue2 has the same setup as LengthValue1, differing only in field and ID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLengthValue2() As TextBox
        Dim ctrl As TextBox = New TextBox()
        LengthValue2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LengthValue2"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        ctrl.Height = New Unit(17.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 233993, 103, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Same text as __BuildControl__control1146, built as its own instance. It leaves the "Hide in"
    ''' div open for the control that follows.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1148() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                                        <br />" & vbCrLf &
            "                                        <div style=""padding-top: 3px;"">" & vbCrLf &
            "                                            Hide in ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 234096, 175, True})
        Return ctrl
    End Function

End Class
End Namespace
