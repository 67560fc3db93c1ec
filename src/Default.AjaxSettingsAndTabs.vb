' Builds part of the system settings admin page's control tree in code. This part covers the
' Telerik AJAX manager and its update rules for two save buttons, a script block that writes the
' manager's client ID into page output, the heading markup with its icon, and a run of tab
' objects. Each single-object builder creates one object, sets its properties and returns it. The
' collection builders call those builders in a fixed order and add the results in place.
' RadAjaxManager1, Image2 and RadScriptBlock1 are stored in page fields as they are built, and the
' script block's render method reads RadAjaxManager1, so the manager must exist before that block
' renders.
Imports Telerik.Web.UI
Imports Telerik.Web.UI.HtmlChart
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''Control __BuildControl__control38.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control38() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Produces the same ControlID and render mode as __BuildControl__control44, but this
        ' instance goes to the SaveButton rule; edit both builders together if both buttons should
        ' keep refreshing this field.
        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ScramblePadMinPinLength"
        ' Inline makes the update wrapper around the target render as an inline span rather than a
        ' block-level div, so the wrapper adds no line break around the target.
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control39.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control39() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Twin of __BuildControl__control45 with the same ControlID; this one belongs to the
        ' SaveButton rule, the other to the SaveCloseButton rule.
        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "UsageTrackingDIV"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control35.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control35(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        ' Fills the SaveButton rule's updated-controls list with four targets that are refreshed
        ' after that button's AJAX request, added in this order. Each target comes from its own
        ' builder, so every rule owns distinct AjaxUpdatedControl objects even where IDs repeat
        ' across rules.
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl

        ' The single local is reused for every target; each Add happens before the variable is
        ' overwritten, so all four objects reach the collection.
        __ctrl1 = Me.__BuildControl__control36()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control37()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control38()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control39()
        __ctrl.Add(__ctrl1)
    End Sub

    '''<summary>
    '''Control __BuildControl__control34.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control34() As Global.Telerik.Web.UI.AjaxSetting
        ' Defines the AJAX rule keyed on the server ID SaveButton: a request raised by that
        ' control is handled asynchronously, and the targets added by __BuildControl__control35
        ' are re-rendered from the response. The string must track the button's ID in markup for
        ' the rule to apply.
        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "SaveButton"
        ' Hands the rule's own UpdatedControls collection to the filler, which adds into it in
        ' place; nothing is returned or copied back.
        Me.__BuildControl__control35(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control42.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control42() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' SaveCloseButton lists itself as a target, so its own rendering is refreshed by the
        ' request it raises.
        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "SaveCloseButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control43.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control43() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' The logo control is a target of the save-and-close request, so it is re-rendered along
        ' with the settings fields when that button posts.
        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "PasswordstateLogo"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control44.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control44() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Same ID as __BuildControl__control38 but a separate object, so the SaveCloseButton rule
        ' does not share an instance with the SaveButton rule.
        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "ScramblePadMinPinLength"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control45.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control45() As Global.Telerik.Web.UI.AjaxUpdatedControl
        ' Separate counterpart of __BuildControl__control39 for the SaveCloseButton rule.
        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
        __ctrl.ControlID = "UsageTrackingDIV"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control41.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control41(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        ' Fills the SaveCloseButton rule with four targets: the button itself, the logo, and the
        ' same two fields that the SaveButton rule refreshes. Those two fields come from their own
        ' builders here.
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl

        __ctrl1 = Me.__BuildControl__control42()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control43()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control44()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control45()
        __ctrl.Add(__ctrl1)
    End Sub

    '''<summary>
    '''Control __BuildControl__control40.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control40() As Global.Telerik.Web.UI.AjaxSetting
        ' Keyed on the server ID SaveCloseButton; its targets are added in place by
        ' __BuildControl__control41, which follows the same pattern as the SaveButton rule.
        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
        __ctrl.AjaxControlID = "SaveCloseButton"
        Me.__BuildControl__control41(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control10.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control10(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)

        ' Fills the manager's AjaxSettings with eight rules, one per builder call, in this order;
        ' the last two are the SaveButton and SaveCloseButton rules defined above. Each call
        ' returns a new AjaxSetting that is added before the shared local is reused.
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxSetting

        __ctrl1 = Me.__BuildControl__control11()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control15()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control22()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control25()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control28()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control31()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control34()
        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control40()
        __ctrl.Add(__ctrl1)
    End Sub

    '''<summary>
    '''Control __BuildControlRadAjaxManager1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager

        ' Creates the page's single AJAX manager, sets its ID and timeout attribute, then loads
        ' all of its update rules.
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxManager

        __ctrl = New Global.Telerik.Web.UI.RadAjaxManager()
        ' The page field is set before any configuration, so other members see this instance;
        ' __RenderRadScriptBlock1 reads RadAjaxManager1.ClientID, which would fail on Nothing if
        ' this builder had not run first.
        Me.RadAjaxManager1 = __ctrl
        ' The theme's stylesheet skin is applied before the ID and attribute are set, so the
        ' explicit values below take precedence over skin values.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadAjaxManager1"
        ' The timeout is passed through IAttributeAccessor as the string "3600", so it is handed
        ' over as text under that attribute name rather than assigned to a typed property.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        ' Rules are loaded after the ID is set, directly into the manager's own AjaxSettings
        ' collection.
        Me.__BuildControl__control10(__ctrl.AjaxSettings)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 19178, 3204, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control46.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control46() As Global.System.Web.UI.LiteralControl
        ' Emits only whitespace: two line breaks followed by four spaces.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 22382, 8, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlRadScriptBlock1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadScriptBlock1() As Global.Telerik.Web.UI.RadScriptBlock

        ' Builds the script block whose whole output comes from a render delegate instead of child
        ' controls.
        Dim __ctrl As Global.Telerik.Web.UI.RadScriptBlock

        __ctrl = New Global.Telerik.Web.UI.RadScriptBlock()
        ' Stored in the page field before configuration, in the same order as the manager and the
        ' image builders.
        Me.RadScriptBlock1 = __ctrl
        __ctrl.ID = "RadScriptBlock1"
        ' The delegate makes the block's output exactly what __RenderRadScriptBlock1 writes at
        ' render time, when RadAjaxManager1.ClientID reflects the control's final place in the
        ' naming hierarchy.
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadScriptBlock1))
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 22390, 7903, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Render Control __BuildControlRadScriptBlock1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Private Sub __RenderRadScriptBlock1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        ' Alternates five stored text chunks from the page's resource with four insertions of the
        ' manager's ClientID, starting and ending with a stored chunk. Each write sits between its
        ' own begin and end tracing calls.
        Me.__PageInspector_BeginRenderTracing(__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 22450, 1397, True)
        Me.WriteUTF8ResourceString(__w, 14770, 1397, True)
        Me.__PageInspector_EndRenderTracing(__w)

        Me.__PageInspector_BeginRenderTracing(__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 23847, 31, False)
        ' Reads the page field at render time, so __BuildControlRadAjaxManager1 must already have
        ' run; the ClientID is written as is, with no encoding.
        __w.Write(Me.RadAjaxManager1.ClientID)
        Me.__PageInspector_EndRenderTracing(__w)

        Me.__PageInspector_BeginRenderTracing(__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 23878, 1157, True)
        Me.WriteUTF8ResourceString(__w, 16167, 1157, True)
        Me.__PageInspector_EndRenderTracing(__w)

        Me.__PageInspector_BeginRenderTracing(__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 25035, 31, False)
        ' Second of four identical ClientID insertions; every insertion writes the same value.
        __w.Write(Me.RadAjaxManager1.ClientID)
        Me.__PageInspector_EndRenderTracing(__w)

        Me.__PageInspector_BeginRenderTracing(__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 25066, 1124, True)
        Me.WriteUTF8ResourceString(__w, 17324, 1124, True)
        Me.__PageInspector_EndRenderTracing(__w)

        Me.__PageInspector_BeginRenderTracing(__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 26190, 31, False)
        ' Third ClientID insertion, again between two stored chunks.
        __w.Write(Me.RadAjaxManager1.ClientID)
        Me.__PageInspector_EndRenderTracing(__w)

        Me.__PageInspector_BeginRenderTracing(__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 26221, 1134, True)
        Me.WriteUTF8ResourceString(__w, 18448, 1134, True)
        Me.__PageInspector_EndRenderTracing(__w)

        Me.__PageInspector_BeginRenderTracing(__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 27355, 31, False)
        ' Fourth and last ClientID insertion; only the final stored chunk follows it.
        __w.Write(Me.RadAjaxManager1.ClientID)
        Me.__PageInspector_EndRenderTracing(__w)

        Me.__PageInspector_BeginRenderTracing(__w, "/Passwordstate8/admin/systemsettings/Default.aspx", 27386, 2882, True)
        ' Largest of the five stored chunks; nothing is written after it in this block.
        Me.WriteUTF8ResourceString(__w, 19582, 2882, True)
        Me.__PageInspector_EndRenderTracing(__w)

    End Sub

    '''<summary>
    '''Control __BuildControl__control47.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control47() As Global.System.Web.UI.LiteralControl
        ' Opens the outerPageContainer div, which stays open after this literal, so the fragments
        ' that follow nest inside it.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "    <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 30293, 74, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control48.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control48() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Opens three more nested divs (innerPageContainer, paddingContainer and the title div)
        ' and ends inside the title, so the image built by __BuildControlImage2 renders within the
        ' heading.
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: v" & _
            "isible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 30467, 189, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlImage2.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image

        ' Builds the heading icon and stores it in the Image2 field.
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.Image2 = __ctrl
        ' The skin is applied before ID, URL and alignment are set, so these explicit values
        ' override any skin values.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image2"
        ' The ~ prefix makes the path application-relative, so it resolves against the application
        ' root rather than the page's folder.
        __ctrl.ImageUrl = "~/images/black-system-settings-16.png"
        ' Baseline alignment lines the 16-pixel icon up with the heading text that follows it.
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 30656, 111, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control49.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control49() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Starts with a non-breaking space that separates the icon from the heading text. It then
        ' closes the title div opened by __BuildControl__control48 and adds a 170-pixel line div
        ' and the introductory text. The outer three containers remain open after this literal.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;System Settings</div>" & vbCrLf & "    <div class=""line"" style=""width: 170px;""></div>" & _
            vbCrLf & "    System Settings apply to all users in Passwordstate. To modify the system sett" & _
            "ings, please make changes within the appropriate tabs below, then click on the 'S" & _
            "ave' button.<br /><br />" & vbCrLf & vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 30767, 286, True)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control51.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control51() As Global.Telerik.Web.UI.RadTab
        ' Each tab builder follows one pattern, applying the skin and then setting Text. No value,
        ' page view or selection is set in these builders, so the caption is all that
        ' distinguishes one tab from another here.
        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Active Directory Options"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 31280, 65, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control52.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control52() As Global.Telerik.Web.UI.RadTab
        ' Same pattern; among builders 51 to 70 the captions run in alphabetical order by builder
        ' number.
        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Allowed IP Ranges"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 31367, 58, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control53.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control53() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "API"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 31447, 44, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control54.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control54() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Auditing Data"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 31513, 54, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control55.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control55() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        ' Same pattern; the caption string is the only difference from the neighbouring tab
        ' builders.
        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Authentication Options"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 31589, 63, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control56.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control56() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Branding"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 31674, 49, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control57.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control57() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Check for Updates"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 31745, 58, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control58.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control58() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        ' The ampersand is part of the caption string exactly as assigned.
        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Email Alerts & Options"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 31825, 63, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control59.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control59() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Folder Options"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 31910, 55, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control60.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control60() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "High Availability Options"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 31987, 66, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control61.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control61() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Hosts"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 32075, 46, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control62.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control62() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Miscellaneous"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 32143, 54, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control63.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control63() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Mobile Access Options"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 32219, 62, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control64.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control64() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password List Options"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 32303, 62, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control65.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control65() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password Options"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 32387, 57, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control66.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control66() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Password Reset Options"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 32466, 63, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control67.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control67() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        ' Caption includes an ampersand, assigned unchanged like the others.
        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Proxy & Syslog Servers"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 32551, 63, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control68.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control68() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Self Destruct Messages"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 32636, 63, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control69.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control69() As Global.Telerik.Web.UI.RadTab
        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Usage Tracking"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 32721, 55, False)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control70.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control70() As Global.Telerik.Web.UI.RadTab
        ' Last caption in the run; a new tab added here should keep the same order of steps, skin
        ' first and then Text, so the caption is not overridden by a skin value.
        Dim __ctrl As Global.Telerik.Web.UI.RadTab

        __ctrl = New Global.Telerik.Web.UI.RadTab()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "User Acceptance Policy"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 32798, 63, False)
        Return __ctrl
    End Function

End Class
End Namespace
