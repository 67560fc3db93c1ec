' Builds the email-server section of a system settings admin page. It holds a skinned RadComboBox
' with three entries, a table of text boxes and Yes/No radio lists for host, port, sender address,
' mailbox use and TLS, a div of mailbox account fields, and a link that starts a client-side email
' test. Each control builder creates its control, stores it in the matching page field, applies
' the stylesheet skin, sets properties and returns it. Fixed HTML comes from LiteralControl
' instances that open or close table cells, so literals and inputs must reach their parent in
' strict alternation to give well-formed markup.
Option Strict On
Option Explicit On

Imports System.Web.UI

Namespace ASP
    Partial Public Class admin_systemsettings_default_aspx
        Inherits Global.admin_systemsettings_default

        ''' <summary>
        ''' Builds one entry for the ExportPasswordsAlert combo. When this entry is chosen, its
        ''' Value "1" is the string posted back, distinct from the "PL" of the next entry.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control588() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            ' The skin is applied before any property is set, so the Text, ImageUrl and Value
            ' assigned below win over anything the stylesheet theme supplies.
            item.ApplyStyleSheetSkin(Me)
            item.Text = "All Security Administrators"
            item.ImageUrl = "~/images/black-thumbs-up-16.png"
            item.Value = "1"
            ' The trailing False appears for server controls; every literal builder passes True in
            ' that slot instead.
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 144298, 115, False})
            Return item
        End Function

        ''' <summary>
        ''' Builds the "PL" entry; the leading ~ in ImageUrl resolves against the application root
        ''' when rendered.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control589() As Telerik.Web.UI.RadComboBoxItem
            Dim item As New Telerik.Web.UI.RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Password Lists"
            item.ImageUrl = "~/images/black-password-lists-16.png"
            item.Value = "PL"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 144443, 108, False})
            Return item
        End Function

        ''' <summary>
        ''' Fills the combo's items in a fixed order: the entry from __BuildControl__control587
        ''' first, then "1", then "PL". Any code that selects by index depends on this order.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control586(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
            Dim firstItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control587()
            __ctrl.Add(firstItem)
            Dim secondItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control588()
            __ctrl.Add(secondItem)
            Dim thirdItem As Telerik.Web.UI.RadComboBoxItem = __BuildControl__control589()
            __ctrl.Add(thirdItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlExportPasswordsAlert() As Telerik.Web.UI.RadComboBox
            Dim combo As New Telerik.Web.UI.RadComboBox()
            ' The field is assigned before configuration, so the page field and the returned
            ' control are one object throughout.
            ExportPasswordsAlert = combo
            combo.ApplyStyleSheetSkin(Me)
            combo.ID = "ExportPasswordsAlert"
            ' Skin "Metro" is set after ApplyStyleSheetSkin, so it stands whatever the theme's
            ' stylesheet skin says for this control type.
            combo.Skin = "Metro"
            combo.Width = New WebControls.Unit(225.0R, WebControls.UnitType.Pixel)
            ' IAttributeAccessor writes a raw style attribute that renders exactly as given,
            ' rather than going through the control's Style properties.
            CType(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 10px;")
            ' Items are added once Skin and Width are set, while the combo is not yet attached to
            ' any parent.
            __BuildControl__control586(combo.Items)
            Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 143981, 676, False})
            Return combo
        End Function

        ''' <summary>
        ''' First literal of the settings table. It emits spacing and the heading, opens table
        ''' style1 and the host name row, then stops inside an open td. The next control in the
        ''' parent therefore renders in that value cell.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control590() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf &
                "                    <br /><br /><br />" & vbCrLf &
                "                                            " & vbCrLf &
                "                    <strong>Use the following settings to send emails from within Passwordstate:</strong>" & vbCrLf &
                "                    <br />" & vbCrLf &
                "                    <table class=""style1"">" & vbCrLf &
                "                         <tr>" & vbCrLf &
                "                             <td class=""style12"">" & vbCrLf &
                "                                 Email Server Host Name</td>" & vbCrLf &
                "                             <td class=""style3"">" & vbCrLf &
                "                                 :</td>" & vbCrLf &
                "                             <td>" & vbCrLf &
                "                                 ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 144657, 572, True})
            Return literal
        End Function

        ''' <summary>
        ''' Host name text box. MaxLength 100 becomes a maxlength attribute that only the browser
        ''' enforces; the control itself does not trim longer posted text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlEmailServer() As WebControls.TextBox
            Dim textBox As New WebControls.TextBox()
            EmailServer = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "EmailServer"
            textBox.MaxLength = 100
            textBox.Width = New WebControls.Unit(170.0R, WebControls.UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 145229, 89, False})
            Return textBox
        End Function

        ''' <summary>
        ''' Closes the host name cell and row, then opens the port row and leaves its value cell
        ''' open. Each row literal after it follows the same close-then-open pattern.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control591() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                             </td>" & vbCrLf &
                "                         </tr>" & vbCrLf &
                "                         <tr>" & vbCrLf &
                "                             <td class=""style12"">" & vbCrLf &
                "                                 Email Server Port Number</td>" & vbCrLf &
                "                             <td class=""style3"">" & vbCrLf &
                "                                 :</td>" & vbCrLf &
                "                             <td>" & vbCrLf &
                "                                 ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 145318, 375, True})
            Return literal
        End Function

        ''' <summary>
        ''' Port text box with the same 100-character limit and 170 px width as the host box;
        ''' nothing here restricts input to digits.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPortNumber() As WebControls.TextBox
            Dim textBox As New WebControls.TextBox()
            PortNumber = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "PortNumber"
            textBox.MaxLength = 100
            textBox.Width = New WebControls.Unit(170.0R, WebControls.UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 145693, 88, False})
            Return textBox
        End Function

        ''' <summary>
        ''' Closes the port cell and opens the sender address row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control592() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                             </td>" & vbCrLf &
                "                         </tr>" & vbCrLf &
                "                         <tr>" & vbCrLf &
                "                             <td class=""style12"">" & vbCrLf &
                "                                 Send From Email Address</td>" & vbCrLf &
                "                             <td class=""style3"">" & vbCrLf &
                "                                 :</td>" & vbCrLf &
                "                             <td>" & vbCrLf &
                "                                 ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 145781, 374, True})
            Return literal
        End Function

        ''' <summary>
        ''' Sender address box, sized and limited like the host and port boxes.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlMB_SMTPAddress() As WebControls.TextBox
            Dim textBox As New WebControls.TextBox()
            MB_SMTPAddress = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "MB_SMTPAddress"
            textBox.MaxLength = 100
            textBox.Width = New WebControls.Unit(170.0R, WebControls.UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 146155, 92, False})
            Return textBox
        End Function

        ''' <summary>
        ''' Opens the "Use Mailbox to Send" row, whose open value cell is where the mailbox radio
        ''' list belongs.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control593() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                             </td>" & vbCrLf &
                "                         </tr>" & vbCrLf &
                "                         <tr>" & vbCrLf &
                "                             <td class=""style12"">" & vbCrLf &
                "                                 Use Mailbox to Send</td>" & vbCrLf &
                "                             <td class=""style3"">" & vbCrLf &
                "                                 :</td>" & vbCrLf &
                "                             <td>" & vbCrLf &
                "                                 ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 146247, 370, True})
            Return literal
        End Function

        ''' <summary>
        ''' "Yes" item; its Value is the text "True", spelled so Boolean.Parse accepts it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control595() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        ''' <summary>
        ''' "No" item, pre-selected, so a fresh page shows No until other page code sets a different
        ''' selection.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control596() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            item.Selected = True
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        ''' <summary>
        ''' Adds Yes before No, so index 0 is Yes and index 1 is No.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control594(ByVal __ctrl As WebControls.ListItemCollection)
            Dim yesItem As WebControls.ListItem = __BuildControl__control595()
            __ctrl.Add(yesItem)
            Dim noItem As WebControls.ListItem = __BuildControl__control596()
            __ctrl.Add(noItem)
        End Sub

        ''' <summary>
        ''' Mailbox radio list. The onclick attribute goes on the list's outer element, so a click
        ''' on either option or its label runs showHideAccountSettings() in the browser.
        ''' AutoPostBack is left at its default, so the click causes no postback by itself.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUseMailboxtoSend() As WebControls.RadioButtonList
            Dim radioList As New WebControls.RadioButtonList()
            UseMailboxtoSend = radioList
            radioList.ApplyStyleSheetSkin(Me)
            radioList.ID = "UseMailboxtoSend"
            CType(radioList, IAttributeAccessor).SetAttribute("onclick", "showHideAccountSettings();")
            ' Horizontal layout places Yes and No side by side in one row.
            radioList.RepeatDirection = WebControls.RepeatDirection.Horizontal
            __BuildControl__control594(radioList.Items)
            Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 146617, 365, False})
            Return radioList
        End Function

        ''' <summary>
        ''' Closes the mailbox cell and opens the TLS row; its differently indented tr renders the
        ''' same as the others.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control597() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                             </td>" & vbCrLf &
                "                         </tr>" & vbCrLf &
                "                        <tr>" & vbCrLf &
                "                             <td class=""style12"">" & vbCrLf &
                "                                 Send Mail via TLS</td>" & vbCrLf &
                "                             <td class=""style3"">" & vbCrLf &
                "                                 :</td>" & vbCrLf &
                "                             <td>" & vbCrLf &
                "                                 ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 146982, 367, True})
            Return literal
        End Function

        ''' <summary>
        ''' TLS "Yes", with the same "True"/"False" value strings as the mailbox list.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control599() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        ''' <summary>
        ''' TLS "No", selected by default like its mailbox counterpart.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control600() As WebControls.ListItem
            Dim item As New WebControls.ListItem()
            item.Selected = True
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        ''' <summary>
        ''' Same Yes-then-No order as the mailbox list, so the indexes match between the two lists.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control598(ByVal __ctrl As WebControls.ListItemCollection)
            Dim yesItem As WebControls.ListItem = __BuildControl__control599()
            __ctrl.Add(yesItem)
            Dim noItem As WebControls.ListItem = __BuildControl__control600()
            __ctrl.Add(noItem)
        End Sub

        ''' <summary>
        ''' TLS radio list; unlike UseMailboxtoSend, it carries no onclick script.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlMailTLS() As WebControls.RadioButtonList
            Dim radioList As New WebControls.RadioButtonList()
            MailTLS = radioList
            radioList.ApplyStyleSheetSkin(Me)
            radioList.ID = "MailTLS"
            radioList.RepeatDirection = WebControls.RepeatDirection.Horizontal
            __BuildControl__control598(radioList.Items)
            Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 147349, 319, False})
            Return radioList
        End Function

        ''' <summary>
        ''' Closes the TLS cell, its row and the settings table; anything after this sits outside
        ''' the table.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control601() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                             </td>" & vbCrLf &
                "                         </tr>" & vbCrLf &
                "                     </table>" & vbCrLf &
                vbCrLf &
                "                     ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 147668, 124, True})
            Return literal
        End Function

        ''' <summary>
        ''' Leading line break inside the MailboxSettings div, before the red info icon.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control602() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                         <br />" & vbCrLf &
                "                         ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 147878, 60, True})
            Return literal
        End Function

        ''' <summary>
        ''' Info icon; AbsBottom lines its bottom up with the bottom of the text line, so it sits
        ''' level with the note that follows.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlImage9() As WebControls.Image
            Dim img As New WebControls.Image()
            Image9 = img
            img.ApplyStyleSheetSkin(Me)
            img.ID = "Image9"
            img.ImageUrl = "~/images/red-info-16.png"
            img.ImageAlign = WebControls.ImageAlign.AbsBottom
            Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 147938, 99, False})
            Return img
        End Function

        ''' <summary>
        ''' The note text comes first, with &amp;nbsp; keeping a gap after the icon. It then opens a
        ''' second, top-aligned table and leaves the user name value cell open.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control603() As LiteralControl
            Dim literal As New LiteralControl("&nbsp;Note: If you have the account below stored in a Password List and the account is configured for Password Resets, then the password below will also be updated once the reset occurs." & vbCrLf &
                "                         <br /><br />" & vbCrLf &
                "                        <table class=""style1"" style=""vertical-align: top;"">" & vbCrLf &
                "                            <tr>" & vbCrLf &
                "                                <td class=""style12"">" & vbCrLf &
                "                                    User Name</td>" & vbCrLf &
                "                                <td class=""style3"">" & vbCrLf &
                "                                    :</td>" & vbCrLf &
                "                                <td>" & vbCrLf &
                "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 148037, 615, True})
            Return literal
        End Function

        ''' <summary>
        ''' User name box with a 50-character limit, half the 100 used in the server table.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlUserName() As WebControls.TextBox
            Dim textBox As New WebControls.TextBox()
            UserName = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "UserName"
            textBox.MaxLength = 50
            textBox.Width = New WebControls.Unit(170.0R, WebControls.UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 148652, 85, False})
            Return textBox
        End Function

        ''' <summary>
        ''' Closes the user name cell and opens the password row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control604() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                                </td>" & vbCrLf &
                "                            </tr>" & vbCrLf &
                "                            <tr>" & vbCrLf &
                "                                <td class=""style12"">" & vbCrLf &
                "                                    Password</td>" & vbCrLf &
                "                                <td class=""style3"">" & vbCrLf &
                "                                    :</td>" & vbCrLf &
                "                                <td>" & vbCrLf &
                "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 148737, 386, True})
            Return literal
        End Function

        ''' <summary>
        ''' Password box. Password mode renders an input of type password and does not write the
        ''' entered text back into the page on postback, so a redisplayed form shows the field
        ''' empty. No MaxLength is set, so the browser applies no length cap.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlPassword() As WebControls.TextBox
            Dim textBox As New WebControls.TextBox()
            Password = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "Password"
            textBox.TextMode = WebControls.TextBoxMode.Password
            textBox.AutoCompleteType = WebControls.AutoCompleteType.Disabled
            ' AutoCompleteType.Disabled is set together with a raw autocomplete="off" attribute,
            ' which reaches the markup exactly as written.
            CType(textBox, IAttributeAccessor).SetAttribute("autocomplete", "off")
            textBox.Width = New WebControls.Unit(170.0R, WebControls.UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 149123, 137, False})
            Return textBox
        End Function

        ''' <summary>
        ''' Closes the password cell and opens the domain row; its label td sits on one line but
        ''' renders the same.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control605() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                                </td>" & vbCrLf &
                "                            </tr>" & vbCrLf &
                "                            <tr>" & vbCrLf &
                "                                <td class=""style12"">Domain Name</td>" & vbCrLf &
                "                                <td class=""style3"">" & vbCrLf &
                "                                    :</td>" & vbCrLf &
                "                                <td>" & vbCrLf &
                "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 149260, 351, True})
            Return literal
        End Function

        ''' <summary>
        ''' Domain name box, with the same 50-character limit as the user name.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlDomainName() As WebControls.TextBox
            Dim textBox As New WebControls.TextBox()
            DomainName = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "DomainName"
            textBox.MaxLength = 50
            textBox.Width = New WebControls.Unit(170.0R, WebControls.UnitType.Pixel)
            Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 149611, 87, False})
            Return textBox
        End Function

        ''' <summary>
        ''' Closes the last cell and the second table, so the MailboxSettings div can end right
        ''' after this literal.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control606() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                                </td>" & vbCrLf &
                "                            </tr>" & vbCrLf &
                "                        </table>" & vbCrLf &
                "                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 149698, 130, True})
            Return literal
        End Function

        ''' <summary>
        ''' Wraps the account fields in a server-side div. Children go in through IParserAccessor in
        ''' the exact order the markup needs: line break, icon, note and table opener, then each
        ''' input between the literals that open and close its cell. Reordering these calls would
        ''' put inputs in the wrong cells or leave table tags unbalanced.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlMailboxSettings() As HtmlControls.HtmlGenericControl
            Dim div As New HtmlControls.HtmlGenericControl("div")
            MailboxSettings = div
            div.ID = "MailboxSettings"
            ' The inline display: block means the account fields first render visible, even though
            ' both radio lists default to No.
            CType(div, IAttributeAccessor).SetAttribute("style", "display: block; vertical-align: top;")
            Dim leadingLiteral As LiteralControl = __BuildControl__control602()
            ' The cast uses the same child-adding entry point that markup parsing uses, rather
            ' than Controls.Add.
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(leadingLiteral)
            parser.AddParsedSubObject(__BuildControlImage9())
            parser.AddParsedSubObject(__BuildControl__control603())
            parser.AddParsedSubObject(__BuildControlUserName())
            parser.AddParsedSubObject(__BuildControl__control604())
            parser.AddParsedSubObject(__BuildControlPassword())
            parser.AddParsedSubObject(__BuildControl__control605())
            parser.AddParsedSubObject(__BuildControlDomainName())
            parser.AddParsedSubObject(__BuildControl__control606())
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 147792, 2042, False})
            Return div
        End Function

        ''' <summary>
        ''' Opens a 370 px right-aligned div that is to hold the test link.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control607() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                    <br />" & vbCrLf &
                "                    <div style=""width: 370px; text-align: right;"">" & vbCrLf &
                "                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 149834, 122, True})
            Return literal
        End Function

        ''' <summary>
        ''' Caption text for the TestButton link.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control608() As LiteralControl
            Dim literal As New LiteralControl("Test Email")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 150066, 10, True})
            Return literal
        End Function

        ''' <summary>
        ''' Test link. OnClientClick runs TestEmailSettings('Start') in the browser before the
        ''' postback. The expression does not return false, so it does not by itself cancel the
        ''' link's postback.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTestButton() As WebControls.LinkButton
            Dim button As New WebControls.LinkButton()
            TestButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "TestButton"
            button.CssClass = "stLink2"
            button.OnClientClick = "TestEmailSettings('Start');"
            Dim caption As LiteralControl = __BuildControl__control608()
            Dim parser As IParserAccessor = button
            ' The caption is added as a parsed child through IParserAccessor, not assigned to the
            ' Text property.
            parser.AddParsedSubObject(caption)
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 149956, 137, False})
            Return button
        End Function

        ''' <summary>
        ''' Closes the right-aligned div from __BuildControl__control607 and one further enclosing
        ''' div, ending this section's markup.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control609() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf &
                "                    </div>" & vbCrLf &
                "                    </div>" & vbCrLf &
                "                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 150093, 74, True})
            Return literal
        End Function
    End Class
End Namespace
