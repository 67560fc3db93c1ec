' Builds part of the system-settings page's control tree: the usage-tracking and
' user-acceptance-policy tab views, the multi-page container that holds every tab view in order,
' the Save and Save & Close link buttons, and a group of hidden required-field validators. Each
' builder creates one control, stores it in the matching page field, applies the theme skin, sets
' properties, and then appends its children in markup order through
' IParserAccessor.AddParsedSubObject. Literal controls carry the static HTML between server
' controls, so the order of the append calls is the order in which things render. Parent builders
' call child builders, with __BuildControlRadMultiPage1 at the top of the tab hierarchy shown
' here.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the usage-tracking page view from three children appended in order: a leading
    ''' literal, the container from __BuildControlUsageTrackingDIV, and a trailing literal. Their
    ''' order here is the order they render inside the view.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUsageTrackingPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView

        ' The instance is stored in the page field before anything else so that code-behind can
        ' reach this view through the field once the tree is built.
        Me.UsageTrackingPage = __ctrl
        ' The skin is applied before the ID and other properties, so any value set explicitly
        ' afterwards wins over the theme skin's value.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "UsageTrackingPage"

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control1231()
        ' AddParsedSubObject is the parser's way of adding a child; for an ordinary control it
        ' appends to Controls, and a container may override it to accept only certain child types.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControlUsageTrackingDIV()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control1240()
        __parser.AddParsedSubObject(__ctrl3)
        ' Records the finished view with the trace helper once all children are attached. Every
        ' builder here that returns a control ends with this call, except
        ' __BuildControl__control1249.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 260962, 1425, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' This literal sits in RadMultiPage1 between the usage-tracking view and the acceptance-policy
    ''' view. Its text is only whitespace and HTML comments, so nothing visible renders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1241() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Usage Tracking Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of User Acceptance Policy Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 262387, 138, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens markup that later builders close. The padding div and the table, row and cell opened
    ''' here stay open while the combo box is added. __BuildControl__control1247 closes the cell,
    ''' row and table, and __BuildControl__control1250 closes the div. Adding, removing or
    ''' reordering these literals in __BuildControlUAPPage would leave the rendered HTML unbalanced.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1242() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' The asterisk only marks the field visually through the requiredField CSS class. None of
        ' the validators built in this file targets UAPComboBox.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                    <br />" & vbCrLf & _
            "                    User Acceptance Policies can be applied globally to all Users of Passwordstate. Please specify appropriate options below:" & vbCrLf & _
            "                    <br /><br /><br />" & vbCrLf & "                    <table cellpadding=""0"" cellspacing = ""0"" border = ""0"">" & vbCrLf & _
            "                    <tr>" & vbCrLf & "                    <td style=""width: 350px;"">" & vbCrLf & _
            "                        User Acceptance Policy Option<span class=""requiredField"">*</span>" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 262574, 528, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Each item pairs display Text with a short Value. Code reading the selection by value sees
    ''' "No Policy", "Mandatory" or "Acceptance", so changing a Value breaks any comparison against
    ''' these strings, while the Text can be reworded freely.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1244() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "No Policy Required"
        __ctrl.Value = "No Policy"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 263245, 71, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The two "Yes" options differ in Value ("Mandatory" here, "Acceptance" in
    ''' __BuildControl__control1246), so code can tell them apart by value alone without parsing the
    ''' display text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1245() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Yes - Mandatory for Each New Session"
        __ctrl.Value = "Mandatory"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 263346, 89, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1246() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.Text = "Yes - Acceptance Required"
        __ctrl.Value = "Acceptance"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 263465, 79, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the combo box's existing Items collection rather than returning a new one. The Add
    ''' order sets the list order: index 0 is "No Policy", 1 is "Mandatory" and 2 is "Acceptance".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1243(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control1244

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control1245

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control1246

        __ctrl.Add(__ctrl3)

    End Sub

    ''' <summary>
    ''' Builds the 265 px acceptance-policy selector. Its items come from
    ''' __BuildControl__control1243, which receives this control's own Items collection, so the
    ''' items belong to this combo box rather than to a separate list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUAPComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.UAPComboBox = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "UAPComboBox"
        ' The Metro skin is set after ApplyStyleSheetSkin, so this value holds whatever the page
        ' theme specifies.
        __ctrl.Skin = "Metro"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(265.0R, System.Web.UI.WebControls.UnitType.Pixel)

        Me.__BuildControl__control1243(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 263102, 524, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the cell, row and table opened in __BuildControl__control1242 and adds the bold
    ''' heading that appears directly above the editor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1247() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                    </table>                   " & vbCrLf & vbCrLf & vbCrLf & _
            "                    <br /><br />" & vbCrLf & "                    <strong>User Acceptance Policy</strong><br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 263626, 230, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Points the editor's content area at a stylesheet; the "~" resolves the path from the
    ''' application root. Unlike the other control builders, this one makes no trace call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1249() As Global.Telerik.Web.UI.EditorCssFile
        Dim __ctrl As Global.Telerik.Web.UI.EditorCssFile
        __ctrl = New Global.Telerik.Web.UI.EditorCssFile

        __ctrl.Value = "~/App_Themes/EditorContentArea.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the single stylesheet to the CssFiles collection handed in by __BuildControlRadEditor1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1248(ByVal __ctrl As Global.Telerik.Web.UI.EditorCssFileCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.EditorCssFile
        __ctrl1 = Me.__BuildControl__control1249

        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Builds the rich-text editor for the policy text, at the full width of its container and 330
    ''' px high. Its toolbar layout is read from an XML tools file under App_Data, a folder ASP.NET
    ''' does not serve to browsers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadEditor1() As Global.Telerik.Web.UI.RadEditor
        Dim __ctrl As Global.Telerik.Web.UI.RadEditor
        __ctrl = New Global.Telerik.Web.UI.RadEditor

        Me.RadEditor1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadEditor1"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(330.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' These editor options are set from raw numbers cast to Telerik enum types. For EditModes
        ' and ContentFilters, Enum.ToObject keeps the number unchanged, so a combined flag value
        ' converts just as a single member would. Any change to a number changes the editor's
        ' behaviour, so check it against the Telerik enum definitions before editing.
        __ctrl.NewLineMode = CType(1, Telerik.Web.UI.EditorNewLineModes)
        __ctrl.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
        __ctrl.ToolbarMode = CType(1, Telerik.Web.UI.EditorToolbarMode)
        __ctrl.StripFormattingOnPaste = CType(512, Telerik.Web.UI.EditorStripFormattingOptions)
        __ctrl.EditModes = CType([Enum].ToObject(GetType(Telerik.Web.UI.EditModes), 5), Telerik.Web.UI.EditModes)
        __ctrl.ContentFilters = CType([Enum].ToObject(GetType(Telerik.Web.UI.EditorFilters), 98947), Telerik.Web.UI.EditorFilters)
        ' The style is set as a raw attribute string through IAttributeAccessor, which adds a 5 px
        ' top margin to the rendered editor.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 5px;")

        Me.__BuildControl__control1248(__ctrl.CssFiles)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 263856, 638, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the padding div opened in __BuildControl__control1242, so it must stay the last child
    ''' of the acceptance-policy view.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1250() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 264494, 46, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Assembles the acceptance-policy view from five children in this exact order: the opening
    ''' markup with the option label, the combo box, the markup that closes the table and adds the
    ''' editor heading, the editor, and the closing div. Keeping this sequence is what keeps the
    ''' HTML nested correctly.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUAPPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.UAPPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "UAPPage"

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control1242()
        ' One IParserAccessor cast is reused for all five children.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBox
        __ctrl2 = Me.__BuildControlUAPComboBox
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control1247()
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadEditor
        __ctrl4 = Me.__BuildControlRadEditor1
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control1250()
        __parser.AddParsedSubObject(__ctrl5)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 262525, 2037, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' This literal is the final child of RadMultiPage1 and follows the acceptance-policy view.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1251() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of User Acceptance Policy Tab -->" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 264562, 74, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the multi-page container that holds every settings tab view. Page-view builders
    ''' alternate with literal builders, and each literal supplies the whitespace and HTML comments
    ''' between two neighbouring views.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Global.Telerik.Web.UI.RadMultiPage
        Dim __ctrl As Global.Telerik.Web.UI.RadMultiPage
        __ctrl = New Global.Telerik.Web.UI.RadMultiPage

        Me.RadMultiPage1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadMultiPage1"
        ' Index 0 makes the first page view appended below the one shown on initial render. Moving
        ' a different view to the front changes which tab opens first.
        __ctrl.SelectedIndex = 0
        __ctrl.Width = New System.Web.UI.WebControls.Unit(1193.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssClass = "multiPage"

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control72()
        ' A single parser accessor is reused for all 41 children: 20 page views and 21 literals.
        ' The append order is the view order, so a view's position here decides which index
        ' selects it.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadPageView
        __ctrl2 = Me.__BuildControlActiveDirectoryOptionsPage
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control175()
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadPageView
        __ctrl4 = Me.__BuildControlAllowedIPPage
        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control207()
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadPageView
        __ctrl6 = Me.__BuildControlAPIKeyPage
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control254()
        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadPageView
        __ctrl8 = Me.__BuildControlRadPageView1
        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control301()
        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadPageView
        __ctrl10 = Me.__BuildControlAuthenticationPage
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control465()
        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadPageView
        __ctrl12 = Me.__BuildControlBrandingPage
        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As System.Web.UI.LiteralControl
        __ctrl13 = Me.__BuildControl__control551()
        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.RadPageView
        __ctrl14 = Me.__BuildControlCheckUpdatesPage
        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As System.Web.UI.LiteralControl
        __ctrl15 = Me.__BuildControl__control563()
        __parser.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.RadPageView
        __ctrl16 = Me.__BuildControlEmailOptionsPage
        __parser.AddParsedSubObject(__ctrl16)

        Dim __ctrl17 As System.Web.UI.LiteralControl
        __ctrl17 = Me.__BuildControl__control610()
        __parser.AddParsedSubObject(__ctrl17)

        Dim __ctrl18 As Global.Telerik.Web.UI.RadPageView
        __ctrl18 = Me.__BuildControlFolderOptionsPage
        __parser.AddParsedSubObject(__ctrl18)

        Dim __ctrl19 As System.Web.UI.LiteralControl
        __ctrl19 = Me.__BuildControl__control632()
        __parser.AddParsedSubObject(__ctrl19)

        Dim __ctrl20 As Global.Telerik.Web.UI.RadPageView
        __ctrl20 = Me.__BuildControlHighAvailabilityPage
        __parser.AddParsedSubObject(__ctrl20)

        Dim __ctrl21 As System.Web.UI.LiteralControl
        __ctrl21 = Me.__BuildControl__control639()
        __parser.AddParsedSubObject(__ctrl21)

        Dim __ctrl22 As Global.Telerik.Web.UI.RadPageView
        __ctrl22 = Me.__BuildControlHostsPage
        __parser.AddParsedSubObject(__ctrl22)

        Dim __ctrl23 As System.Web.UI.LiteralControl
        __ctrl23 = Me.__BuildControl__control667()
        __parser.AddParsedSubObject(__ctrl23)

        Dim __ctrl24 As Global.Telerik.Web.UI.RadPageView
        __ctrl24 = Me.__BuildControlMiscellaneousPage
        __parser.AddParsedSubObject(__ctrl24)

        Dim __ctrl25 As System.Web.UI.LiteralControl
        __ctrl25 = Me.__BuildControl__control745()
        __parser.AddParsedSubObject(__ctrl25)

        Dim __ctrl26 As Global.Telerik.Web.UI.RadPageView
        __ctrl26 = Me.__BuildControlMobileAccessPage
        __parser.AddParsedSubObject(__ctrl26)

        Dim __ctrl27 As System.Web.UI.LiteralControl
        __ctrl27 = Me.__BuildControl__control798()
        __parser.AddParsedSubObject(__ctrl27)

        Dim __ctrl28 As Global.Telerik.Web.UI.RadPageView
        __ctrl28 = Me.__BuildControlPasswordListOptionsPage
        __parser.AddParsedSubObject(__ctrl28)

        Dim __ctrl29 As System.Web.UI.LiteralControl
        __ctrl29 = Me.__BuildControl__control1067()
        __parser.AddParsedSubObject(__ctrl29)

        Dim __ctrl30 As Global.Telerik.Web.UI.RadPageView
        __ctrl30 = Me.__BuildControlPasswordOptionsPage
        __parser.AddParsedSubObject(__ctrl30)

        Dim __ctrl31 As System.Web.UI.LiteralControl
        __ctrl31 = Me.__BuildControl__control1153()
        __parser.AddParsedSubObject(__ctrl31)

        Dim __ctrl32 As Global.Telerik.Web.UI.RadPageView
        __ctrl32 = Me.__BuildControlPasswordResetPage
        __parser.AddParsedSubObject(__ctrl32)

        Dim __ctrl33 As System.Web.UI.LiteralControl
        __ctrl33 = Me.__BuildControl__control1170()
        __parser.AddParsedSubObject(__ctrl33)

        Dim __ctrl34 As Global.Telerik.Web.UI.RadPageView
        __ctrl34 = Me.__BuildControlProxyServerPage
        __parser.AddParsedSubObject(__ctrl34)

        Dim __ctrl35 As System.Web.UI.LiteralControl
        __ctrl35 = Me.__BuildControl__control1187()
        __parser.AddParsedSubObject(__ctrl35)

        Dim __ctrl36 As Global.Telerik.Web.UI.RadPageView
        __ctrl36 = Me.__BuildControlSelfDestructPageView
        __parser.AddParsedSubObject(__ctrl36)

        Dim __ctrl37 As System.Web.UI.LiteralControl
        __ctrl37 = Me.__BuildControl__control1230()
        __parser.AddParsedSubObject(__ctrl37)

        ' The usage-tracking view built at the top of this file is the second-to-last page view.
        Dim __ctrl38 As Global.Telerik.Web.UI.RadPageView
        __ctrl38 = Me.__BuildControlUsageTrackingPage
        __parser.AddParsedSubObject(__ctrl38)

        Dim __ctrl39 As System.Web.UI.LiteralControl
        __ctrl39 = Me.__BuildControl__control1241()
        __parser.AddParsedSubObject(__ctrl39)

        ' The acceptance-policy view is the last page view, and only its closing literal follows
        ' it.
        Dim __ctrl40 As Global.Telerik.Web.UI.RadPageView
        __ctrl40 = Me.__BuildControlUAPPage
        __parser.AddParsedSubObject(__ctrl40)

        Dim __ctrl41 As System.Web.UI.LiteralControl
        __ctrl41 = Me.__BuildControl__control1251()
        __parser.AddParsedSubObject(__ctrl41)
        ' The trace call comes after all 41 children are attached, so the recorded container is
        ' complete.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33046, 231613, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens two divs, an outer 1195 px row and a right-floated box for the buttons. Both are
    ''' closed by __BuildControl__control1256.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1252() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & vbCrLf & "        <div style=""width: 1195px; padding-top: 10px;"">" & vbCrLf & "        <div style=""float:right;"">" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 264659, 107, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' This literal is SaveButton's only child, so it renders as the link's visible text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1253() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl("Save")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 264897, 4, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The client script runs first: if checkPageValid() returns false, the "return" in
    ''' OnClientClick cancels the postback. Because CausesValidation is False, the server does not
    ''' run the page validators for this click. Server code that reads Page.IsValid after this click
    ''' gets an exception unless Validate is called first.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.SaveButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "SaveButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.CausesValidation = False
        __ctrl.OnClientClick = "return checkPageValid()"

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control1253()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 264766, 152, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace between the two buttons, so they render with a gap.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1254() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 264918, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' This literal is SaveCloseButton's only child and renders as its link text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1255() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl("Save & Close")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 265039, 12, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Uses the same client check as SaveButton, but CausesValidation keeps its default of True.
    ''' Once checkPageValid() passes, the enabled required-field validators below also take part, so
    ''' Page.IsValid reflects them on the server.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveCloseButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.SaveCloseButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "SaveCloseButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.OnClientClick = "return checkPageValid()"

        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control1255()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 264928, 140, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the two button divs opened by __BuildControl__control1252 and adds vertical spacing
    ''' before the validators.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1256() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "        <br /><br />" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 265068, 64, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Validators find their target by ID string. ASP.NET resolves "InactivityTimeout" in the same
    ''' naming container and throws if no such control exists, so renaming that input also requires
    ''' changing this value. Display None suppresses inline text, so the ErrorMessage appears only
    ''' where something collects validator messages.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator3() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.RequiredFieldValidator3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RequiredFieldValidator3"
        __ctrl.ControlToValidate = "InactivityTimeout"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ErrorMessage = "Inactivity Time Out is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 265132, 209, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' These whitespace literals separate the validators and emit no markup of their own.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1257() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 265341, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Targets "RemoteInactivityTimeout". RequiredFieldValidator compares the trimmed input against
    ''' InitialValue, which is empty by default, so an empty or all-space entry fails and any other
    ''' text passes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator1() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.RequiredFieldValidator1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RequiredFieldValidator1"
        __ctrl.ControlToValidate = "RemoteInactivityTimeout"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ErrorMessage = "Inactivity Time Out for Allowed IP Ranges is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 265351, 237, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1258() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 265588, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Targets "AutoClearClipboard" with the same hidden display and the same rule for empty input.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator6() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.RequiredFieldValidator6 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RequiredFieldValidator6"
        __ctrl.ControlToValidate = "AutoClearClipboard"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.ErrorMessage = "Automatically Clear Clipboard is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 265598, 220, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1259() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 265818, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' This validator is built disabled, so it is skipped on both client and server and never fails
    ''' until code sets Enabled to True.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator7() As Global.System.Web.UI.WebControls.RequiredFieldValidator
        Dim __ctrl As Global.System.Web.UI.WebControls.RequiredFieldValidator
        __ctrl = New Global.System.Web.UI.WebControls.RequiredFieldValidator

        Me.RequiredFieldValidator7 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RequiredFieldValidator7"
        __ctrl.ControlToValidate = "AutoHidePasswords"
        __ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        __ctrl.Enabled = False
        __ctrl.ErrorMessage = "Set Time is a required field"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 265828, 214, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The last whitespace literal, after the final validator.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1260() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 266042, 10, True})
        Return __ctrl
    End Function

End Class
End Namespace
