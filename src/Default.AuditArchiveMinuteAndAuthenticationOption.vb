' Builds part of the system settings page's control tree: the archive minute drop-down and its
' items, the tab that holds the archive schedule controls, the literal markup around those
' controls, and the items of the authentication option drop-down. Every item builder follows the
' same steps. It creates a RadComboBoxItem, applies the page's stylesheet skin, sets Text and
' Value, reports the item to the page inspector hook and returns it to a caller that adds it to a
' collection. __BuildControlRadPageView1 drives the tab: it calls builders for literals and
' controls in a fixed order and appends each result as a parsed child, so call order is render
' order. The minute items reach their combo through __BuildControl__control287, which receives the
' combo's Items collection rather than the combo itself.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''Control __BuildControl__control293.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control293() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the minute item for 25. The minute builders in this file step by 5 from 25 to 55,
        ' and each sets Text and Value to the same string, so the posted value is the number the
        ' user sees.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        ' Applying the stylesheet skin before Text and Value are assigned lets these explicit
        ' assignments take precedence over skin defaults. Every builder in this file keeps this
        ' order, and moving the skin call after the assignments would let the skin overwrite them.
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "25"

        __ctrl.Value = "25"

        ' Reports the finished item to the page inspector hook with constant arguments specific to
        ' this builder. Every builder here makes this call last, just before it returns the
        ' control.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74849, 48, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control294.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control294() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item for 30, which __BuildControl__control287 adds seventh, at zero-based
        ' index 6, through the local comboBoxItem5.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "30"

        __ctrl.Value = "30"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74951, 48, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control295.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control295() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item for 35, added eighth at zero-based index 7 through comboBoxItem6.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "35"

        __ctrl.Value = "35"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75053, 48, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control296.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control296() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item for 40, added ninth at zero-based index 8 through comboBoxItem7.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "40"

        __ctrl.Value = "40"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75155, 48, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control297.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control297() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item for 45, added tenth at zero-based index 9 through comboBoxItem8.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "45"

        __ctrl.Value = "45"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75257, 48, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control298.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control298() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item for 50, added eleventh at zero-based index 10 through comboBoxItem9.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "50"

        __ctrl.Value = "50"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75359, 48, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control299.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control299() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item for 55, the largest minute value built in this file. It is added last,
        ' at zero-based index 11, through comboBoxItem10.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "55"

        __ctrl.Value = "55"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75461, 48, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control287.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control287(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        ' Adds twelve minute items to the collection the caller passes in. Items appear in the
        ' drop-down in the order of these Add calls, so a new entry must be added at its intended
        ' position. The local names are offset from call order. comboBoxItem0 holds the first
        ' item, comboBoxItem holds the second, and comboBoxItemN holds the item at one-based
        ' position N+2.
        Dim comboBoxItem0 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control288()
        __ctrl.Add(comboBoxItem0)

        Dim comboBoxItem As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control289()
        __ctrl.Add(comboBoxItem)

        Dim comboBoxItem1 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control290()
        __ctrl.Add(comboBoxItem1)

        Dim comboBoxItem2 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control291()
        __ctrl.Add(comboBoxItem2)

        Dim comboBoxItem3 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control292()
        __ctrl.Add(comboBoxItem3)

        ' From this call on, the items come from the builders above. The item at zero-based index
        ' 5 is 25, and each later Add is 5 more, so index 11 gets 25 + 6 × 5 = 55.
        Dim comboBoxItem4 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control293()
        __ctrl.Add(comboBoxItem4)

        Dim comboBoxItem5 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control294()
        __ctrl.Add(comboBoxItem5)

        Dim comboBoxItem6 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control295()
        __ctrl.Add(comboBoxItem6)

        Dim comboBoxItem7 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control296()
        __ctrl.Add(comboBoxItem7)

        Dim comboBoxItem8 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control297()
        __ctrl.Add(comboBoxItem8)

        Dim comboBoxItem9 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control298()
        __ctrl.Add(comboBoxItem9)

        Dim comboBoxItem10 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control299()
        __ctrl.Add(comboBoxItem10)

    End Sub

    '''<summary>
    '''Control Archive_MinuteRadComboBox.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlArchive_MinuteRadComboBox() As Telerik.Web.UI.RadComboBox
        ' Creates the archive minute drop-down. It stores the drop-down in the page field, styles
        ' it and fills its items. RadPageView1 adds the result as its eighth child, right after
        ' the hour drop-down and the literal between them.
        Dim __ctrl As Telerik.Web.UI.RadComboBox

        __ctrl = New Telerik.Web.UI.RadComboBox

        ' The page field is assigned before any property is set. Page code that reads
        ' Archive_MinuteRadComboBox therefore works with the same instance that enters the control
        ' tree.
        Me.Archive_MinuteRadComboBox = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        ' This ID is the string that FindControl lookups and the rendered client identifiers are
        ' based on. Renaming it breaks any code that locates the combo by this string.
        __ctrl.ID = "Archive_MinuteRadComboBox"

        ' Selects the Telerik Metro skin for this combo, set after the stylesheet skin so this
        ' explicit value is kept.
        __ctrl.Skin = "Metro"

        ' The drop-down panel is 280 pixels wide, while the input box set below is only 45 pixels.
        ' The list of minute values therefore opens much wider than the box that shows the chosen
        ' value. The CSS class on the panel is the hook for styling that list.
        __ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(280, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.DropDownCssClass = "multipleRowsColumns"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(45, System.Web.UI.WebControls.UnitType.Pixel)

        ' The items are filled after the skin and sizes are set. Passing only the Items collection
        ' lets __BuildControl__control287 add entries without a reference to the combo.
        Me.__BuildControl__control287(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74074, 1561, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control300.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control300() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Holds the markup that follows the minute combo: the Minute label, then closing tags for
        ' the cell, row and table, the enclosing cell, row and table, a div, the fieldset and an
        ' outer div. These close markup opened earlier in this tab. The literal must remain the
        ' last child of RadPageView1. Any child added after it would render outside the closed
        ' fieldset and div.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    &nbsp;Minute" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                " & _
                "</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 " & _
                "   </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _
                "  <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75635, 524, True})

        Return __ctrl

    End Function

    '''<summary>
    '''Control RadPageView1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadPageView1() As Telerik.Web.UI.RadPageView
        ' Assembles the tab that holds the audit archive settings. It alternates literal markup
        ' with the controls for active rows, the API setting, and the hour and minute schedule
        ' drop-downs.
        Dim __ctrl As Telerik.Web.UI.RadPageView

        __ctrl = New Telerik.Web.UI.RadPageView

        ' Assigning the page field first means page code referring to RadPageView1 works with this
        ' instance.
        Me.RadPageView1 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RadPageView1"

        ' Children are added through IParserAccessor, the same route the page parser uses for
        ' markup content. AddParsedSubObject appends to the child list, so the order of the calls
        ' below is the order in which the children render.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Literals and controls alternate. Each control sits between the literal that introduces
        ' it and the literal that follows it, so a new control has to be inserted between the
        ' right pair of calls to land inside the intended table cell.
        __parser.AddParsedSubObject(Me.__BuildControl__control255())

        __parser.AddParsedSubObject(Me.__BuildControlAuditArchiveActiveRows())

        __parser.AddParsedSubObject(Me.__BuildControl__control256())

        __parser.AddParsedSubObject(Me.__BuildControlAuditArchiveAPI())

        __parser.AddParsedSubObject(Me.__BuildControl__control260())

        ' The hour drop-down is added before the minute drop-down, with one literal between them.
        ' The hour selection therefore renders first and the minute selection after it.
        __parser.AddParsedSubObject(Me.__BuildControlArchive_HourRadComboBox())

        __parser.AddParsedSubObject(Me.__BuildControl__control286())

        __parser.AddParsedSubObject(Me.__BuildControlArchive_MinuteRadComboBox())

        ' The closing markup goes last. Moving this call earlier would close the fieldset and divs
        ' before the controls that belong inside them.
        __parser.AddParsedSubObject(Me.__BuildControl__control300())

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 68873, 7308, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control301.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control301() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Holds the markup placed between two tabs: HTML comments marking the end of the auditing
        ' tab and the start of the authentication options tab, plus line breaks and indentation.
        ' The browser renders nothing visible for it.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- End of Auditing Data Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- Beginning of Authentication Options Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76181, 137, True})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control302.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control302() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Holds the opening markup of the authentication options tab: an explanatory paragraph, an
        ' outer table, a fieldset titled Web Authentication Options, and an inner table. Its first
        ' cell ends with the Choose Authentication Option label. The tags it opens are left open,
        ' so the combo and markup that follow must close them in reverse order.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    The default authentication option in Passwordstate is 'P" & _
                "assthrough AD Authentication'. This authentication option automatically passes y" & _
                "our domain credentials from the browser to the Passwordstate web site, and does " & _
                "not require any input from the user." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <table cell" & _
                "padding=""0"" cellspacing=""0"" border=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td style=""vertical-align: to" & _
                "p;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 <fieldset style=""width: 1130px; height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <legend" & _
                " class=""title"">Web Authentication Options</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td val" & _
                "ign=""top"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                Please specify which 'System Wide' Authentication metho" & _
                "d will apply to users who do not have any options selected as per of their 'Pref" & _
                "erences' or via a 'User Account Policies'." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <strong>Choose Authenticati" & _
                "on Option:</strong>&nbsp;<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76378, 1464, True})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control304.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control304() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the first authentication item, value 0, whose text matches the default option
        ' named in the paragraph of __BuildControl__control302. Across this file the item values
        ' are not in list order (0, 1, 2, 3, 4, 9, 11 ... then 5, 6, 7, 10 ...). Code reading the
        ' selection should use the Value, not the index.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Passthrough AD Authentication"

        __ctrl.Value = "0"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78111, 74, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control305.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control305() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 1. Together with the first item, the builders from here
        ' through __BuildControl__control308 hold values 0 to 4 in list order. After that the
        ' values stop following positions.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Manual AD Authentication"

        __ctrl.Value = "1"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78239, 69, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control306.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control306() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 2. Its text adds a second step to the option of
        ' __BuildControl__control316, which uses value 5, so the value of this pair differs by 3.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Manual AD and Google Authenticator"

        __ctrl.Value = "2"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78362, 79, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control307.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control307() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 3, paired by text with __BuildControl__control317 (value 6),
        ' again a difference of 3.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Manual AD and RSA SecurID Authentication"

        __ctrl.Value = "3"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78495, 85, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control308.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control308() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 4, paired by text with __BuildControl__control318 (value 7).
        ' This is the last of the three pairs whose values differ by 3.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Manual AD and ScramblePad Authentication"

        __ctrl.Value = "4"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78634, 85, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control309.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control309() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 9, at zero-based index 5, so index and value part ways here.
        ' Its standalone counterpart, __BuildControl__control319, uses 10. From this pair on, each
        ' standalone value is its combined value plus 1.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Manual AD and Email Temporary Pin Code"

        __ctrl.Value = "9"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78773, 83, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control310.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control310() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 11, paired by text with __BuildControl__control320 (value
        ' 12).
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Manual AD and AuthAnvil Authentication"

        __ctrl.Value = "11"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78910, 84, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control311.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control311() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 13, paired by text with __BuildControl__control321 (value
        ' 14).
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Manual AD and Duo Authentication"

        __ctrl.Value = "13"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 79048, 78, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control312.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control312() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 15, paired by text with __BuildControl__control322 (value
        ' 16).
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Manual AD and SafeNet Authentication"

        __ctrl.Value = "15"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 79180, 82, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control313.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control313() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 17, paired by text with __BuildControl__control323 (value
        ' 18).
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Manual AD and One-Time Password"

        __ctrl.Value = "17"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 79316, 77, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control314.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control314() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 20, paired by text with __BuildControl__control326 (value
        ' 21). The skipped value 19 belongs to __BuildControl__control325, which has no combined
        ' counterpart.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Manual AD and RADIUS Authentication"

        __ctrl.Value = "20"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 79447, 81, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control315.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control315() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 22, the last of the combined items, paired by text with
        ' __BuildControl__control327 (value 23).
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Manual AD and YubiKey Authentication"

        __ctrl.Value = "22"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 79582, 82, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control316.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control316() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 5, the first item whose text has no combined prefix. It sits
        ' at zero-based index 12 in the order the builders appear, so the value is far below the
        ' position.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Google Authenticator"

        __ctrl.Value = "5"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 79718, 65, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control317.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control317() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 6, the standalone counterpart of __BuildControl__control307's
        ' value 3.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "RSA SecurID Authentication"

        __ctrl.Value = "6"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 79837, 71, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control318.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control318() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 7, the standalone counterpart of __BuildControl__control308's
        ' value 4.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "ScramblePad Authentication"

        __ctrl.Value = "7"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 79962, 71, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control319.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control319() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 10, the counterpart of __BuildControl__control309's value 9.
        ' This is where the plus-1 relation between pairs begins.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Email Temporary Pin Code"

        __ctrl.Value = "10"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 80087, 70, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control320.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control320() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 12, the counterpart of __BuildControl__control310's value 11.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "AuthAnvil Authentication"

        __ctrl.Value = "12"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 80211, 70, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control321.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control321() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 14, the counterpart of __BuildControl__control311's value 13.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Duo Authentication"

        __ctrl.Value = "14"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 80335, 64, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control322.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control322() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 16, the counterpart of __BuildControl__control312's value 15.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "SafeNet Authentication"

        __ctrl.Value = "16"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 80453, 68, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control323.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control323() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 18, the counterpart of __BuildControl__control313's value 17.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "One-Time Password"

        __ctrl.Value = "18"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 80575, 63, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control324.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control324() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 8, which follows 18 in list order and has no combined
        ' counterpart. In the order the builders appear it is at zero-based index 20, so finding
        ' it by computing a position from the value would select the wrong item.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Separate Password"

        __ctrl.Value = "8"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 80692, 62, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control325.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control325() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 19, which also has no combined counterpart. It sits at
        ' zero-based index 21 and fills the gap between the values 18 and 20 used by other items.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "SAML2 Authentication"

        __ctrl.Value = "19"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 80808, 66, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control326.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control326() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 21, the counterpart of __BuildControl__control314's value 20.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "RADIUS Authentication"

        __ctrl.Value = "21"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 80928, 67, False})

        Return __ctrl

    End Function

    '''<summary>
    '''Control __BuildControl__control327.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control327() As Telerik.Web.UI.RadComboBoxItem
        ' Builds the item with value 23, the highest one. Across the 24 authentication item
        ' builders here, the values 0 through 23 each occur exactly once. A new option needs a
        ' value outside that range, or its selection will be indistinguishable from an existing
        ' one.
        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "YubiKey Authentication"

        __ctrl.Value = "23"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 81049, 68, False})

        Return __ctrl

    End Function

End Class
End Namespace
