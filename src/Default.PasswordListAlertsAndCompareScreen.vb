' Builds one stretch of a system settings page's control tree: the end of the password list
' options tab, the markup between tabs, and the start of the password options tab. Each builder
' follows the same pattern. It creates the control, stores it in the page field of the same name,
' applies the style sheet skin before setting any properties, sets the ID and display options,
' fills the items through a helper, passes the control to __PageInspector_SetTraceData and returns
' it. __BuildControlPasswordListOptionsPage calls the builders in a fixed order and adds each
' result as a parsed child, so the call order is the rendered HTML order. The item helpers add
' ListItem or RadComboBoxItem objects in sequence, which fixes each option's index and the Value
' string it posts back.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the auto list-admin-access combo box and wires it to the AutoListAdminAccess field,
    ''' so page code reaches this exact instance once the tree is built.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlAutoListAdminAccess() As Telerik.Web.UI.RadComboBox
        Dim control As New Telerik.Web.UI.RadComboBox()
        ' The field is assigned before any property is set, so it is never left pointing at a
        ' partly configured control when the builder returns.
        AutoListAdminAccess = control
        ' The skin is applied first so the ID, Skin, Width and padding set below override any
        ' theme values rather than being overwritten by them.
        control.ApplyStyleSheetSkin(Me)
        control.ID = "AutoListAdminAccess"
        control.Skin = "Metro"
        ' A fixed 225-pixel width, the same as the DeletedPasswordListAlert combo, so the two
        ' stacked selectors line up.
        Dim width As New Unit(225.0, UnitType.Pixel)
        control.Width = width
        ' The top padding is written as a raw style attribute through IAttributeAccessor rather
        ' than through a typed property.
        CType(control, IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' Items are filled after the control itself is configured, so the item builder works on a
        ' collection owned by a finished control.
        __BuildControl__control1058(control.Items)
        ' The trace call runs as the last step, after all configuration. In this file its flag is
        ' False for every non-literal control or item and True for every LiteralControl.
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 217821, 684, False})
        Return control
    End Function

    ''' <summary>
    ''' Literal markup that ends the previous setting with two line breaks and prints the bold
    ''' heading for the deleted-list alert. It is added to the page view immediately before
    ''' DeletedPasswordListAlert, so the heading sits directly above that combo.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1062() As LiteralControl
        Dim control As New LiteralControl(vbCrLf & "                        <br /><br />" & vbCrLf & "                        <strong>When a Password List is deleted, send an email alert to Security Administrators with the following role:</strong>&nbsp;<br />" & vbCrLf & "                         ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 218505, 224, True})
        Return control
    End Function

    ''' <summary>
    ''' First alert option. Its Value is the string "1" and is kept as text, so code reading the
    ''' selection gets "1", not a number.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1064() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Security Administrators"
        item.ImageUrl = "~/images/black-thumbs-up-16.png"
        item.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 218920, 115, False})
        Return item
    End Function

    ''' <summary>
    ''' Second alert option, with the non-numeric Value "PL". Together with "1" above, this means
    ''' the combo's values cannot be parsed as integers uniformly and must be compared as strings.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1065() As Telerik.Web.UI.RadComboBoxItem
        Dim item As New Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Lists"
        item.ImageUrl = "~/images/black-password-lists-16.png"
        item.Value = "PL"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 219069, 108, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds the two alert options in order, so "All Security Administrators" is index 0 and
    ''' "Password Lists" is index 1. Swapping the calls would swap the indexes without changing the
    ''' values.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control1063(__ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim firstItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control1064()
        __ctrl.Add(firstItem)
        Dim secondItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control1065()
        __ctrl.Add(secondItem)
    End Sub

    ''' <summary>
    ''' Builds the deleted-password-list alert combo box with the same skin, width and padding as
    ''' AutoListAdminAccess. Only its field, ID and item set differ.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlDeletedPasswordListAlert() As Telerik.Web.UI.RadComboBox
        Dim control As New Telerik.Web.UI.RadComboBox()
        ' Stored in the DeletedPasswordListAlert field so the selected role value can be read and
        ' set from page code.
        DeletedPasswordListAlert = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "DeletedPasswordListAlert"
        control.Skin = "Metro"
        Dim width As New Unit(225.0, UnitType.Pixel)
        control.Width = width
        CType(control, IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' The items come from __BuildControl__control1063, which gives this combo exactly two
        ' options.
        __BuildControl__control1063(control.Items)
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 218729, 534, False})
        Return control
    End Function

    ''' <summary>
    ''' Closing markup for the password list options tab: two line breaks and the end of the padded
    ''' div opened earlier in the tab. The page view adds it as its final child, so it must stay
    ''' last for the div to close after every setting.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1066() As LiteralControl
        Dim control As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                    </div>" & vbCrLf & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 219263, 88, True})
        Return control
    End Function

    ''' <summary>
    ''' Assembles the password list options tab as a RadPageView. Literal markup and input controls
    ''' alternate, starting and ending with a literal, and each literal supplies the headings, line
    ''' breaks and wrapper tags around the control that follows it. Each child is built and added
    ''' before the next builder runs, so the order of these calls is the on-screen order of the
    ''' settings.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlPasswordListOptionsPage() As Telerik.Web.UI.RadPageView
        Dim control As New Telerik.Web.UI.RadPageView()
        PasswordListOptionsPage = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "PasswordListOptionsPage"
        Dim literal799 As LiteralControl = __BuildControl__control799()
        ' The page view is cast once to IParserAccessor and reused for every child.
        ' AddParsedSubObject appends to the Controls collection in call order.
        Dim parser As IParserAccessor = control
        parser.AddParsedSubObject(literal799)
        Dim exportPrivatePasswordListsControl As RadioButtonList = __BuildControlExportPrivatePasswordLists()
        parser.AddParsedSubObject(exportPrivatePasswordListsControl)
        Dim literal803 As LiteralControl = __BuildControl__control803()
        parser.AddParsedSubObject(literal803)
        Dim exportSharedPasswordListsControl As RadioButtonList = __BuildControlExportSharedPasswordLists()
        parser.AddParsedSubObject(exportSharedPasswordListsControl)
        Dim literal807 As LiteralControl = __BuildControl__control807()
        parser.AddParsedSubObject(literal807)
        Dim codePageControl As Telerik.Web.UI.RadComboBox = __BuildControlCodePage()
        parser.AddParsedSubObject(codePageControl)
        Dim literal951 As LiteralControl = __BuildControl__control951()
        parser.AddParsedSubObject(literal951)
        Dim createPLParentAccessControl As CheckBoxList = __BuildControlCreatePLParentAccess()
        parser.AddParsedSubObject(createPLParentAccessControl)
        Dim literal955 As LiteralControl = __BuildControl__control955()
        parser.AddParsedSubObject(literal955)
        Dim modifyPermissionControl As CheckBoxList = __BuildControlModifyPermission()
        parser.AddParsedSubObject(modifyPermissionControl)
        Dim literal960 As LiteralControl = __BuildControl__control960()
        parser.AddParsedSubObject(literal960)
        Dim plModifyDeleteControl As RadioButtonList = __BuildControlPLModifyDelete()
        parser.AddParsedSubObject(plModifyDeleteControl)
        Dim literal964 As LiteralControl = __BuildControl__control964()
        parser.AddParsedSubObject(literal964)
        Dim emptyRecycleAdminControl As RadioButtonList = __BuildControlEmptyRecycleAdmin()
        parser.AddParsedSubObject(emptyRecycleAdminControl)
        Dim literal968 As LiteralControl = __BuildControl__control968()
        parser.AddParsedSubObject(literal968)
        Dim preventSecAdminPLPermissionsControl As RadioButtonList = __BuildControlPreventSecAdminPLPermissions()
        parser.AddParsedSubObject(preventSecAdminPLPermissionsControl)
        Dim literal972 As LiteralControl = __BuildControl__control972()
        parser.AddParsedSubObject(literal972)
        Dim addCreatorToTemplatePermissionsControl As RadioButtonList = __BuildControlAddCreatorToTemplatePermissions()
        parser.AddParsedSubObject(addCreatorToTemplatePermissionsControl)
        Dim literal976 As LiteralControl = __BuildControl__control976()
        parser.AddParsedSubObject(literal976)
        Dim hideInbuiltTemplatesControl As RadioButtonList = __BuildControlHideInbuiltTemplates()
        parser.AddParsedSubObject(hideInbuiltTemplatesControl)
        Dim literal980 As LiteralControl = __BuildControl__control980()
        parser.AddParsedSubObject(literal980)
        Dim copyTemplateFieldsControl As CheckBoxList = __BuildControlCopyTemplateFields()
        parser.AddParsedSubObject(copyTemplateFieldsControl)
        Dim literal984 As LiteralControl = __BuildControl__control984()
        parser.AddParsedSubObject(literal984)
        Dim showAllTemplatesControl As RadioButtonList = __BuildControlShowAllTemplates()
        parser.AddParsedSubObject(showAllTemplatesControl)
        Dim literal988 As LiteralControl = __BuildControl__control988()
        parser.AddParsedSubObject(literal988)
        Dim allowImageChangeLinkingTemplateControl As RadioButtonList = __BuildControlAllowImageChangeLinkingTemplate()
        parser.AddParsedSubObject(allowImageChangeLinkingTemplateControl)
        Dim literal992 As LiteralControl = __BuildControl__control992()
        parser.AddParsedSubObject(literal992)
        Dim overrideNewSharedPasswordListSettingsControl As RadioButtonList = __BuildControlOverrideNewSharedPasswordListSettings()
        parser.AddParsedSubObject(overrideNewSharedPasswordListSettingsControl)
        Dim literal996 As LiteralControl = __BuildControl__control996()
        parser.AddParsedSubObject(literal996)
        Dim overrideNewPrivatePasswordListSettingsControl As RadioButtonList = __BuildControlOverrideNewPrivatePasswordListSettings()
        parser.AddParsedSubObject(overrideNewPrivatePasswordListSettingsControl)
        Dim literal1000 As LiteralControl = __BuildControl__control1000()
        parser.AddParsedSubObject(literal1000)
        Dim autoSelectLinkTemplateControl As RadioButtonList = __BuildControlAutoSelectLinkTemplate()
        parser.AddParsedSubObject(autoSelectLinkTemplateControl)
        Dim literal1004 As LiteralControl = __BuildControl__control1004()
        parser.AddParsedSubObject(literal1004)
        Dim allowUnlinkingTemplateControl As RadioButtonList = __BuildControlAllowUnlinkingTemplate()
        parser.AddParsedSubObject(allowUnlinkingTemplateControl)
        Dim literal1008 As LiteralControl = __BuildControl__control1008()
        parser.AddParsedSubObject(literal1008)
        ' Image8 is added between two literals as an inline icon inside the surrounding text, not
        ' as a setting control. Moving it changes which heading it appears beside.
        Dim image8Control As Image = __BuildControlImage8()
        parser.AddParsedSubObject(image8Control)
        Dim literal1009 As LiteralControl = __BuildControl__control1009()
        parser.AddParsedSubObject(literal1009)
        Dim copyMoveForViewAccessControl As RadioButtonList = __BuildControlCopyMoveForViewAccess()
        parser.AddParsedSubObject(copyMoveForViewAccessControl)
        Dim literal1013 As LiteralControl = __BuildControl__control1013()
        parser.AddParsedSubObject(literal1013)
        Dim copyMoveViewAllListsControl As RadioButtonList = __BuildControlCopyMoveViewAllLists()
        parser.AddParsedSubObject(copyMoveViewAllListsControl)
        Dim literal1017 As LiteralControl = __BuildControl__control1017()
        parser.AddParsedSubObject(literal1017)
        Dim image4Control As Image = __BuildControlImage4()
        parser.AddParsedSubObject(image4Control)
        Dim literal1018 As LiteralControl = __BuildControl__control1018()
        parser.AddParsedSubObject(literal1018)
        Dim restrictUserSearchToCommonGroupsControl As RadioButtonList = __BuildControlRestrictUserSearchToCommonGroups()
        parser.AddParsedSubObject(restrictUserSearchToCommonGroupsControl)
        Dim literal1022 As LiteralControl = __BuildControl__control1022()
        parser.AddParsedSubObject(literal1022)
        Dim addPrivatePasswordListControl As RadioButtonList = __BuildControlAddPrivatePasswordList()
        parser.AddParsedSubObject(addPrivatePasswordListControl)
        Dim literal1026 As LiteralControl = __BuildControl__control1026()
        parser.AddParsedSubObject(literal1026)
        ' The private list title text box directly follows the add-private-list radio list and its
        ' literal, so the option and its title render as one group. The shared list title below
        ' follows the same pattern.
        Dim privatePasswordListTitleControl As TextBox = __BuildControlPrivatePasswordListTitle()
        parser.AddParsedSubObject(privatePasswordListTitleControl)
        Dim literal1027 As LiteralControl = __BuildControl__control1027()
        parser.AddParsedSubObject(literal1027)
        Dim addSharedPasswordListControl As RadioButtonList = __BuildControlAddSharedPasswordList()
        parser.AddParsedSubObject(addSharedPasswordListControl)
        Dim literal1031 As LiteralControl = __BuildControl__control1031()
        parser.AddParsedSubObject(literal1031)
        Dim sharedPasswordListTitleControl As TextBox = __BuildControlSharedPasswordListTitle()
        parser.AddParsedSubObject(sharedPasswordListTitleControl)
        Dim literal1032 As LiteralControl = __BuildControl__control1032()
        parser.AddParsedSubObject(literal1032)
        Dim showAccountTypeLabelControl As RadioButtonList = __BuildControlShowAccountTypeLabel()
        parser.AddParsedSubObject(showAccountTypeLabelControl)
        Dim literal1036 As LiteralControl = __BuildControl__control1036()
        parser.AddParsedSubObject(literal1036)
        Dim hideLastUpdatedColumnControl As RadioButtonList = __BuildControlHideLastUpdatedColumn()
        parser.AddParsedSubObject(hideLastUpdatedColumnControl)
        Dim literal1040 As LiteralControl = __BuildControl__control1040()
        parser.AddParsedSubObject(literal1040)
        Dim newPasswordListPermissionsControl As RadioButtonList = __BuildControlNewPasswordListPermissions()
        parser.AddParsedSubObject(newPasswordListPermissionsControl)
        Dim literal1045 As LiteralControl = __BuildControl__control1045()
        parser.AddParsedSubObject(literal1045)
        Dim nestedPasswordListsControl As RadioButtonList = __BuildControlNestedPasswordLists()
        parser.AddParsedSubObject(nestedPasswordListsControl)
        Dim literal1049 As LiteralControl = __BuildControl__control1049()
        parser.AddParsedSubObject(literal1049)
        Dim allowMultiplePermissionsControl As RadioButtonList = __BuildControlAllowMultiplePermissions()
        parser.AddParsedSubObject(allowMultiplePermissionsControl)
        Dim literal1053 As LiteralControl = __BuildControl__control1053()
        parser.AddParsedSubObject(literal1053)
        Dim allowViewPasswordListPermissionsControl As RadioButtonList = __BuildControlAllowViewPasswordListPermissions()
        parser.AddParsedSubObject(allowViewPasswordListPermissionsControl)
        Dim literal1057 As LiteralControl = __BuildControl__control1057()
        parser.AddParsedSubObject(literal1057)
        ' The two combo boxes are the last input controls on the tab. Their headings come from the
        ' literals added just before each one.
        Dim autoListAdminAccessControl As Telerik.Web.UI.RadComboBox = __BuildControlAutoListAdminAccess()
        parser.AddParsedSubObject(autoListAdminAccessControl)
        Dim literal1062 As LiteralControl = __BuildControl__control1062()
        parser.AddParsedSubObject(literal1062)
        Dim deletedPasswordListAlertControl As Telerik.Web.UI.RadComboBox = __BuildControlDeletedPasswordListAlert()
        parser.AddParsedSubObject(deletedPasswordListAlertControl)
        Dim literal1066 As LiteralControl = __BuildControl__control1066()
        parser.AddParsedSubObject(literal1066)
        ' Traced only after every child has been added, so the recorded page view already holds
        ' its full child list.
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 179596, 39777, False})
        Return control
    End Function

    ''' <summary>
    ''' Markup between tabs: an HTML comment closing the password list options tab and one opening
    ''' the password options tab. Both are sent to the browser as part of the page source.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1067() As LiteralControl
        Dim control As New LiteralControl(vbCrLf & "                <!-- End of Password List Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Password Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 219373, 139, True})
        Return control
    End Function

    ''' <summary>
    ''' Opens the password options tab's padded div, prints the tab's introductory sentence and the
    ''' bold heading for the linked-password delete-status setting. The div stays open for the
    ''' controls that follow.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1068() As LiteralControl
        Dim control As New LiteralControl(vbCrLf & vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                        Please select appropriate options for Password records in Passwordstate.<br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>Synchronize the 'Deleted' status of Linked Password records across all affected Password Lists:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 219573, 346, True})
        Return control
    End Function

    ''' <summary>
    ''' Builds the Image7 comment icon shown beside the sync-delete heading. Its explanatory text
    ''' lives only in the ToolTip, so it appears on hover and is not part of the visible page text.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlImage7() As Image
        Dim control As New Image()
        Image7 = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "Image7"
        control.ImageUrl = "~/images/comment.png"
        ' AbsMiddle centres the icon vertically on the line of heading text it sits in.
        control.ImageAlign = ImageAlign.AbsMiddle
        control.ToolTip = "This includes deleting and restoring password records, but excludes the option to unlink them. Deleting an entire Password List will not delete linked Passwords in other Password Lists as well."
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 219919, 299, False})
        Return control
    End Function

    ''' <summary>
    ''' A single line break that moves the SyncLinkedPasswordDeleteStatus radio list onto the line
    ''' below the heading and icon.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1069() As LiteralControl
        Dim control As New LiteralControl("<br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 220218, 32, True})
        Return control
    End Function

    ''' <summary>
    ''' The "Yes" option is preselected, so the sync setting shows Yes until page code selects
    ''' otherwise. Its Value "True" is a string that Boolean.Parse accepts.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1071() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' The "No" option has no Selected flag, so only the "Yes" option in this pair starts selected.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1072() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes before No, which makes Yes index 0 and places it on the left in the horizontal
    ''' layout.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control1070(__ctrl As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control1071()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control1072()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the yes/no radio list for syncing the deleted status of linked passwords. It has no
    ''' AutoPostBack, so a change is only sent when some other control posts the form.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlSyncLinkedPasswordDeleteStatus() As RadioButtonList
        Dim control As New RadioButtonList()
        SyncLinkedPasswordDeleteStatus = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "SyncLinkedPasswordDeleteStatus"
        control.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1070(control.Items)
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 220250, 316, False})
        Return control
    End Function

    ''' <summary>
    ''' Heading for the compare-screen permission checkboxes. It ends with a line break so the
    ''' checkboxes start on their own line.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1073() As LiteralControl
        Dim control As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "      " & vbCrLf & "                        <strong>Enable the ‘View & Compare History of Changes’ menu option for Password records for users who have the following permissions to the Password List:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 220566, 269, True})
        Return control
    End Function

    ''' <summary>
    ''' The compare-screen permission values are "1", "5" and "10" across the three items. They are
    ''' not consecutive, so code must match the Value strings and not rely on item index, where
    ''' index 1 is "5", not "2".
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1075() As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "View Access"
        Return item
    End Function

    ''' <summary>
    ''' Middle permission option. Its value "5" sits between the view ("1") and administrator ("10")
    ''' values.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1076() As ListItem
        Dim item As New ListItem()
        item.Value = "5"
        item.Text = "Modify Access"
        Return item
    End Function

    ''' <summary>
    ''' Highest permission option, with value "10".
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1077() As ListItem
        Dim item As New ListItem()
        item.Value = "10"
        item.Text = "Administrator Access"
        Return item
    End Function

    ''' <summary>
    ''' Adds view, modify and administrator options in that order. That order is their left-to-right
    ''' order and their index order.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control1074(__ctrl As ListItemCollection)
        Dim viewItem As ListItem = __BuildControl__control1075()
        __ctrl.Add(viewItem)
        Dim modifyItem As ListItem = __BuildControl__control1076()
        __ctrl.Add(modifyItem)
        Dim administratorItem As ListItem = __BuildControl__control1077()
        __ctrl.Add(administratorItem)
    End Sub

    ''' <summary>
    ''' Builds the compare-screen permission selector as a CheckBoxList, so any combination of the
    ''' three permission levels, including none, can be ticked at once. No item is preselected.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlEnableCompareScreen() As CheckBoxList
        Dim control As New CheckBoxList()
        EnableCompareScreen = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "EnableCompareScreen"
        control.RepeatDirection = RepeatDirection.Horizontal
        ' AutoPostBack makes every tick or untick submit the form immediately, unlike the radio
        ' lists around it that wait for another postback.
        control.AutoPostBack = True
        __BuildControl__control1074(control.Items)
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 220835, 404, False})
        Return control
    End Function

    ''' <summary>
    ''' Heading for the password visibility choice on the compare screen, followed by a line break
    ''' before the radio list.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1078() As LiteralControl
        Dim control As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>On the ‘View & Compare History of Changes’ screen for Password records:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 221239, 188, True})
        Return control
    End Function

    ''' <summary>
    ''' Visibility option values run "1", "2", "3" in item order, so here, unlike the permission
    ''' checkboxes, Value equals index plus one. Reordering the item calls would break that match.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1080() As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "Show the value of the password fields"
        Return item
    End Function

    ''' <summary>
    ''' Middle visibility option, value "2", which masks the password fields.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1081() As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Text = "Mask the value of the password fields"
        Return item
    End Function

    ''' <summary>
    ''' Last visibility option, value "3", which hides the password fields entirely.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1082() As ListItem
        Dim item As New ListItem()
        item.Value = "3"
        item.Text = "Hide the password fields altogether"
        Return item
    End Function

    ''' <summary>
    ''' Adds show, mask and hide in that order.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control1079(__ctrl As ListItemCollection)
        Dim showItem As ListItem = __BuildControl__control1080()
        __ctrl.Add(showItem)
        Dim maskItem As ListItem = __BuildControl__control1081()
        __ctrl.Add(maskItem)
        Dim hideItem As ListItem = __BuildControl__control1082()
        __ctrl.Add(hideItem)
    End Sub

    ''' <summary>
    ''' Builds the three-way visibility radio list. None of its items is marked Selected, so no
    ''' option is chosen until page code or the user selects one.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlCompareScreenPasswordVisibility() As RadioButtonList
        Dim control As New RadioButtonList()
        CompareScreenPasswordVisibility = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "CompareScreenPasswordVisibility"
        control.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1079(control.Items)
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 221427, 466, False})
        Return control
    End Function

    ''' <summary>
    ''' Heading for the permalink menu setting, followed by a line break.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1083() As LiteralControl
        Dim control As New LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Show the menu 'Copy or Email Password Permalink' in the Actions menu for Password records:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 221893, 207, True})
        Return control
    End Function

    ''' <summary>
    ''' "Yes" for the permalink setting. Unlike the sync-delete pair, it is not marked Selected, so
    ''' neither permalink option starts checked.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1085() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' "No" for the permalink setting, with the Value string "False".
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1086() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes then No, giving them the same index order as the other yes/no lists in this file.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control1084(__ctrl As ListItemCollection)
        Dim yesItem As ListItem = __BuildControl__control1085()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = __BuildControl__control1086()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the permalink menu radio list. AutoPostBack is set, so choosing Yes or No posts the
    ''' page at once. Setting it before RepeatDirection has no effect on the result, because both
    ''' are plain property assignments.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlShowEmailPermalinks() As RadioButtonList
        Dim control As New RadioButtonList()
        ShowEmailPermalinks = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ShowEmailPermalinks"
        control.AutoPostBack = True
        control.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control1084(control.Items)
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 222100, 308, False})
        Return control
    End Function

    ''' <summary>
    ''' Heading for the personal password generator policy setting. It is preceded by a single line
    ''' break, where the earlier headings in this tab use two.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1087() As LiteralControl
        Dim control As New LiteralControl(vbCrLf & vbCrLf & "                         <br />" & vbCrLf & vbCrLf & "                        <strong>Prevent users from using their 'Personal' Password Generator Policy settings:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 222408, 189, True})
        Return control
    End Function

    ''' <summary>
    ''' "Yes" option for the personal generator policy setting, with the Value "True" and no
    ''' preselection.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1089() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

End Class
End Namespace
