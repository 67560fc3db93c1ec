' Builds part of the control tree for a system settings page: the end of the password options tab
' and the start of the password reset options tab. Each private function creates one server
' control or one fixed HTML fragment. For inputs, it also stores the control in the page's
' matching field, sets its ID, size and skin, and passes it to __PageInspector_SetTraceData.
' Container builders, the HP_Length div and the PasswordOptionsPage view, call their child
' builders in a fixed sequence and append each result with AddParsedSubObject, so call order is
' render order. The literal fragments open and close the tags around the inputs, so the sequence
' must keep them paired. List builders fill a ListItemCollection that is passed in, rather than
' returning one.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the second "Hide in" box of the HP_Length block, between the second and third length
    ''' boxes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHideIn2() As TextBox
        Dim ctrl As TextBox = New TextBox()
        ' The field is set before any property, so the page holds the same instance that is added
        ' to the tree. A second call would point the field at a new box that no container holds.
        Me.HideIn2 = ctrl
        ' The skin is applied first, so the ID, MaxLength and sizes set afterwards override any
        ' skin value for the same properties.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HideIn2"
        ' MaxLength renders as the input's maxlength attribute, which limits typing in the
        ' browser. The posted Text reaches the server as sent.
        ctrl.MaxLength = 100
        ' A pixel Unit renders as "50px". With the 17px height below, this gives the small
        ' fixed-size boxes used throughout the HP_Length block.
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        ctrl.Height = New Unit(17.0R, UnitType.Pixel)
        ' The last array element is False for each input and container here and True for each
        ' literal fragment. ListItems are never passed to this call.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 234271, 98, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1149() As LiteralControl
        ' Literal text is written out unchanged. This fragment closes the div and cell left open
        ' by an earlier fragment of the HP_Length sequence, then opens the next cell with a ">="
        ' label, so it must stay between HideIn2 and LengthValue3 to keep the table nested.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                                        </div>" & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                    <td valign=""top"">" & vbCrLf &
            "                                        <div style=""padding-left: 10px; padding-right: 15px; padding-top: 3px; float: left;"">>=</div>" & vbCrLf &
            "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 234369, 323, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLengthValue3() As TextBox
        ' Third length box, built with the same skin-then-properties order and the same 50 by 17
        ' pixel size as the HideIn boxes. After HP_Length is built, the LengthValue3 field refers
        ' to this instance.
        Dim ctrl As TextBox = New TextBox()
        Me.LengthValue3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LengthValue3"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        ctrl.Height = New Unit(17.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 234692, 103, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1150() As LiteralControl
        ' Opens a padded div and ends on the text "Hide in " so that the HideIn3 box appended next
        ' renders inline after it. __control1151 closes this div.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                                        <br />" & vbCrLf &
            "                                        <div style=""padding-top: 3px;"">" & vbCrLf &
            "                                            Hide in ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 234795, 175, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHideIn3() As TextBox
        ' Last input of the HP_Length block, built exactly like HideIn2 apart from its ID and
        ' field.
        Dim ctrl As TextBox = New TextBox()
        Me.HideIn3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HideIn3"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(50.0R, UnitType.Pixel)
        ctrl.Height = New Unit(17.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 234970, 98, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1151() As LiteralControl
        ' Closes the final div, cell, row and the whole table of the HP_Length block, so it must
        ' remain the last child added to that div.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                                        </div>" & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 235068, 194, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHP_Length() As HtmlGenericControl
        ' A div rendered from HtmlGenericControl. Setting the HP_Length field makes the container
        ' reachable from code-behind, for example to change its style at run time.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        Me.HP_Length = ctrl
        ctrl.ID = "HP_Length"
        ' The style is written as a raw attribute string through IAttributeAccessor. Because of
        ' "display: none", the block and its six boxes are in the HTML but hidden until something
        ' clears that rule.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "padding-top: 5px; padding-left: 7px; display: none;")
        ' Each AddParsedSubObject call appends to the div's Controls collection. The 13 calls
        ' below alternate a literal fragment with a box, covering the pairs LengthValue1/HideIn1,
        ' LengthValue2/HideIn2 and LengthValue3/HideIn3.
        Dim parser As IParserAccessor = ctrl
        ' Each child builder runs here, so the LengthValue and HideIn fields are only populated
        ' once this method has run. From then on they refer to children of this div.
        parser.AddParsedSubObject(Me.__BuildControl__control1145())
        parser.AddParsedSubObject(Me.__BuildControlLengthValue1())
        parser.AddParsedSubObject(Me.__BuildControl__control1146())
        parser.AddParsedSubObject(Me.__BuildControlHideIn1())
        parser.AddParsedSubObject(Me.__BuildControl__control1147())
        parser.AddParsedSubObject(Me.__BuildControlLengthValue2())
        parser.AddParsedSubObject(Me.__BuildControl__control1148())
        parser.AddParsedSubObject(Me.__BuildControlHideIn2())
        parser.AddParsedSubObject(Me.__BuildControl__control1149())
        parser.AddParsedSubObject(Me.__BuildControlLengthValue3())
        parser.AddParsedSubObject(Me.__BuildControl__control1150())
        parser.AddParsedSubObject(Me.__BuildControlHideIn3())
        parser.AddParsedSubObject(Me.__BuildControl__control1151())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 232458, 2810, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1152() As LiteralControl
        ' Closes a div and adds whitespace after the HP_Length block. It is the last child of the
        ' password options view.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                    </div>" & vbCrLf &
            vbCrLf &
            "                 ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 235268, 49, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordOptionsPage() As Global.Telerik.Web.UI.RadPageView
        ' A RadPageView from the Telerik UI library holds the contents of one tab. Its field is
        ' assigned before any child is built.
        Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.PasswordOptionsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordOptionsPage"
        ' The 45 calls below run in order, and each result becomes the next child of the view.
        ' Each settings builder, and so each field it assigns, is reached through this method, so
        ' reordering the calls changes both the layout and the tag pairing between fragments.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.__BuildControl__control1068())
        parser.AddParsedSubObject(Me.__BuildControlImage7())
        parser.AddParsedSubObject(Me.__BuildControl__control1069())
        parser.AddParsedSubObject(Me.__BuildControlSyncLinkedPasswordDeleteStatus())
        parser.AddParsedSubObject(Me.__BuildControl__control1073())
        parser.AddParsedSubObject(Me.__BuildControlEnableCompareScreen())
        parser.AddParsedSubObject(Me.__BuildControl__control1078())
        parser.AddParsedSubObject(Me.__BuildControlCompareScreenPasswordVisibility())
        parser.AddParsedSubObject(Me.__BuildControl__control1083())
        parser.AddParsedSubObject(Me.__BuildControlShowEmailPermalinks())
        parser.AddParsedSubObject(Me.__BuildControl__control1087())
        parser.AddParsedSubObject(Me.__BuildControlPreventPersonalGenerator())
        parser.AddParsedSubObject(Me.__BuildControl__control1091())
        parser.AddParsedSubObject(Me.__BuildControlExpireNowViewAccess())
        parser.AddParsedSubObject(Me.__BuildControl__control1095())
        parser.AddParsedSubObject(Me.__BuildControlCheckManagedSettings())
        parser.AddParsedSubObject(Me.__BuildControl__control1099())
        parser.AddParsedSubObject(Me.__BuildControlDefaultPasswordGenerator())
        parser.AddParsedSubObject(Me.__BuildControl__control1100())
        parser.AddParsedSubObject(Me.__BuildControlPreventGeneratorChange())
        parser.AddParsedSubObject(Me.__BuildControl__control1104())
        parser.AddParsedSubObject(Me.__BuildControlDefaultPasswordGeneratorToolbar())
        parser.AddParsedSubObject(Me.__BuildControl__control1105())
        parser.AddParsedSubObject(Me.__BuildControlBadPasswordStrengthIndicator())
        parser.AddParsedSubObject(Me.__BuildControl__control1113())
        parser.AddParsedSubObject(Me.__BuildControlAutoClearClipboard())
        parser.AddParsedSubObject(Me.__BuildControl__control1114())
        parser.AddParsedSubObject(Me.__BuildControlPasswordMaskingLength())
        parser.AddParsedSubObject(Me.__BuildControl__control1115())
        parser.AddParsedSubObject(Me.__BuildControlHideFieldsRequestAccess())
        parser.AddParsedSubObject(Me.__BuildControl__control1120())
        parser.AddParsedSubObject(Me.__BuildControlImage5())
        parser.AddParsedSubObject(Me.__BuildControl__control1121())
        parser.AddParsedSubObject(Me.__BuildControlGuestCanCreatePasswords())
        parser.AddParsedSubObject(Me.__BuildControl__control1125())
        parser.AddParsedSubObject(Me.__BuildControlViewCanCreatePasswords())
        parser.AddParsedSubObject(Me.__BuildControl__control1129())
        parser.AddParsedSubObject(Me.__BuildControlHidePasswordsRadioButton())
        parser.AddParsedSubObject(Me.__BuildControl__control1134())
        parser.AddParsedSubObject(Me.__BuildControlHP_SetTime())
        parser.AddParsedSubObject(Me.__BuildControl__control1137())
        parser.AddParsedSubObject(Me.__BuildControlHP_Complexity())
        parser.AddParsedSubObject(Me.__BuildControl__control1144())
        ' HP_Length is added after the HP_Complexity block and just before __control1152, whose
        ' closing div must follow it.
        parser.AddParsedSubObject(Me.__BuildControlHP_Length())
        parser.AddParsedSubObject(Me.__BuildControl__control1152())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 219512, 15827, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1153() As LiteralControl
        ' The HTML comments belong to the literal and are sent to the browser. They separate the
        ' markup of one tab from the next.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                <!-- End of Password Options Tab -->" & vbCrLf &
            "                " & vbCrLf &
            "                 <!-- Beginning of Password Reset Options Tab -->" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 235339, 157, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1154() As LiteralControl
        ' Opens the outer padded div and the Active Directory Accounts fieldset, ending with the
        ' question that ValidateADPasswordsInSync answers. __control1164 closes this fieldset and
        ' __control1169 closes the outer div.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                    <div style=""padding: 10px;"">" & vbCrLf &
            "                    <br />" & vbCrLf &
            "                    Please specify appropriate settings for resetting passwords in Active Directory, and also who is allowed to check/uncheck the 'Password Reset' option for Password Lists." & vbCrLf &
            "                    <br /><br />" & vbCrLf &
            vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Active Directory Accounts</legend>" & vbCrLf &
            "                             <div style=""padding: 10px;"">" & vbCrLf &
            "                            Specify various settings below for updating Active Directory passwords, and Password Reset Tasks." & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>When resetting passwords for Active Directory accounts, validate the passwords match before allowing a password to be changed:</strong>&nbsp;<br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 235555, 892, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1156() As ListItem
        ' The value is the string "True". Selected makes Yes the option chosen when the list first
        ' renders, unless the page later selects another item.
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1157() As ListItem
        ' No value is "False" and it starts unselected, so only one item of the pair is
        ' preselected.
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1155(ByVal items As ListItemCollection)
        Dim yesItem As ListItem = Me.__BuildControl__control1156()
        items.Add(yesItem)
        Dim noItem As ListItem = Me.__BuildControl__control1157()
        items.Add(noItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlValidateADPasswordsInSync() As RadioButtonList
        ' RadioButtonList allows one choice at a time, so SelectedValue is the text "True" or
        ' "False". Boolean.Parse accepts either string.
        Dim ctrl As RadioButtonList = New RadioButtonList()
        Me.ValidateADPasswordsInSync = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ValidateADPasswordsInSync"
        ' Horizontal repeat direction places Yes and No side by side on one line.
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' The list's own Items collection is passed to the helper, which fills it in place after
        ' the skin and ID are set.
        Me.__BuildControl__control1155(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 236447, 322, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1158() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
            vbCrLf &
            "                            <br />" & vbCrLf &
            vbCrLf &
            "                            <strong>Enable the Password List setting of 'Show Active Directory Actions for Passwords which are enabled for Reset':</strong>&nbsp;<br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 236769, 239, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1160() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1161() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1159(ByVal items As ListItemCollection)
        Dim yesItem As ListItem = Me.__BuildControl__control1160()
        items.Add(yesItem)
        Dim noItem As ListItem = Me.__BuildControl__control1161()
        items.Add(noItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAllowADActions() As RadioButtonList
        Dim ctrl As RadioButtonList = New RadioButtonList()
        ' Same structure as ValidateADPasswordsInSync, but with its own item builders
        ' __control1160 and __control1161. Each list therefore gets fresh ListItem instances, and
        ' changing one list's selection never affects the other.
        Me.AllowADActions = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AllowADActions"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control1159(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 237008, 311, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1162() As LiteralControl
        ' Closes the previous question with line breaks and asks for a day count. The
        ' PurgeFailedResetHistory box comes next in the sequence.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
            vbCrLf &
            "                                <br />" & vbCrLf &
            "                                 " & vbCrLf &
            "                                  <strong>Purge any failed Password Reset data after the following number of days (this is separate data to normal auditing or password history data) :</strong>" & vbCrLf &
            "                                 <br />" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 237319, 347, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlPurgeFailedResetHistory() As TextBox
        ' The day count is entered as free text. The next fragment begins with " days(s)", so the
        ' unit label renders directly after the box.
        Dim ctrl As TextBox = New TextBox()
        Me.PurgeFailedResetHistory = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PurgeFailedResetHistory"
        ctrl.MaxLength = 100
        ' Unlike the HP_Length boxes, no Height is set here, so the height comes from the skin or
        ' the browser default.
        ctrl.Width = New Unit(100.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 237666, 101, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1163() As LiteralControl
        ' Ends the day-count line and asks how long to wait before starting dependent reset tasks.
        ' It leaves the cursor where DelayPasswordResetTasks is appended.
        Dim ctrl As LiteralControl = New LiteralControl(" days(s)" & vbCrLf &
            "                                 <br />                               " & vbCrLf &
            vbCrLf &
            "                                 <br />" & vbCrLf &
            "                                 " & vbCrLf &
            "                                  <strong>After an Active Directory account password is updated, wait for the following time period before starting any associated Password Reset Tasks (Dependencies):</strong>" & vbCrLf &
            "                                 <br />" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 237767, 444, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDelayPasswordResetTasks() As TextBox
        ' Same 100-character, 100-pixel text box as PurgeFailedResetHistory. The fragment after it
        ' labels the value in seconds.
        Dim ctrl As TextBox = New TextBox()
        Me.DelayPasswordResetTasks = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DelayPasswordResetTasks"
        ctrl.MaxLength = 100
        ctrl.Width = New Unit(100.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 238211, 101, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1164() As LiteralControl
        ' Closes the inner div and the Active Directory fieldset, then opens the Miscellaneous
        ' Settings fieldset and inner div. It ends on the question that the APREnabled checklist
        ' answers.
        Dim ctrl As LiteralControl = New LiteralControl(" second(s)" & vbCrLf &
            "                                 <br />                               " & vbCrLf &
            "                           </div>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            vbCrLf &
            "                    <br />" & vbCrLf &
            vbCrLf &
            "                         <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Miscellaneous Settings</legend>" & vbCrLf &
            "                             <div style=""padding: 10px;"">" & vbCrLf &
            "                                 <strong>Select which types of Password Lists are allowed to be configured to perform Password Resets:</strong>" & vbCrLf &
            "                                <br />" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 238312, 606, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1166() As ListItem
        ' Neither this item nor the private one sets Selected, so both boxes start unchecked.
        Dim item As ListItem = New ListItem()
        item.Value = "True"
        item.Text = "Shared Password Lists"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1167() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "False"
        item.Text = "Private Password Lists"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control1165(ByVal items As ListItemCollection)
        ' Shared is added at index 0 and Private at index 1. The item values "True" and "False"
        ' follow this order.
        Dim sharedItem As ListItem = Me.__BuildControl__control1166()
        items.Add(sharedItem)
        Dim privateItem As ListItem = Me.__BuildControl__control1167()
        items.Add(privateItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlAPREnabled() As CheckBoxList
        ' CheckBoxList lets both items be checked at once. SelectedValue returns only the
        ' lowest-index checked value, so finding which list types are checked means reading each
        ' item's Selected.
        Dim ctrl As CheckBoxList = New CheckBoxList()
        Me.APREnabled = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "APREnabled"
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' AutoPostBack submits the form on every check or uncheck, so server-side handling runs on
        ' each click rather than only on a later submit.
        ctrl.AutoPostBack = True
        Me.__BuildControl__control1165(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 238918, 355, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1168() As LiteralControl
        ' Adds spacing after the checklist and asks for the ODAC install path. The ODPNETFolder
        ' box follows.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
            vbCrLf &
            "                                <br />" & vbCrLf &
            "                                    " & vbCrLf &
            "                                 <strong>Path to where you have installed the Oracle Data Access Components (ODAC):</strong>" & vbCrLf &
            "                                 <br />" & vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 239273, 282, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlODPNETFolder() As TextBox
        ' MaxLength 255 and a 300-pixel width leave room for a longer folder path than the
        ' 100-character boxes above.
        Dim ctrl As TextBox = New TextBox()
        Me.ODPNETFolder = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ODPNETFolder"
        ctrl.MaxLength = 255
        ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 239555, 90, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control1169() As LiteralControl
        ' Closes the inner div, the Miscellaneous Settings fieldset and the outer div opened by
        ' __control1154. This ends the tags opened for the password reset content so far.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf &
            "                                 <br />                               " & vbCrLf &
            "                            </div>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                          " & vbCrLf &
            "                            <br />" & vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 239645, 255, True})
        Return ctrl
    End Function

End Class
End Namespace
