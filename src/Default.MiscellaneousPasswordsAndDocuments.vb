' Builds the part of the system settings admin page that covers password and document options. It
' creates HTML caption literals, six two-choice radio button lists, two text boxes and a Telerik
' combo box of upload size limits. Each control builder creates its control and stores it in the
' page field of the same name. It then applies the stylesheet skin, sets the ID and layout, fills
' the items through a helper that calls one small factory per item, and returns the instance. Item
' values are the fixed strings "True"/"False" or plain whole numbers, separate from the displayed
' text, so anything reading SelectedValue sees those strings rather than the labels.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''UseRegExMatchingBadPasswords control.
    '''</summary>
    Private Function __BuildControlUseRegExMatchingBadPasswords() As Global.System.Web.UI.WebControls.RadioButtonList
        ' Builds the UseRegExMatchingBadPasswords list. The page field is assigned right after
        ' creation, so the field and the returned object are one instance, and other code in this
        ' partial class reads the posted choice through that field.
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.UseRegExMatchingBadPasswords = __ctrl
        ' The skin is applied before ID and RepeatDirection are set, so those explicit assignments
        ' win over any defaults the page's stylesheet theme supplies. Moving this call after them
        ' would let the skin overwrite them.
        Call __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "UseRegExMatchingBadPasswords"
        ' Horizontal repetition renders the two radio buttons side by side on one row instead of
        ' stacking them.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Fills Items with exactly two entries, "True" first and "False" second, so index 0 is
        ' always the affirmative choice.
        Me.__BuildControl__control700(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 166418, 285, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Items are added in a fixed order, and each factory call returns a new ListItem, so no item
    ''' object is shared between lists.
    ''' </summary>
    Private Sub __BuildControl__control700(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control701()
        __ctrl.Add(listItem)
        listItem = Me.__BuildControl__control702()
        __ctrl.Add(listItem)
    End Sub

    ''' <summary>
    ''' Value is what posts back and what SelectedValue returns, while Text is only displayed.
    ''' Choosing "Yes" yields the string "True", which Boolean.Parse accepts.
    ''' </summary>
    Private Function __BuildControl__control701() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Its Value "False" also converts with Boolean.Parse. If the user selects neither button,
    ''' SelectedValue is an empty string instead.
    ''' </summary>
    Private Function __BuildControl__control702() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Static markup with two line breaks and a bold caption about alphabetical sorting of the
    ''' passwords navigation tree. The &amp;nbsp; and trailing spaces only shape the rendered HTML.
    ''' </summary>
    Private Function __BuildControl__control703() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        __ctrl.Text = vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & _
            "                    <strong>In the Passwords Navigation Tree, sort alphabetically by:</strong>&nbsp;<br />" & vbCrLf & _
            "                    "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 166703, 168, True)
        Return __ctrl
    End Function

    '''<summary>
    '''SortNavTree control.
    '''</summary>
    Private Function __BuildControlSortNavTree() As Global.System.Web.UI.WebControls.RadioButtonList
        ' Follows the same steps as the other radio lists: create, assign the field, skin, set ID,
        ' lay out horizontally, then add items.
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.SortNavTree = __ctrl
        Call __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SortNavTree"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control704(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 166871, 377, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Two sort choices, added folders-first then mixed, so the "True" item sits at index 0.
    ''' </summary>
    Private Sub __BuildControl__control704(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control705()
        __ctrl.Add(listItem)
        listItem = Me.__BuildControl__control706()
        __ctrl.Add(listItem)
    End Sub

    ''' <summary>
    ''' The folders-first wording carries Value "True", so setting SelectedValue to "True" selects
    ''' this option.
    ''' </summary>
    Private Function __BuildControl__control705() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Folders first, then Password Lists"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Value "False" belongs to the ordering that ignores whether a node is a folder or a password
    ''' list.
    ''' </summary>
    Private Function __BuildControl__control706() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "Regardless of Folder/Password List node type"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption for how URL columns appear in grids. The long run of spaces is indentation carried
    ''' into the HTML and has no visual effect.
    ''' </summary>
    Private Function __BuildControl__control707() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        __ctrl.Text = vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & _
            "                                                                           " & vbCrLf & _
            "                    <strong>When displaying URL columns in grids, display the URL value as a:</strong><br />" & vbCrLf & _
            "                    "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 167248, 245, True)
        Return __ctrl
    End Function

    '''<summary>
    '''ShowIconForURLFields control.
    '''</summary>
    Private Function __BuildControlShowIconForURLFields() As Global.System.Web.UI.WebControls.RadioButtonList
        ' Builds the ShowIconForURLFields list with the same skin-then-properties order, so the
        ' horizontal layout set here is not overridden by a theme.
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.ShowIconForURLFields = __ctrl
        Call __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ShowIconForURLFields"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control708(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 167493, 300, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the icon choice before the text choice.
    ''' </summary>
    Private Sub __BuildControl__control708(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control709()
        __ctrl.Add(listItem)
        listItem = Me.__BuildControl__control710()
        __ctrl.Add(listItem)
    End Sub

    ''' <summary>
    ''' "True" stands for an icon hyperlink, so the boolean reads as "show an icon", matching the
    ''' field name.
    ''' </summary>
    Private Function __BuildControl__control709() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Icon Hyperlink"
        Return __ctrl
    End Function

    ''' <summary>
    ''' "False" falls back to a plain text hyperlink.
    ''' </summary>
    Private Function __BuildControl__control710() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "Text Hyperlink"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption asking whether documents may be uploaded. The spaces after the second line break are
    ''' ignored by HTML rendering.
    ''' </summary>
    Private Function __BuildControl__control711() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        __ctrl.Text = vbCrLf & vbCrLf & "                    <br /><br />     " & vbCrLf & vbCrLf & _
            "                    <strong>Allow documents to be uploaded into Passwordstate:</strong><br />" & vbCrLf & _
            "                    "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 167793, 160, True)
        Return __ctrl
    End Function

    '''<summary>
    '''AllowDocuments control.
    '''</summary>
    Private Function __BuildControlAllowDocuments() As Global.System.Web.UI.WebControls.RadioButtonList
        ' Builds the AllowDocuments list, which follows the same construction order as the other
        ' yes/no lists on this page.
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.AllowDocuments = __ctrl
        Call __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowDocuments"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control712(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 167953, 271, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same two-item pattern: "Yes" first with Value "True", then "No" with Value "False".
    ''' </summary>
    Private Sub __BuildControl__control712(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control713()
        __ctrl.Add(listItem)
        listItem = Me.__BuildControl__control714()
        __ctrl.Add(listItem)
    End Sub

    ''' <summary>
    ''' Choosing "Yes" here posts "True", which permits uploads according to the caption shown above
    ''' it.
    ''' </summary>
    Private Function __BuildControl__control713() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' "No" posts "False".
    ''' </summary>
    Private Function __BuildControl__control714() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption for hiding the password field while editing on the privileged account credentials
    ''' screen. The "-&gt;" arrow is emitted as-is into the markup.
    ''' </summary>
    Private Function __BuildControl__control715() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        __ctrl.Text = vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & _
            "                     <strong>On the screen Administration -> Privileged Account Credentials, hide the value of the password field when editing details for a Privileged Account Credential:</strong><br />" & vbCrLf & _
            "                        "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 168224, 268, True)
        Return __ctrl
    End Function

    '''<summary>
    '''HidePrivAccountPasswords control.
    '''</summary>
    Private Function __BuildControlHidePrivAccountPasswords() As Global.System.Web.UI.WebControls.RadioButtonList
        ' Builds the HidePrivAccountPasswords list, configured in the same order as the other
        ' lists so the skin never overrides the ID or layout.
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.HidePrivAccountPasswords = __ctrl
        Call __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HidePrivAccountPasswords"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control716(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 168492, 293, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds "Yes" then "No", keeping index 0 as "True".
    ''' </summary>
    Private Sub __BuildControl__control716(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control717()
        __ctrl.Add(listItem)
        listItem = Me.__BuildControl__control718()
        __ctrl.Add(listItem)
    End Sub

    ''' <summary>
    ''' "True" means the password value is hidden while editing, because the caption is phrased as
    ''' "hide".
    ''' </summary>
    Private Function __BuildControl__control717() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' "False" leaves the password field visible.
    ''' </summary>
    Private Function __BuildControl__control718() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption about limiting credential management to credentials the user was explicitly given.
    ''' </summary>
    Private Function __BuildControl__control719() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        __ctrl.Text = vbCrLf & "                                        " & vbCrLf & _
            "                        <br /><br />" & vbCrLf & vbCrLf & _
            "                    <strong>On the screen Administration -> Privileged Account Credentials, only allow the user to manage credentials they have been explicitly given access to:</strong><br />" & vbCrLf & _
            "                        "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 168785, 301, True)
        Return __ctrl
    End Function

    '''<summary>
    '''RestrictPrivAccountPerms control.
    '''</summary>
    Private Function __BuildControlRestrictPrivAccountPerms() As Global.System.Web.UI.WebControls.RadioButtonList
        ' Builds the RestrictPrivAccountPerms list with the same create, assign, skin and
        ' configure sequence.
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.RestrictPrivAccountPerms = __ctrl
        Call __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RestrictPrivAccountPerms"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control720(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169086, 293, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Two fixed choices in the usual order.
    ''' </summary>
    Private Sub __BuildControl__control720(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control721()
        __ctrl.Add(listItem)
        listItem = Me.__BuildControl__control722()
        __ctrl.Add(listItem)
    End Sub

    ''' <summary>
    ''' "True" applies the restriction described in the caption.
    ''' </summary>
    Private Function __BuildControl__control721() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' "False" leaves the restriction off.
    ''' </summary>
    Private Function __BuildControl__control722() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption for the purge age, counted in days, of discovery job history.
    ''' </summary>
    Private Function __BuildControl__control723() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        __ctrl.Text = vbCrLf & "                                        " & vbCrLf & _
            "                        <br /><br />" & vbCrLf & vbCrLf & _
            "                    <strong>Purge Discovery Job History older that (x) days:</strong>&nbsp;<br />" & vbCrLf & _
            "                    "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169379, 203, True)
        Return __ctrl
    End Function

    '''<summary>
    '''PurgeDiscoveryHistory control.
    '''</summary>
    Private Function __BuildControlPurgeDiscoveryHistory() As Global.System.Web.UI.WebControls.TextBox
        ' Builds the PurgeDiscoveryHistory text box, which accepts a day count typed as free text.
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.PurgeDiscoveryHistory = __ctrl
        Call __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PurgeDiscoveryHistory"
        ' MaxLength becomes the input's maxlength attribute and caps typing at two characters:
        ' "30" or "99" fits, "365" does not. It limits length only, so it does not reject
        ' non-digit characters.
        __ctrl.MaxLength = 2
        ' Sets a fixed width of 130 pixels.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(130.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169582, 97, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption for the upload size limit chosen in the combo box that follows.
    ''' </summary>
    Private Function __BuildControl__control724() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        __ctrl.Text = vbCrLf & "                                           " & vbCrLf & _
            "                    <br /><br />" & vbCrLf & vbCrLf & _
            "                     <strong>Limit the size of documents which can be uploaded to:</strong><br />" & vbCrLf & _
            "                    "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169679, 202, True)
        Return __ctrl
    End Function

    '''<summary>
    '''MaxDocumentSize control.
    '''</summary>
    Private Function __BuildControlMaxDocumentSize() As Global.Telerik.Web.UI.RadComboBox
        ' Builds the MaxDocumentSize Telerik combo box. Its Items are a RadComboBoxItemCollection
        ' filled by the helper below.
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.MaxDocumentSize = __ctrl
        Call __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MaxDocumentSize"
        ' The named skin "Metro" is assigned after ApplyStyleSheetSkin, so it takes precedence
        ' over any skin the theme supplies.
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Writes an inline style attribute through IAttributeAccessor, adding 10 pixels of top
        ' padding to the rendered control.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' Loads nine size choices, from no limit up to 50.
        Me.__BuildControl__control725(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 169881, 968, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' The drop-down lists items in the order they are added: "No Restrictions", then 1, 2, 3, 5,
    ''' 10, 20, 25 and 50.
    ''' </summary>
    Private Sub __BuildControl__control725(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim comboBoxItem As Global.Telerik.Web.UI.RadComboBoxItem
        comboBoxItem = Me.__BuildControl__control726()
        __ctrl.Add(comboBoxItem)
        comboBoxItem = Me.__BuildControl__control727()
        __ctrl.Add(comboBoxItem)
        comboBoxItem = Me.__BuildControl__control728()
        __ctrl.Add(comboBoxItem)
        comboBoxItem = Me.__BuildControl__control729()
        __ctrl.Add(comboBoxItem)
        comboBoxItem = Me.__BuildControl__control730()
        __ctrl.Add(comboBoxItem)
        comboBoxItem = Me.__BuildControl__control731()
        __ctrl.Add(comboBoxItem)
        comboBoxItem = Me.__BuildControl__control732()
        __ctrl.Add(comboBoxItem)
        comboBoxItem = Me.__BuildControl__control733()
        __ctrl.Add(comboBoxItem)
        comboBoxItem = Me.__BuildControl__control734()
        __ctrl.Add(comboBoxItem)
    End Sub

    ''' <summary>
    ''' "0" is the no-limit entry. Every Value is a bare whole number without a unit, so it parses
    ''' as Integer; for example "10.0 MB" carries Value "10".
    ''' </summary>
    Private Function __BuildControl__control726() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ' Unlike a plain ListItem, RadComboBoxItem exposes ApplyStyleSheetSkin, so each item is
        ' skinned before its Text and Value are set.
        Call __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "No Restrictions"
        __ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 170055, 60, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Smallest real limit; Value "1" matches the "1.0 MB" label.
    ''' </summary>
    Private Function __BuildControl__control727() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        Call __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "1.0 MB"
        __ctrl.Value = "1"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 170145, 51, False)
        Return __ctrl
    End Function

    Private Function __BuildControl__control728() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        Call __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "2.0 MB"
        __ctrl.Value = "2"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 170226, 51, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Value "3" matches the 3.0 MB label.
    ''' </summary>
    Private Function __BuildControl__control729() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        Call __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "3.0 MB"
        __ctrl.Value = "3"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 170307, 51, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' The sequence jumps from 3 to 5, so no 4 MB choice exists.
    ''' </summary>
    Private Function __BuildControl__control730() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        Call __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "5.0 MB"
        __ctrl.Value = "5"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 170388, 51, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Value "10" matches "10.0 MB".
    ''' </summary>
    Private Function __BuildControl__control731() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        Call __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "10.0 MB"
        __ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 170469, 53, False)
        Return __ctrl
    End Function

    Private Function __BuildControl__control732() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        Call __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "20.0 MB"
        __ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 170552, 53, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' 25 sits between 20 and 50 in ascending order.
    ''' </summary>
    Private Function __BuildControl__control733() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        Call __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "25.0 MB"
        __ctrl.Value = "25"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 170635, 53, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Largest choice; no value above 50 exists in this list.
    ''' </summary>
    Private Function __BuildControl__control734() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        Call __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "50.0 MB"
        __ctrl.Value = "50"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 170718, 53, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption asking for a comma-separated list of allowed extensions, as in docx,pdf,xlsx.
    ''' </summary>
    Private Function __BuildControl__control735() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        __ctrl.Text = vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & vbCrLf & _
            "                    <strong>Restrict uploading of documents to the following extensions only (comma separate like docx,pdf,xlsx) :</strong>&nbsp;<br />" & vbCrLf & _
            "                    "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 170849, 213, True)
        Return __ctrl
    End Function

    '''<summary>
    '''AllowedDocumentTypes control.
    '''</summary>
    Private Function __BuildControlAllowedDocumentTypes() As Global.System.Web.UI.WebControls.TextBox
        ' Builds the AllowedDocumentTypes text box. It takes the extension list as one raw string;
        ' this method does not split or check it.
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.AllowedDocumentTypes = __ctrl
        Call __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AllowedDocumentTypes"
        ' Caps input at 200 characters. The sample "docx,pdf,xlsx" uses 13 of them.
        __ctrl.MaxLength = 200
        ' Uses a 600-pixel width so long extension lists stay readable on one line.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(600.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 171062, 98, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption for turning off the guided tour popup for new accounts.
    ''' </summary>
    Private Function __BuildControl__control736() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        __ctrl.Text = vbCrLf & "                                           " & vbCrLf & _
            "                    <br /><br />" & vbCrLf & vbCrLf & _
            "                    <strong>Disable the popup Guided Tour for new user accounts (this is still available under the Help menu):</strong><br />" & vbCrLf & _
            "                    "
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 171160, 246, True)
        Return __ctrl
    End Function

    '''<summary>
    '''DisableGuidedTour control.
    '''</summary>
    Private Function __BuildControlDisableGuidedTour() As Global.System.Web.UI.WebControls.RadioButtonList
        ' Builds the DisableGuidedTour list in the same order as the other lists, so the skin
        ' cannot override the ID or layout.
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.DisableGuidedTour = __ctrl
        Call __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DisableGuidedTour"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control737(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 171406, 274, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the usual pair, "Yes"/"True" first and "No"/"False" second.
    ''' </summary>
    Private Sub __BuildControl__control737(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As Global.System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control738()
        __ctrl.Add(listItem)
        listItem = Me.__BuildControl__control739()
        __ctrl.Add(listItem)
    End Sub

    ''' <summary>
    ''' The question is phrased as "disable", so "Yes"/"True" turns the tour popup off for new
    ''' accounts.
    ''' </summary>
    Private Function __BuildControl__control738() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' "No"/"False" keeps the popup tour enabled.
    ''' </summary>
    Private Function __BuildControl__control739() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function
End Class
End Namespace
