' Builds one section of the system settings admin page: radio button lists, Telerik combo boxes,
' text boxes, a check box list, an image and the static HTML literals around them, for password
' generator defaults, bad-password rating, clipboard clearing, password masking and fields hidden
' on request access. Each named builder creates its control, stores it in the matching page field,
' applies the page's style sheet skin, and only then sets ID and other properties, so explicit
' values override skin values. Fill routines such as __BuildControl__control1088 add items to a
' list's Items collection by calling one small factory per item, and the Add order is the order
' shown. Each builder that returns something other than a plain ListItem also passes it to
' __PageInspector_SetTraceData before returning it.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Creates the second PreventPersonalGenerator item. Value and Text differ, so SelectedValue on
    ''' the owning list gives the string "False", not a Boolean and not the visible "No".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1090() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the PreventPersonalGenerator items. __BuildControl__control1089 is added first and
    ''' this "No" item second, so with horizontal layout they render left to right in that order.
    ''' Every call makes new ListItem objects, so no item is shared with another list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1088(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1089()
        __ctrl.Add(__item1)
        Dim __item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1090()
        __ctrl.Add(__item2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventPersonalGenerator() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        ' The field is set before any property, so the page's PreventPersonalGenerator reference
        ' points at this same instance from here on.
        Me.PreventPersonalGenerator = __ctrl
        ' The skin is applied before ID, AutoPostBack and RepeatDirection are assigned, so those
        ' assignments win over anything the theme skin sets for RadioButtonList.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PreventPersonalGenerator"
        ' A change of selection posts the page back at once instead of waiting for a form submit.
        __ctrl.AutoPostBack = True
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Passing Items lets the fill routine add straight into this list's own collection.
        Me.__BuildControl__control1088(__ctrl.Items)
        ' Registers the finished list with __PageInspector_SetTraceData. The literal values in the
        ' array belong to this control and are passed unchanged.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 222597, 313, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1091() As Global.System.Web.UI.LiteralControl
        ' Static HTML heading for the 'Expire Password Now' question. LiteralControl text is
        ' written to the response as is, without encoding, so any markup edited here goes straight
        ' to the browser.
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                         <br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to use the 'Expire Password Now' menu when they only have View access to the password:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 222910, 210, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1093() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        ' "True" is the stored value and "Yes" the visible label for the ExpireNowViewAccess
        ' choice.
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1094() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1092(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' Yes is added before No, the same order the other Yes/No lists in this section use.
        Dim __item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1093()
        __ctrl.Add(__item1)
        Dim __item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1094()
        __ctrl.Add(__item2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExpireNowViewAccess() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        ' Page field assignment first, then the skin, then explicit properties, the same order as
        ' PreventPersonalGenerator.
        Me.ExpireNowViewAccess = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ExpireNowViewAccess"
        ' AutoPostBack makes every change of this choice a round trip to the server.
        __ctrl.AutoPostBack = True
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1092(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 223120, 308, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1095() As Global.System.Web.UI.LiteralControl
        ' Heading for the question on whether new records in reset-enabled Password Lists get the
        ' Password Reset and Account Heartbeat boxes checked. It is plain markup and holds no
        ' state.
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                         <br />" & vbCrLf & vbCrLf & "                        <strong>When adding new password records where the Password List is configured for Password Resets, do you want to automatically check the Password Reset and Account Heartbeat checkboxes:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 223428, 291, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1097() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1098() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1096(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' Fills CheckManagedSettings with the Yes item first and the No item second.
        Dim __item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1097()
        __ctrl.Add(__item1)
        Dim __item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1098()
        __ctrl.Add(__item2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlCheckManagedSettings() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.CheckManagedSettings = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "CheckManagedSettings"
        ' Like the two lists above, CheckManagedSettings posts back as soon as its selection
        ' changes.
        __ctrl.AutoPostBack = True
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1096(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 223719, 309, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1099() As Global.System.Web.UI.LiteralControl
        ' Heading for the default policy of the Tools -> Password Generator menu. It ends in a
        ' line break so that DefaultPasswordGenerator starts on a new line.
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                         <br />" & vbCrLf & vbCrLf & "                        <strong>With the Password Generator on the menu Tools -> Password Generator, select the following Password Generator Policy as the default:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 224028, 243, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPasswordGenerator() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBox()
        ' Stores the Telerik combo box in DefaultPasswordGenerator. No items are added in this
        ' builder, so the list starts empty here.
        Me.DefaultPasswordGenerator = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DefaultPasswordGenerator"
        ' "Metro" picks a built-in Telerik skin by name. It is set after ApplyStyleSheetSkin, so
        ' it overrides any skin value from the theme.
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        ' With CausesValidation False, the automatic postback on selection change does not run the
        ' page validators, so an invalid value elsewhere on the page cannot block the change.
        __ctrl.CausesValidation = False
        ' MaxHeight caps the drop-down at 220 pixels; if the items need more height, the list
        ' scrolls.
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The inline style floats the combo box left with 10 pixel gaps at the top and right, so
        ' content rendered after it can flow beside it rather than below it.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px; float: left; padding-right: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 224271, 338, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1100() As Global.System.Web.UI.LiteralControl
        ' Opens a table, a row and its first cell with the 'prevent users' label, then leaves the
        ' second cell open. The literal from __BuildControl__control1104 closes the cell, row and
        ' table, so the two literals must stay paired or the HTML is left unbalanced.
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <table style=""padding: 0px; border: 0px; padding-top: 5px;"">" & vbCrLf & "                            <tr>" & vbCrLf & "                                <td>And prevent users from selecting a different Policy</td>" & vbCrLf & "                                <td>" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 224609, 290, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1102() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        ' Yes means users cannot pick a different policy, as the label in the table cell states.
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1103() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1101(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' Yes is added before No, so Yes renders first in the horizontal layout.
        Dim __item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1102()
        __ctrl.Add(__item1)
        Dim __item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1103()
        __ctrl.Add(__item2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPreventGeneratorChange() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.PreventGeneratorChange = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PreventGeneratorChange"
        ' AutoPostBack is not set, so it keeps its default of False. A change here reaches the
        ' server only with the next postback, unlike the lists above.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1101(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 224899, 327, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1104() As Global.System.Web.UI.LiteralControl
        ' Closes the table cell, row and table opened by __BuildControl__control1100, then writes
        ' the heading for the toolbar Password Generator icon settings.
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(" " & vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                                               " & vbCrLf & vbCrLf & "                        <br /><br />" & vbCrLf & vbCrLf & "                        <strong>With the Password Generator icon in the top right-hand side of the screen, use the following Password Generator settings to generate random passwords:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 225226, 425, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPasswordGeneratorToolbar() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBox()
        ' The toolbar combo box uses the same skin, width, postback, validation, height and float
        ' settings as DefaultPasswordGenerator. The two must be kept in step if they are to look
        ' alike.
        Me.DefaultPasswordGeneratorToolbar = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DefaultPasswordGeneratorToolbar"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBack = True
        ' As with DefaultPasswordGenerator, its automatic postback skips page validation.
        __ctrl.CausesValidation = False
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px; float: left; padding-right: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 225651, 345, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1105() As Global.System.Web.UI.LiteralControl
        ' Three line breaks here, and in the later headings, give extra vertical space after the
        ' floated combo box.
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>When users add/edit passwords, alert them when a 'Bad Password' is specified and rate it as:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 225996, 215, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1107() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ' Each RadComboBoxItem gets the page skin before its Text and Value are set, so these
        ' literal values take effect over the skin.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Allow Bad Passwords"
        ' The value "5" is the highest number but is listed first. Display order comes only from
        ' the Add order in __BuildControl__control1106, not from the value.
        __ctrl.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 226406, 64, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1108() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Very Poor"
        ' Values "0" to "4" go from Very Poor to Excellent in steps of one, so choosing Average
        ' gives SelectedValue "2" and Excellent gives "4".
        __ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 226504, 54, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1109() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Weak"
        __ctrl.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 226592, 49, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1110() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Average"
        __ctrl.Value = "2"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 226675, 52, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1111() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Strong"
        __ctrl.Value = "3"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 226761, 51, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1112() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Excellent"
        __ctrl.Value = "4"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 226846, 54, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1106(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' Adds six items in a fixed order: Allow Bad Passwords, then Very Poor, Weak, Average,
        ' Strong and Excellent. The index of each item is one more than its Value, except the
        ' first item, whose index is 0 and whose value is "5".
        Dim __item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1107()
        __ctrl.Add(__item1)
        Dim __item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1108()
        __ctrl.Add(__item2)
        Dim __item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1109()
        __ctrl.Add(__item3)
        Dim __item4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1110()
        __ctrl.Add(__item4)
        Dim __item5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1111()
        __ctrl.Add(__item5)
        Dim __item6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control1112()
        __ctrl.Add(__item6)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBadPasswordStrengthIndicator() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBox()
        ' BadPasswordStrengthIndicator has no AutoPostBack or CausesValidation setting, so a new
        ' rating is only sent with the next form postback.
        Me.BadPasswordStrengthIndicator = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BadPasswordStrengthIndicator"
        __ctrl.Skin = "Metro"
        ' This combo box is 225 pixels wide, narrower than the two 300 pixel generator combo
        ' boxes. Its style only adds top padding and does not float it.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
        ' Items are added after the skin and styling are set. This is the only combo box in this
        ' section that gets its items here.
        Me.__BuildControl__control1106(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 226211, 775, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1113() As Global.System.Web.UI.LiteralControl
        ' Heading for the clipboard timeout, with its own note on browser support, ending in a
        ' line break before the text box.
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>Automatically clear clipboard after the following specified number of seconds:</strong>&nbsp;(this is only possible in older versions of Internet Explorer)<br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 226986, 269, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAutoClearClipboard() As Global.System.Web.UI.WebControls.TextBox
        ' A free text box stored in AutoClearClipboard. Nothing in this builder restricts it to
        ' digits or to a numeric range.
        Dim __ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.AutoClearClipboard = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AutoClearClipboard"
        ' MaxLength 100 limits how many characters the browser lets the user type; it does not
        ' bound the number of seconds.
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(150.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 7px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 227255, 121, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1114() As Global.System.Web.UI.LiteralControl
        ' The opening "&nbsp;specify 0 to disable" sits right after the clipboard text box and
        ' explains the zero case there. The rest of the literal is the heading for password
        ' masking length.
        Dim __ctrl As New Global.System.Web.UI.LiteralControl("&nbsp;specify 0 to disable" & vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>For the Passwords column in grids, show a fixed character length for the password i.e all records set to ***********:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 227376, 266, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordMaskingLength() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As New Global.System.Web.UI.WebControls.TextBox()
        Me.PasswordMaskingLength = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordMaskingLength"
        ' Same 100 character input limit and 150 pixel width as AutoClearClipboard. The literal
        ' that follows says 0 means the real length is shown.
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(150.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 7px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 227642, 124, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1115() As Global.System.Web.UI.LiteralControl
        ' Opens with the zero hint for PasswordMaskingLength, then heads the fields hidden during
        ' 'Requesting Access'.
        Dim __ctrl As New Global.System.Web.UI.LiteralControl("&nbsp;specify 0 to show actual length" & vbCrLf & vbCrLf & "                        <br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>When users are 'Requesting Access' to passwords, hide the following fields due to possible sensitive information being stored in them:</strong><br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 227766, 294, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1117() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        ' Every item in HideFieldsRequestAccess has the Value "True", so the three are told apart
        ' only by Text or by index, not by Value.
        __ctrl.Value = "True"
        __ctrl.Text = "UserName"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1118() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Description"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1119() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Notes"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control1116(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' Adds UserName, Description and Notes in that order, which gives them indexes 0, 1 and 2.
        Dim __item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1117()
        __ctrl.Add(__item1)
        Dim __item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1118()
        __ctrl.Add(__item2)
        Dim __item3 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control1119()
        __ctrl.Add(__item3)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHideFieldsRequestAccess() As Global.System.Web.UI.WebControls.CheckBoxList
        ' A CheckBoxList, unlike the radio lists, lets any number of the three fields be ticked at
        ' once, including none.
        Dim __ctrl As New Global.System.Web.UI.WebControls.CheckBoxList()
        Me.HideFieldsRequestAccess = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HideFieldsRequestAccess"
        ' No AutoPostBack is set, so ticking boxes only reaches the server with the next postback.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1116(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 228060, 376, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1120() As Global.System.Web.UI.LiteralControl
        ' Ends with a non-breaking space instead of a line break, so Image5 renders on the same
        ' line as this heading.
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                        <br /><br />       " & vbCrLf & vbCrLf & "                         <strong>Allow users to create password records when they only have Guest permissions to the Password List:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 228436, 197, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage5() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As New Global.System.Web.UI.WebControls.Image()
        ' The image is kept in the Image5 field like the other named controls.
        Me.Image5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image5"
        ' The "~/" prefix makes the path relative to the application root, not to this page's
        ' folder.
        __ctrl.ImageUrl = "~/images/comment.png"
        ' AbsMiddle lines the icon up with the middle of the heading text beside it.
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        ' The tooltip carries the explanation of Guest permissions, so it only appears when the
        ' user hovers over the icon.
        __ctrl.ToolTip = "Guest permissions are applied to a Password List when access to individual password records is granted"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 228633, 208, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1121() As Global.System.Web.UI.LiteralControl
        ' Only a line break, which puts the control that follows below the heading and icon.
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 228841, 58, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control1123() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        ' Selected marks Yes as the preselected choice when the list is first built. A posted
        ' value can still change the selection on later requests.
        __ctrl.Selected = True
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function
End Class
End Namespace
