' Builds the template and copy/move part of the Password List Options tab: HTML caption literals,
' radio-button lists and one checkbox list whose items carry the strings "True" and "False", and
' two tooltip icons. Each list builder creates its control, stores it in the matching page field,
' applies the stylesheet skin, and sets the ID and layout. It then hands the Items collection to a
' sub that appends the items in display order, each item made by its own small function. Every
' control and literal built here is passed to __PageInspector_SetTraceData before being returned.
' A list's default is chosen by marking one item Selected.
Option Strict On
Option Explicit On

' The builders of the Password List Options tab's template and copy/move settings (their markup
' is default.aspx), called from __BuildControlPasswordListOptionsPage; __BuildControl__control1019
' (the items of RestrictUserSearchToCommonGroups) is called from Default.PasswordListCreationAndDisplay.vb.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Second option of HideInbuiltTemplates, appended after control978's item by control977; it is
    ''' not marked Selected, so it is not the starting choice.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control979() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        ' Value is what postback code gets from SelectedValue; Text is only the label the user
        ' sees beside the radio button.
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Appends the two HideInbuiltTemplates options to the given collection without clearing it
    ''' first, so control978's item lands at index 0 and "No" at index 1; calling it twice on one
    ''' list would add both items again.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control977(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item0 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control978()
        __ctrl.Add(item0)
        Dim item1 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control979()
        __ctrl.Add(item1)
    End Sub

    ''' <summary>
    ''' Builds the HideInbuiltTemplates radio list with its two options laid out side by side in one
    ''' row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHideInbuiltTemplates() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
        ' The page field is set first so that it refers to this exact instance; code-behind that
        ' reads HideInbuiltTemplates sees the ID, layout and items configured below.
        Me.HideInbuiltTemplates = ctrl
        ' The skin is applied before the explicit settings, so the ID, RepeatDirection and
        ' AutoPostBack assigned afterwards take precedence over any skin value for the same
        ' properties.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HideInbuiltTemplates"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' With AutoPostBack, choosing either option submits the form at once, so server handlers
        ' run on each change instead of waiting for a separate submit.
        ctrl.AutoPostBack = True
        ' The items go straight into ctrl.Items, so the list owns them and their order here fixes
        ' their indexes.
        Me.__BuildControl__control977(ctrl.Items)
        ' The trace call gets the control, Nothing, two fixed integers and False; the literal
        ' builders below pass True as the last element instead.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 204321, 309, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control980() As System.Web.UI.LiteralControl
        ' Caption for the CopyTemplateFields checkbox list: two line breaks, then bold text. The
        ' vbCrLf and space runs only shape the rendered source, since browsers collapse that
        ' whitespace.
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When copying settings from a Template to a Password List, also copy the following field values:</strong>&nbsp;(not applicable to Add Password List Wizard)" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 204630, 256, True})
        Return literal
    End Function

    ''' <summary>
    ''' First box of CopyTemplateFields, index 0. Its Value is "True", the same as its sibling's, so
    ''' only the index or the Text tells the two boxes apart.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control982() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Password List Name"
        Return item
    End Function

    ''' <summary>
    ''' Second box of CopyTemplateFields, index 1, also with Value "True".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control983() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Description"
        Return item
    End Function

    ''' <summary>
    ''' Adds the name box and then the description box, fixing their indexes at 0 and 1. Neither
    ''' item is marked Selected, so both boxes start unchecked.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control981(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item0 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control982()
        __ctrl.Add(item0)
        Dim item1 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control983()
        __ctrl.Add(item1)
    End Sub

    ''' <summary>
    ''' Unlike the other lists here this is a CheckBoxList, so any number of boxes may be checked.
    ''' Because both Values are "True", SelectedValue gives "True" whenever at least one box is
    ''' checked. For example, with only Description checked, Items(1).Selected is True and
    ''' Items(0).Selected is False, yet SelectedValue is still "True". Code that needs to know which
    ''' fields to copy must walk Items.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyTemplateFields() As System.Web.UI.WebControls.CheckBoxList
        Dim ctrl As System.Web.UI.WebControls.CheckBoxList = New System.Web.UI.WebControls.CheckBoxList()
        Me.CopyTemplateFields = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CopyTemplateFields"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Each check or uncheck posts the form back at once.
        ctrl.AutoPostBack = True
        Me.__BuildControl__control981(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 204886, 324, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control984() As System.Web.UI.LiteralControl
        ' Caption for ShowAllTemplates. It ends after a non-breaking space and a newline, so the
        ' radio list that follows continues on the same line.
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>On screens which shows Password List Templates:</strong>&nbsp;" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 205210, 164, True})
        Return literal
    End Function

    ''' <summary>
    ''' Value "True" goes with showing every template; the other option, "False", goes with showing
    ''' only templates the user can access.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control986() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Show All Templates regardless of the user's permissions"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control987() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "Show only Templates the user has access to"
        Return item
    End Function

    ''' <summary>
    ''' Adds the two options in order, index 0 "True" and index 1 "False". Neither is marked
    ''' Selected, so the list starts with SelectedIndex -1 until code selects one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control985(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item0 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control986()
        __ctrl.Add(item0)
        Dim item1 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control987()
        __ctrl.Add(item1)
    End Sub

    ''' <summary>
    ''' Builds the ShowAllTemplates radio list; like HideInbuiltTemplates it posts back on every
    ''' change.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowAllTemplates() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
        Me.ShowAllTemplates = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowAllTemplates"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ctrl.AutoPostBack = True
        Me.__BuildControl__control985(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 205374, 397, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control988() As System.Web.UI.LiteralControl
        ' Caption for AllowImageChangeLinkingTemplate. Like the caption above CopyTemplateFields,
        ' it states the setting does not apply to the Add Password List Wizard.
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When copying settings from a Template to a Password List, allow a different image for the Password List to be selected:</strong>&nbsp;(not applicable to Add Password List Wizard)" & vbCrLf & "                         ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 205771, 281, True})
        Return literal
    End Function

    ''' <summary>
    ''' "Yes" is marked Selected, so AllowImageChangeLinkingTemplate first renders with index 0
    ''' chosen and SelectedValue "True" unless code picks another item.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control990() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control991() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds "Yes" then "No"; the pre-selected "Yes" therefore sits at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control989(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item0 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control990()
        __ctrl.Add(item0)
        Dim item1 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control991()
        __ctrl.Add(item1)
    End Sub

    ''' <summary>
    ''' Builds the AllowImageChangeLinkingTemplate list. It does not set AutoPostBack, so a change
    ''' stays in the browser until some other control or button submits the form.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowImageChangeLinkingTemplate() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
        Me.AllowImageChangeLinkingTemplate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AllowImageChangeLinkingTemplate"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control989(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 206052, 316, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control992() As System.Web.UI.LiteralControl
        ' Caption for OverrideNewSharedPasswordListSettings. The text says the setting is ignored
        ' when the Linked to Template option is selected; nothing in this builder enforces that.
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                           " & vbCrLf & "                         <strong>When creating new Shared Password Lists, if there is a User Account Policy or a User Preference setting which copies settings/permissions from a Template, allow the user to override these settings:</strong>&nbsp;(will be ignored if the Linked to Template option is selected)" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 206368, 436, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control994() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control995() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        ' "No" is the pre-selected item, so OverrideNewSharedPasswordListSettings starts at index
        ' 1 with SelectedValue "False".
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds "Yes" at index 0 and the pre-selected "No" at index 1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control993(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item0 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control994()
        __ctrl.Add(item0)
        Dim item1 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control995()
        __ctrl.Add(item1)
    End Sub

    ''' <summary>
    ''' Builds OverrideNewSharedPasswordListSettings in a horizontal row with no AutoPostBack, so
    ''' its value only reaches the server on a later submit.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOverrideNewSharedPasswordListSettings() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
        Me.OverrideNewSharedPasswordListSettings = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OverrideNewSharedPasswordListSettings"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control993(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 206804, 322, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control996() As System.Web.UI.LiteralControl
        ' Caption for the private-list counterpart of the previous setting. Its text names only a
        ' User Account Policy as the source of the template settings.
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When creating new Private Password Lists, if there is a User Account Policy setting which copies settings from a Template, allow the user to override these settings:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 207126, 308, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control998() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control999() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        ' Pre-selected "No", giving OverrideNewPrivatePasswordListSettings a starting
        ' SelectedValue of "False" at index 1.
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds the "Yes" and "No" items for OverrideNewPrivatePasswordListSettings in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control997(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item0 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control998()
        __ctrl.Add(item0)
        Dim item1 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control999()
        __ctrl.Add(item1)
    End Sub

    ''' <summary>
    ''' Builds OverrideNewPrivatePasswordListSettings with the same layout as its shared-list
    ''' counterpart and no AutoPostBack.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOverrideNewPrivatePasswordListSettings() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
        Me.OverrideNewPrivatePasswordListSettings = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OverrideNewPrivatePasswordListSettings"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control997(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 207434, 323, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1000() As System.Web.UI.LiteralControl
        ' Caption for AutoSelectLinkTemplate. It ends with a line break, so the radio list starts
        ' on its own line.
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When creating a new Password List, and copying settings from a Template, automatically select the option to link the Password List to the Template:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 207757, 264, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1002() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1003() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds "Yes" then "No". Neither is marked Selected, so AutoSelectLinkTemplate starts with no
    ''' choice until code sets one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1001(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item0 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1002()
        __ctrl.Add(item0)
        Dim item1 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1003()
        __ctrl.Add(item1)
    End Sub

    ''' <summary>
    ''' Builds AutoSelectLinkTemplate with no AutoPostBack; the value is read only when the form is
    ''' next submitted.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAutoSelectLinkTemplate() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
        Me.AutoSelectLinkTemplate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AutoSelectLinkTemplate"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1001(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 208021, 291, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1004() As System.Web.UI.LiteralControl
        ' Caption for AllowUnlinkingTemplate. It also ends with a line break before the list.
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When creating a new Password List, and the settings are being Linked to a Template, allow users to uncheck the option for linking it to the Template:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 208312, 266, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1006() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1007() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds "Yes" at index 0 and "No" at index 1, neither pre-selected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1005(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item0 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1006()
        __ctrl.Add(item0)
        Dim item1 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1007()
        __ctrl.Add(item1)
    End Sub

    ''' <summary>
    ''' Builds AllowUnlinkingTemplate in the same way as AutoSelectLinkTemplate, with no default
    ''' choice and no AutoPostBack.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowUnlinkingTemplate() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
        Me.AllowUnlinkingTemplate = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AllowUnlinkingTemplate"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1005(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 208578, 291, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1008() As System.Web.UI.LiteralControl
        ' Caption for CopyMoveForViewAccess. It ends with a non-breaking space and no line break,
        ' so an icon placed right after it shares the caption's line.
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to copy/move/link passwords to Password Lists which they have View access to:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 208869, 180, True})
        Return literal
    End Function

    ''' <summary>
    ''' Info icon for CopyMoveForViewAccess; the explanation lives only in ToolTip, which the Image
    ''' control renders as the title attribute shown on hover.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage8() As System.Web.UI.WebControls.Image
        Dim ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        Me.Image8 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image8"
        ' The "~/" prefix makes the path relative to the application root, and it is resolved at
        ' render time, so it still points at the images folder from this admin page.
        ctrl.ImageUrl = "~/images/comment.png"
        ' AbsMiddle lines the icon's middle up with the middle of the caption text.
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsMiddle
        ctrl.ToolTip = "If you select No for this option, the users can only copy/move/link to Password Lists they have Modify or Admin rights to"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 209049, 227, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1009() As System.Web.UI.LiteralControl
        ' A single line break after the icon, so the radio list below starts on a new line.
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 209276, 58, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1011() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1012() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        ' "No" is pre-selected, so CopyMoveForViewAccess starts at index 1 with SelectedValue
        ' "False".
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds "Yes" and the pre-selected "No", fixing their indexes at 0 and 1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1010(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item0 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1011()
        __ctrl.Add(item0)
        Dim item1 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1012()
        __ctrl.Add(item1)
    End Sub

    ''' <summary>
    ''' Builds CopyMoveForViewAccess as a horizontal Yes/No row with no AutoPostBack.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyMoveForViewAccess() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
        Me.CopyMoveForViewAccess = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CopyMoveForViewAccess"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1010(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 209334, 306, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1013() As System.Web.UI.LiteralControl
        ' Caption for CopyMoveViewAllLists. Its text says this option supersedes
        ' CopyMoveForViewAccess; that precedence is not applied by anything in these builders.
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br /> " & vbCrLf & vbCrLf & "                        <strong>When copying/moving/linking passwords between Password Lists, allow users to view all Password Lists, not just the ones they have access to (this will supersede the previous option above):</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 209640, 332, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1015() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1016() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        ' Pre-selected "No" for CopyMoveViewAllLists, at index 1 with Value "False".
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds the "Yes" and "No" items for CopyMoveViewAllLists in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1014(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item0 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1015()
        __ctrl.Add(item0)
        Dim item1 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1016()
        __ctrl.Add(item1)
    End Sub

    ''' <summary>
    ''' Builds CopyMoveViewAllLists, which starts at "No" and waits for a later submit since
    ''' AutoPostBack is not set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCopyMoveViewAllLists() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
        Me.CopyMoveViewAllLists = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CopyMoveViewAllLists"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1014(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 209972, 305, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1017() As System.Web.UI.LiteralControl
        ' Caption for RestrictUserSearchToCommonGroups. Like the copy/move caption, it ends with a
        ' non-breaking space so the Image4 icon can follow on the same line.
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When searching for users in order to grant them access to Password Lists, only show users who are in the same Security Groups as the person granting the access:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 210277, 251, True})
        Return literal
    End Function

    ''' <summary>
    ''' Second info icon, built like Image8 but with its own ID. IDs must differ within one naming
    ''' container, so the two icons can sit on the same page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage4() As System.Web.UI.WebControls.Image
        Dim ctrl As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
        Me.Image4 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image4"
        ctrl.ImageUrl = "~/images/comment.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsMiddle
        ' The tooltip limits the setting to the main user interface and excludes the
        ' Administration area.
        ctrl.ToolTip = "This only applies to the main interface that regular users have access to, and does not affect Security Administrators whilst working in the 'Administration' area"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 210528, 268, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1018() As System.Web.UI.LiteralControl
        ' Line break after Image4, so the options below start on a new line.
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 210796, 58, True})
        Return literal
    End Function

    ''' <summary>
    ''' First option, index 0, for the RestrictUserSearchToCommonGroups items.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1020() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1021() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        ' "No" is pre-selected, so a list filled by control1019 starts at index 1 with
        ' SelectedValue "False".
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Appends "Yes" then the pre-selected "No" to the collection it is given, without clearing it;
    ''' it follows the same True/False pattern as every other Yes/No list here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1019(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim item0 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1020()
        __ctrl.Add(item0)
        Dim item1 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1021()
        __ctrl.Add(item1)
    End Sub
End Class
End Namespace
