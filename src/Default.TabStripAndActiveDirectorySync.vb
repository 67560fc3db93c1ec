' Builds the tab strip and the opening part of the Active Directory synchronization settings tab
' for this admin page. Each builder creates one control or item, sets its properties and returns
' it, and builders that create a page control also store it in the page's field of the same name.
' Collection builders call the item builders in a fixed order and add each result, so that order
' is the on-screen order. Static HTML between the controls is emitted as LiteralControl fragments.
' The tab strip, radio list, combo item and literal builders report their result to
' __PageInspector_SetTraceData with a last flag of True for literals and False for the others.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Fills the tab collection with twenty tabs from __BuildControl__control51 through
    ''' __BuildControl__control70, adding each one in numeric order. Because the tab strip's
    ''' SelectedIndex is 0, the tab from __BuildControl__control51 is the one shown first.
    ''' Reordering these calls reorders the tabs and changes which tab index 0 refers to.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control50(ByVal __ctrl As RadTabCollection)
        ' One local variable is reused for every tab, and each tab is added as soon as it is
        ' built, so no tab is held after the next builder runs.
        Dim tab As RadTab = __BuildControl__control51()
        __ctrl.Add(tab)
        tab = __BuildControl__control52()
        __ctrl.Add(tab)
        tab = __BuildControl__control53()
        __ctrl.Add(tab)
        tab = __BuildControl__control54()
        __ctrl.Add(tab)
        tab = __BuildControl__control55()
        __ctrl.Add(tab)
        tab = __BuildControl__control56()
        __ctrl.Add(tab)
        tab = __BuildControl__control57()
        __ctrl.Add(tab)
        tab = __BuildControl__control58()
        __ctrl.Add(tab)
        tab = __BuildControl__control59()
        __ctrl.Add(tab)
        tab = __BuildControl__control60()
        __ctrl.Add(tab)
        tab = __BuildControl__control61()
        __ctrl.Add(tab)
        tab = __BuildControl__control62()
        __ctrl.Add(tab)
        tab = __BuildControl__control63()
        __ctrl.Add(tab)
        tab = __BuildControl__control64()
        __ctrl.Add(tab)
        tab = __BuildControl__control65()
        __ctrl.Add(tab)
        tab = __BuildControl__control66()
        __ctrl.Add(tab)
        tab = __BuildControl__control67()
        __ctrl.Add(tab)
        tab = __BuildControl__control68()
        __ctrl.Add(tab)
        tab = __BuildControl__control69()
        __ctrl.Add(tab)
        tab = __BuildControl__control70()
        __ctrl.Add(tab)
    End Sub

    ''' <summary>
    ''' Creates the page's RadTabStrip1, configures it as a horizontal, top-aligned strip bound to
    ''' RadMultiPage1, and fills its tabs before it is returned to the caller that places it on the
    ''' page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As RadTabStrip
        Dim tabStrip As New RadTabStrip()
        ' The page field is assigned before any property is set, so page code that reads
        ' RadTabStrip1 refers to this same instance.
        RadTabStrip1 = tabStrip
        ' Skin properties from the stylesheet theme are applied first, and the explicit
        ' assignments that follow then override any of them they touch.
        tabStrip.ApplyStyleSheetSkin(Me)
        tabStrip.ID = "RadTabStrip1"
        tabStrip.Orientation = TabStripOrientation.HorizontalTop
        ' Index 0 selects the first tab added by __BuildControl__control50. The index is stored
        ' now even though the tabs are only added a few lines later.
        tabStrip.SelectedIndex = 0
        ' Links the tab strip by ID to the multipage control, so selecting a tab switches the view
        ' shown in RadMultiPage1. The ID string must match that control's ID exactly.
        tabStrip.MultiPageID = "RadMultiPage1"
        tabStrip.Skin = "Metro"
        ' With CausesValidation off, switching tabs does not run page validators, so invalid input
        ' on one tab does not stop the user from moving to another.
        tabStrip.CausesValidation = False
        tabStrip.Width = New Unit(1195.0, UnitType.Pixel)
        ' The tabs are added after every property is set, so each tab joins a strip that is
        ' already fully configured.
        __BuildControl__control50(tabStrip.Tabs)
        Me.__PageInspector_SetTraceData(New Object() {tabStrip, Nothing, 31053, 1869, False})
        Return tabStrip
    End Function

    ''' <summary>
    ''' Returns the whitespace and HTML comment placed between the tab strip and the multipage.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As LiteralControl
        ' A LiteralControl renders its text as-is, so this HTML comment is sent to the browser as
        ' part of the page output. It is not stripped on the server.
        Dim literal As New LiteralControl(vbCrLf & "            <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 32922, 124, True})
        Return literal
    End Function

    ''' <summary>
    ''' Returns the HTML comment that marks where the Active Directory options tab begins in the
    ''' rendered markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                <!-- Beginning of Active Directory Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 33156, 88, True})
        Return literal
    End Function

    ''' <summary>
    ''' Returns the opening markup of the AD options tab, including the intro text, a padded div, a
    ''' fieldset with its legend, and the bold question for the ADSyncAutoAddUsers radio list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As LiteralControl
        ' The div and fieldset tags opened here are not closed in this fragment, so the radio
        ' lists and literals built after it render inside them. The fragment ends with a
        ' nonbreaking space so that the radio list follows the question on the same line.
        Dim literal As New LiteralControl(vbCrLf &
            "                    <div style=""padding: 10px;"">" & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    Please specify appropriate settings for various Active Directory synchronization options." & vbCrLf &
            "                    <br /><br />" & vbCrLf &
            "                     " & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Passwordstate AD User Account and Security Group Membership Options</legend>" & vbCrLf &
            "                             <div style=""padding: 10px;"">" & vbCrLf &
            "                            Specify various settings below for how User Accounts and Security Group Memberships are synchronized with Active Directory." & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>If a User Account is found within a Security Group which hasn't already been added to Passwordstate, would you like to automatically add the User Account:</strong>&nbsp;" & vbCrLf &
            "                            ")
        ' The last element of the array is True, the value used here for literal fragments.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 33312, 923, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the "Yes" option for the auto-add question. Its value is the string "True", which is
    ''' what the list reports when this option is chosen.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' Builds the "No" option for the auto-add question.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control76() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        ' This option is the default, so automatic adding starts off unselected unless the page
        ' later sets a different value.
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds the auto-add options in the order Yes, then No. With the horizontal layout, this order
    ''' is also their left-to-right order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control74(ByVal __ctrl As ListItemCollection)
        Dim item As ListItem = __BuildControl__control75()
        __ctrl.Add(item)
        item = __BuildControl__control76()
        __ctrl.Add(item)
    End Sub

    ''' <summary>
    ''' Creates the ADSyncAutoAddUsers radio list, stores it in the page field, lays its options out
    ''' horizontally and fills them from __BuildControl__control74.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlADSyncAutoAddUsers() As RadioButtonList
        Dim list As New RadioButtonList()
        ADSyncAutoAddUsers = list
        ' The skin is applied before the ID, the layout and the items are set, so those explicit
        ' settings take precedence over the skin.
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ADSyncAutoAddUsers"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control74(list.Items)
        ' Reported with a last flag of False, as are the other server controls in this file.
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 34235, 315, False})
        Return list
    End Function

    ''' <summary>
    ''' Returns the line break and bold question shown above the SyncADEnabledStatus list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf &
            "                            <br />" & vbCrLf &
            "                            " & vbCrLf &
            "                            <strong>Synchronize the enabled/disabled status of Active Directory user accounts with the user accounts in Passwordstate:</strong>&nbsp;<br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 34550, 271, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the "Yes" option for syncing enabled or disabled status. Its value is "True", the
    ''' same string form used by the other yes/no lists.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        ' Unlike the auto-add question, this list defaults to "Yes", so status syncing starts off
        ' selected.
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' Builds the "No" option for status syncing. Its value is "False".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds the status-sync options in the order Yes, then No.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control78(ByVal __ctrl As ListItemCollection)
        Dim item As ListItem = __BuildControl__control79()
        __ctrl.Add(item)
        item = __BuildControl__control80()
        __ctrl.Add(item)
    End Sub

    ''' <summary>
    ''' Creates the SyncADEnabledStatus radio list, stores it in the page field and fills it from
    ''' __BuildControl__control78. Its setup matches the auto-add list in every way but the ID and
    ''' the items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSyncADEnabledStatus() As RadioButtonList
        Dim list As New RadioButtonList()
        SyncADEnabledStatus = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "SyncADEnabledStatus"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control78(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 34821, 316, False})
        Return list
    End Function

    ''' <summary>
    ''' Returns the question about what to do when an AD account is deleted, followed by the note
    ''' that deleting a local account removes all of its access and private lists.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control81() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                              " & vbCrLf &
            "                            <strong>When a user's account in Active Directory is deleted, perform the following in Passwordstate:</strong>&nbsp;<br />" & vbCrLf &
            "                            (Deleting a user account in Passwordstate will remove all access, and all Private Password Lists)" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 35137, 391, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the "Disable" option for deleted AD accounts, with code "1".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "Disable Passwordstate Account"
        Return item
    End Function

    ''' <summary>
    ''' Builds the "Delete" option for deleted AD accounts, with code "0".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        item.Text = "Delete Passwordstate Account"
        Return item
    End Function

    ''' <summary>
    ''' Builds the "Do Nothing" option for deleted AD accounts, with code "2".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        ' "Do Nothing" is the default, so the destructive choices must be picked on purpose. In
        ' this list Disable is 1, Delete is 0 and Do Nothing is 2.
        item.Selected = True
        item.Text = "Do Nothing"
        Return item
    End Function

    ''' <summary>
    ''' Adds the options in the order Disable, Delete, Do Nothing. The values are 1, 0, 2 and do not
    ''' follow the display order, so code that reads the selection must use the value and not the
    ''' index.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control82(ByVal __ctrl As ListItemCollection)
        Dim item As ListItem = __BuildControl__control83()
        __ctrl.Add(item)
        item = __BuildControl__control84()
        __ctrl.Add(item)
        item = __BuildControl__control85()
        __ctrl.Add(item)
    End Sub

    ''' <summary>
    ''' Creates the SyncADDeleteStatus radio list, stores it in the page field and fills it from
    ''' __BuildControl__control82.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSyncADDeleteStatus() As RadioButtonList
        Dim list As New RadioButtonList()
        SyncADDeleteStatus = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "SyncADDeleteStatus"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control82(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 35528, 455, False})
        Return list
    End Function

    ''' <summary>
    ''' Returns the question about users who are left in no security group after a removal, followed
    ''' by the same warning about deleting local accounts.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control86() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf &
            "                            <br />" & vbCrLf & vbCrLf &
            "                             <strong>When a user is removed from a Security Group, and that user no longer belongs to any Security Groups, perform the following in Passwordstate:</strong>&nbsp;<br />" & vbCrLf &
            "                            (Deleting a user account in Passwordstate will remove all access, and all Private Password Lists)" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 35983, 394, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the "Disable" option for users with no groups. Here Disable is "2", while the
    ''' deleted-account list uses "1" for the same choice.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Text = "Disable the User's Account"
        Return item
    End Function

    ''' <summary>
    ''' Builds the "Delete" option for users with no groups, with code "0". Delete has this code in
    ''' both lists.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        item.Text = "Delete the User's Account"
        Return item
    End Function

    ''' <summary>
    ''' Builds the default "Do Nothing" option for users with no groups. Here Do Nothing is "1",
    ''' while the deleted-account list uses "2".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control90() As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Selected = True
        item.Text = "Do Nothing"
        Return item
    End Function

    ''' <summary>
    ''' Adds the options in the order Disable, Delete, Do Nothing, which gives the values 2, 0, 1. A
    ''' Disable selection in this list reports "2", so a shared mapping from codes to actions would
    ''' confuse it with Do Nothing in SyncADDeleteStatus.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control87(ByVal __ctrl As ListItemCollection)
        Dim item As ListItem = __BuildControl__control88()
        __ctrl.Add(item)
        item = __BuildControl__control89()
        __ctrl.Add(item)
        item = __BuildControl__control90()
        __ctrl.Add(item)
    End Sub

    ''' <summary>
    ''' Creates the ADNoSecurityGroups radio list, stores it in the page field and fills it from
    ''' __BuildControl__control87.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlADNoSecurityGroups() As RadioButtonList
        Dim list As New RadioButtonList()
        ADNoSecurityGroups = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ADNoSecurityGroups"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control87(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 36377, 421, False})
        Return list
    End Function

    ''' <summary>
    ''' Returns the question about syncing the email field from the AD attribute named mail.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf &
            "                            <br />" & vbCrLf & vbCrLf &
            "                         <strong>When performing an AD Sync, synchronize the email field for the user (AD attribute is called mail):</strong>&nbsp;<br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 36798, 225, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the default "Yes" option for email syncing, so syncing the mail attribute starts off
    ''' selected.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' Builds the "No" option for email syncing. Its value is "False".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control94() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds the email-sync options in the order Yes, then No.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control92(ByVal __ctrl As ListItemCollection)
        Dim item As ListItem = __BuildControl__control93()
        __ctrl.Add(item)
        item = __BuildControl__control94()
        __ctrl.Add(item)
    End Sub

    ''' <summary>
    ''' Creates the SyncEmailAddress radio list, stores it in the page field and fills it from
    ''' __BuildControl__control92.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSyncEmailAddress() As RadioButtonList
        Dim list As New RadioButtonList()
        SyncEmailAddress = list
        list.ApplyStyleSheetSkin(Me)
        list.ID = "SyncEmailAddress"
        list.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control92(list.Items)
        Me.__PageInspector_SetTraceData(New Object() {list, Nothing, 37023, 313, False})
        Return list
    End Function

    ''' <summary>
    ''' Returns the markup for the sync schedule question: a table with a nested table whose first
    ''' row has the label "Once a day at:", a spacer cell and an open cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control95() As LiteralControl
        ' The fragment ends inside an open td, so the control built next renders in that cell next
        ' to the label. Splitting this markup at a different point would move that control out of
        ' the table cell.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf &
            "                            <br />" & vbCrLf & vbCrLf &
            "                            " & vbCrLf &
            "                            <table>" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""middle"">" & vbCrLf &
            "                                        <strong>Synchronize Security Group Memberships, and User Account status at:</strong><br />" & vbCrLf &
            "                                        (You can also perform a Manual Synchronization for specific security groups on the screen Administration -> Passwordstate Administration -> Security Groups)                                        " & vbCrLf &
            "                                        <br /><br />" & vbCrLf &
            "                                        <table>" & vbCrLf &
            "                                            <tr>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">Once a day at:</td>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">&nbsp;</td>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 37336, 1059, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds a combo item whose Text and Value are both "00". Each item in this series keeps the
    ''' two-digit, zero-padded form in both fields, so the selected value reads back as, for
    ''' example, "07" and not "7".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control97() As RadComboBoxItem
        Dim comboItem As New RadComboBoxItem()
        ' The skin is applied before Text and Value are set, the same order the other builders in
        ' this file use.
        comboItem.ApplyStyleSheetSkin(Me)
        comboItem.Text = "00"
        comboItem.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {comboItem, Nothing, 38661, 48, False})
        Return comboItem
    End Function

    ''' <summary>
    ''' Builds the combo item "01". The series goes up by one per builder, so it lists values in
    ''' ascending order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control98() As RadComboBoxItem
        Dim comboItem As New RadComboBoxItem()
        comboItem.ApplyStyleSheetSkin(Me)
        comboItem.Text = "01"
        comboItem.Value = "01"
        Me.__PageInspector_SetTraceData(New Object() {comboItem, Nothing, 38767, 48, False})
        Return comboItem
    End Function

    ''' <summary>
    ''' Builds the combo item "02".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control99() As RadComboBoxItem
        Dim comboItem As New RadComboBoxItem()
        comboItem.ApplyStyleSheetSkin(Me)
        comboItem.Text = "02"
        comboItem.Value = "02"
        Me.__PageInspector_SetTraceData(New Object() {comboItem, Nothing, 38873, 48, False})
        Return comboItem
    End Function

    ''' <summary>
    ''' Builds the combo item "03".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control100() As RadComboBoxItem
        Dim comboItem As New RadComboBoxItem()
        comboItem.ApplyStyleSheetSkin(Me)
        comboItem.Text = "03"
        comboItem.Value = "03"
        Me.__PageInspector_SetTraceData(New Object() {comboItem, Nothing, 38979, 48, False})
        Return comboItem
    End Function

    ''' <summary>
    ''' Builds the combo item "04".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control101() As RadComboBoxItem
        Dim comboItem As New RadComboBoxItem()
        comboItem.ApplyStyleSheetSkin(Me)
        comboItem.Text = "04"
        comboItem.Value = "04"
        Me.__PageInspector_SetTraceData(New Object() {comboItem, Nothing, 39085, 48, False})
        Return comboItem
    End Function

    ''' <summary>
    ''' Builds the combo item "05".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control102() As RadComboBoxItem
        Dim comboItem As New RadComboBoxItem()
        comboItem.ApplyStyleSheetSkin(Me)
        comboItem.Text = "05"
        comboItem.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {comboItem, Nothing, 39191, 48, False})
        Return comboItem
    End Function

    ''' <summary>
    ''' Builds the combo item "06".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control103() As RadComboBoxItem
        Dim comboItem As New RadComboBoxItem()
        comboItem.ApplyStyleSheetSkin(Me)
        comboItem.Text = "06"
        comboItem.Value = "06"
        Me.__PageInspector_SetTraceData(New Object() {comboItem, Nothing, 39297, 48, False})
        Return comboItem
    End Function

    ''' <summary>
    ''' Builds the combo item "07".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control104() As RadComboBoxItem
        Dim comboItem As New RadComboBoxItem()
        comboItem.ApplyStyleSheetSkin(Me)
        comboItem.Text = "07"
        comboItem.Value = "07"
        Me.__PageInspector_SetTraceData(New Object() {comboItem, Nothing, 39403, 48, False})
        Return comboItem
    End Function

    ''' <summary>
    ''' Builds the combo item "08". Because the value is a string, the leading zero is kept even
    ''' though 08 is not a valid octal literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control105() As RadComboBoxItem
        Dim comboItem As New RadComboBoxItem()
        comboItem.ApplyStyleSheetSkin(Me)
        comboItem.Text = "08"
        comboItem.Value = "08"
        Me.__PageInspector_SetTraceData(New Object() {comboItem, Nothing, 39509, 48, False})
        Return comboItem
    End Function

    ''' <summary>
    ''' Builds the combo item "09".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control106() As RadComboBoxItem
        Dim comboItem As New RadComboBoxItem()
        comboItem.ApplyStyleSheetSkin(Me)
        comboItem.Text = "09"
        comboItem.Value = "09"
        Me.__PageInspector_SetTraceData(New Object() {comboItem, Nothing, 39615, 48, False})
        Return comboItem
    End Function

    ''' <summary>
    ''' Builds the combo item "10", the first value in the series with two significant digits, which
    ''' needs no padding.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control107() As RadComboBoxItem
        Dim comboItem As New RadComboBoxItem()
        comboItem.ApplyStyleSheetSkin(Me)
        comboItem.Text = "10"
        comboItem.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {comboItem, Nothing, 39721, 48, False})
        Return comboItem
    End Function

    ''' <summary>
    ''' Builds the combo item "11".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control108() As RadComboBoxItem
        Dim comboItem As New RadComboBoxItem()
        comboItem.ApplyStyleSheetSkin(Me)
        comboItem.Text = "11"
        comboItem.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {comboItem, Nothing, 39827, 48, False})
        Return comboItem
    End Function

    ''' <summary>
    ''' Builds the combo item "12".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control109() As RadComboBoxItem
        Dim comboItem As New RadComboBoxItem()
        comboItem.ApplyStyleSheetSkin(Me)
        comboItem.Text = "12"
        comboItem.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {comboItem, Nothing, 39933, 48, False})
        Return comboItem
    End Function

    ''' <summary>
    ''' Builds the combo item "13". Like the others, it is returned without being added to a
    ''' collection, so its position among the options depends on the order in which the collection
    ''' builder adds it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control110() As RadComboBoxItem
        Dim comboItem As New RadComboBoxItem()
        comboItem.ApplyStyleSheetSkin(Me)
        comboItem.Text = "13"
        comboItem.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {comboItem, Nothing, 40039, 48, False})
        Return comboItem
    End Function

End Class
End Namespace
