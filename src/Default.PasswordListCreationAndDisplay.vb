' Builds the server controls for one block of the system settings page: automatic private and
' shared list creation for new users, password grid display options, and the permission rules for
' new and nested lists. Each setting has a builder that creates the control and stores it in a
' page field. The builder then applies the skin, sets the ID and layout, and fills the items
' through a helper sub that calls one small factory per item. The literal builders return fixed
' HTML fragments that open and close the surrounding tables and cells, so the controls only form
' valid markup when they are inserted in the order they appear here. Every control builder passes
' its result to __PageInspector_SetTraceData before returning it.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the horizontal radio list for restricting user search to common groups; its items are
    ''' filled by __BuildControl__control1019 through the list's Items collection. The
    ''' DebuggerNonUserCode attribute, which every method in this file carries, makes the debugger
    ''' step over these builders.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRestrictUserSearchToCommonGroups() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        ' The page field is assigned before any property is set, so page code that reads
        ' RestrictUserSearchToCommonGroups works with this same instance.
        Me.RestrictUserSearchToCommonGroups = ctrl
        ' The stylesheet skin is applied first, so the theme supplies defaults and the explicit
        ' settings that follow, such as RepeatDirection, take precedence over matching skin
        ' values.
        ctrl.ApplyStyleSheetSkin(Me)
        ' The ID is the basis for FindControl lookups and for the name under which the selection
        ' is posted back, so renaming it detaches any code or markup that looks the control up by
        ' this string.
        ctrl.ID = "RestrictUserSearchToCommonGroups"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1019(ctrl.Items)
        ' The control and a fixed array go to the page's trace hook, and the numbers are passed
        ' through unchanged. Control builders pass False in the last slot, while literal builders
        ' pass True.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 210854, 317, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Returns static markup for the private list heading. The fragment stops inside an opened
    ''' table row and its first cell, so it becomes valid HTML only when AddPrivatePasswordList and
    ''' the literal from __BuildControl__control1026 follow it in that order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1022() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & "                                                                      " & vbCrLf & "                        <strong>When a new User Account is added to Passwordstate, automatically create a Private Password List for the user:</strong><br />" & vbCrLf & "                        <table style=""border: 0px; padding: 0px;"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""vertical-align: top;"">" & vbCrLf & "                                     ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 211171, 478, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' SelectedValue returns the string "True" when this item is chosen, so any code that compares
    ''' against it must use that exact spelling and case.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1024() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' This item is preselected, so a freshly built list shows No until other code or a postback
    ''' changes the selection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1025() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' The items are added Yes first and then No. Insertion order is the left-to-right display
    ''' order, so SelectedIndex 0 means Yes and 1 means No.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1023(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1024()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1025()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the Yes/No list that decides whether a private list is created for each new user
    ''' account. It sits in the first cell of the table row opened by the preceding literal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAddPrivatePasswordList() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.AddPrivatePasswordList = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AddPrivatePasswordList"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' A raw inline float style is written through IAttributeAccessor and appears in the
        ' rendered markup without any typed property. Only this list and AddSharedPasswordList
        ' receive it; these are the two lists that share a table row with a title box.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        Me.__BuildControl__control1023(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 211649, 364, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the cell that holds the radio list, adds a 15px spacer cell padded with three
    ''' non-breaking spaces, and opens a vertically centred third cell. That cell holds the caption
    ''' and the title box that follows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1026() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""vertical-align: top; width: 15px;"">&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                <td style=""vertical-align: middle;"">" & vbCrLf & "                                    And name the Private Password List:" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 212013, 323, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the text box for naming the automatically created private list. It is stored in
    ''' PrivatePasswordListTitle so page code can read or set the name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPrivatePasswordListTitle() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.PrivatePasswordListTitle = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PrivatePasswordListTitle"
        ' MaxLength renders as a maxlength attribute, so the browser stops input at 50 characters;
        ' typing or pasting a 60-character title leaves only the first 50 in the box.
        ctrl.MaxLength = 50
        ' Unit(330.0, Pixel) renders as a 330px width, which matches the shared title box so the
        ' two rows line up.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(330.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 212336, 101, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Finishes the private section by adding the hint about [FirstName] and [Surname] and closing
    ''' the cell, row and table. It then opens an identical table layout for the shared list
    ''' setting, again ending inside the first cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1027() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(" Variables [FirstName] and [Surname] can be used" & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                  " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When a new User Account is added to Passwordstate, automatically create a Shared Password List for the user:</strong><br />" & vbCrLf & "                        <table style=""border: 0px; padding: 0px;"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td style=""vertical-align: top;"">" & vbCrLf & "                                     ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 212437, 581, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' The Yes item for the shared list setting; it carries the value "True" and no selection flag.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1029() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' The No item is preselected here too, matching the private list default of not creating a
    ''' list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1030() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Separate factories produce fresh ListItem objects for each list, so marking an item Selected
    ''' in one list cannot change another list that looks the same.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1028(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1029()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1030()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the Yes/No list that decides whether a shared list is created for each new user. Its
    ''' construction mirrors AddPrivatePasswordList, including the float style, and only the field,
    ''' ID and item source differ.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAddSharedPasswordList() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.AddSharedPasswordList = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AddSharedPasswordList"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
        Me.__BuildControl__control1028(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 213018, 363, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Mirrors __BuildControl__control1026 for the shared row: it closes the radio cell, adds the
    ''' spacer cell, and opens the centred cell for the shared title caption and box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1031() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                                <td style=""vertical-align: top; width: 15px;"">&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                <td style=""vertical-align: middle;"">" & vbCrLf & "                                    And name the Shared Password List:" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 213381, 322, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the shared list name box with the same 50-character limit and 330px width as the
    ''' private title box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSharedPasswordListTitle() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.SharedPasswordListTitle = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SharedPasswordListTitle"
        ctrl.MaxLength = 50
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(330.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 213703, 100, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the shared section's table and writes the heading for the account type label option.
    ''' No table is opened afterwards, only a line break, so the next radio list renders on its own
    ''' line.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1032() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(" Variables [FirstName] and [Surname] can be used" & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                  " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Show the Account Types label next to the Image within each of the Password Grids:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 213803, 398, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1034() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' Default selection for ShowAccountTypeLabel: No is preselected, so the label stays hidden
    ''' unless another selection is applied.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1035() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Selected = True
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1033(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1034()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1035()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the Yes/No list for showing the account type label in password grids. It has no float
    ''' style because it is not placed inside a table cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlShowAccountTypeLabel() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.ShowAccountTypeLabel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowAccountTypeLabel"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1033(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 214201, 305, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1036() As Global.System.Web.UI.LiteralControl
        ' Writes the spacing and heading for the option that hides the last-updated column in the
        ' password grids.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Hide the 'Password Last Updated' column on each of the Password Grids:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 214506, 213, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1038() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' Neither this item nor its Yes partner sets Selected, so HideLastUpdatedColumn starts with no
    ''' choice: SelectedIndex stays -1 until other code or a postback picks one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1039() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1037(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1038()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1039()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the Yes/No list for hiding the last-updated grid column. Its items come from
    ''' __BuildControl__control1037, which has no default selection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlHideLastUpdatedColumn() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.HideLastUpdatedColumn = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HideLastUpdatedColumn"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1037(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 214719, 290, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1040() As Global.System.Web.UI.LiteralControl
        ' Writes the heading for the permission given to the creator of a new shared list.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>When a new Shared Password List is created, apply the following permission to the user who created the list:</strong>" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 215009, 251, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' List Administrator is the preselected default. The values are single letters, and
    ''' SelectedValue returns "A", "M" or "V" rather than the display text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1042() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "A"
        item.Selected = True
        item.Text = "List Administrator"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1043() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "M"
        item.Text = "Modify"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1044() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "V"
        item.Text = "View"
        Return item
    End Function

    ''' <summary>
    ''' Adds the three permission levels in the order A, M, V. Under horizontal layout this gives
    ''' left-to-right order, so SelectedIndex 0 is List Administrator and 2 is View.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1041(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim adminItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1042()
        __ctrl.Add(adminItem)
        Dim modifyItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1043()
        __ctrl.Add(modifyItem)
        Dim viewItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1044()
        __ctrl.Add(viewItem)
    End Sub

    ''' <summary>
    ''' Builds the three-choice radio list for the creator's permission on new shared lists. It is
    ''' stored in NewPasswordListPermissions, and its default comes from the preselected List
    ''' Administrator item.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlNewPasswordListPermissions() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.NewPasswordListPermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NewPasswordListPermissions"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1041(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 215260, 396, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1045() As Global.System.Web.UI.LiteralControl
        ' Writes the heading for list nesting, along with the inline warning that nesting can
        ' confuse folders with lists and prevents the navigation tree's load-on-demand feature.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to nest Password Lists and Folders beneath other Password Lists:</strong> (generally this is not recommended, as it can cause confusion between Folders and Password Lists, and it will prevent you from using the 'Load On Demand' feature for the Passwords Navigation Tree)" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 215656, 464, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1047() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1048() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Fills the nesting list with Yes then No; neither item is preselected, so there is no default
    ''' from this markup.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1046(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1047()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1048()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the Yes/No list for letting users nest lists and folders beneath other lists, stored
    ''' in NestedPasswordLists.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlNestedPasswordLists() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.NestedPasswordLists = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "NestedPasswordLists"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1046(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 216120, 288, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1049() As Global.System.Web.UI.LiteralControl
        ' Writes the heading for allowing the same user or security group to receive permissions
        ' more than once on one password or list.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        " & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                         <strong>Allow permissions to be applied multiple times for a user/security group to the same Password or Password List:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 216408, 253, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1051() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1052() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Fills the multiple-permissions list with Yes and No, again with no item preselected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1050(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1051()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1052()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the Yes/No list stored in AllowMultiplePermissions; it is horizontal and skinned like
    ''' the other settings lists.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAllowMultiplePermissions() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.AllowMultiplePermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AllowMultiplePermissions"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1050(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 216661, 293, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1053() As Global.System.Web.UI.LiteralControl
        ' Writes the heading for letting users who are not list administrators view list and
        ' folder permissions.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />    " & vbCrLf & vbCrLf & "                        <strong>Allow users to view Password List and Folder permissions when they are not Administrators of the Password List:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 216954, 232, True})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1055() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1056() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds fresh Yes and No items for the view-permissions setting; neither is preselected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1054(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1055()
        __ctrl.Add(yesItem)
        Dim noItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1056()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the Yes/No list stored in AllowViewPasswordListPermissions, the last radio list in
    ''' this block.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAllowViewPasswordListPermissions() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.AllowViewPasswordListPermissions = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AllowViewPasswordListPermissions"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1054(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 217186, 301, False})
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1057() As Global.System.Web.UI.LiteralControl
        ' Writes the heading for granting admin rights on new shared lists to security
        ' administrators with a chosen role. The items that follow are RadComboBox items rather
        ' than radio items.
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />                                                " & vbCrLf & vbCrLf & "                        <strong>When new Shared Password Lists are created, grant Security Administrators with the selected role below admin rights to the Password List:</strong>&nbsp;" & vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 217487, 334, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' The "0" item stands for giving no admin access. Skinning is applied to the item itself, and
    ''' the "~/" in ImageUrl is resolved against the application root when the item renders.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1059() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Do Not Provide Admin Access"
        item.ImageUrl = "~/images/black-thumbs-down-16.png"
        item.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 217999, 117, False})
        Return item
    End Function

    ''' <summary>
    ''' The "1" item grants admin rights to all security administrators and shows a thumbs-up icon.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1060() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "All Security Administrators"
        item.ImageUrl = "~/images/black-thumbs-up-16.png"
        item.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 218146, 115, False})
        Return item
    End Function

    ''' <summary>
    ''' The "PL" item pairs with a password lists icon. Because the values are "0", "1" and "PL",
    ''' the selected value cannot be assumed numeric; parsing it as an integer fails when this item
    ''' is chosen.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control1061() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Password Lists"
        item.ImageUrl = "~/images/black-password-lists-16.png"
        item.Value = "PL"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 218291, 108, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds the three role items in display order: no access, all administrators, then Password
    ''' Lists. None of them sets a selection flag here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control1058(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim noAccessItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1059()
        __ctrl.Add(noAccessItem)
        Dim allAdminsItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1060()
        __ctrl.Add(allAdminsItem)
        Dim passwordListsItem As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1061()
        __ctrl.Add(passwordListsItem)
    End Sub
End Class
End Namespace
