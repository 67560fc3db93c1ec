' Builds, control by control, the API-key part of the system settings page: static HTML fragments
' interleaved with "API Key" captions, 300-pixel key text boxes and "Generate New Key" link
' buttons for the password generator, reporting, self destruct and address book, and security
' groups keys. Each builder creates one control, stores server controls in the matching page
' field, applies the page's stylesheet skin, sets its ID and display properties, passes it with
' trace values to __PageInspector_SetTraceData, and returns it. __BuildControlAPIKeyPage is the
' only caller shown. It runs the builders in document order and adds each result to a RadPageView,
' so call order is render order. The literal fragments open tags in one piece and close them in a
' later one, so their markup is only well formed in that sequence.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this builder by default. The literal first
    ''' closes the previous key's cell, row, table and fieldset, then opens the Password Generator
    ''' fieldset, its table and the caption cell. That cell is left open for Label3 and is closed by
    ''' __BuildControl__control238, so these three pieces must stay adjacent and in this order in
    ''' __BuildControlAPIKeyPage.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control237() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    <br /><br />" & vbCrLf &
            "                                    <strong>Warning:</strong> Resetting the API Key will break existing applications using it." & vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "           " & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Password Generator API Key</legend>" & vbCrLf &
            "                             By creating a Password Generator API Key below, you can generate random passwords via the API. A separate API Key is used for this purpose, so the API Key above which allows full access for making changes to password records, does not need to be given out just for the purpose of generating random passwords. <br /><br />" & vbCrLf &
            "                             <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td valign=""top"" style=""height: 35px; width: 65px;"">")
        ' Each builder ends by handing its control and a five-element array to
        ' __PageInspector_SetTraceData. In this file the last element is True for every
        ' LiteralControl and False for every Label, TextBox, LinkButton and the RadPageView.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62655, 1023, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the "API Key" caption for the Password Generator row. The page field Label3 is
    ''' assigned before any property is set, so code-behind that reads Me.Label3 sees the same
    ''' instance that goes into the tree.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel3() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label3 = __ctrl
        ' Applying the page's stylesheet skin before ID and Text are set means these explicit
        ' assignments win over any matching skin values. Setting them first would let the skin
        ' overwrite them.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID becomes part of the control's client and unique IDs. Renaming it changes the
        ' names that postback data and script use to find this element.
        __ctrl.ID = "Label3"
        __ctrl.Text = "API Key"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63678, 65, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the caption cell that control237 opened and opens the value cell. That cell stays
    ''' open through the text box, the spacer literal and the link button, and is closed by
    ''' __BuildControl__control241.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control238() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                </td>" & vbCrLf &
            "                                <td valign=""top"" style=""height: 35px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63743, 112, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the Password Generator key box and stores it in Me.PasswordGeneratorAPIKey. No Text
    ''' is assigned here, so the box renders empty unless other code sets it after the tree is
    ''' built.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordGeneratorAPIKey() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.PasswordGeneratorAPIKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordGeneratorAPIKey"
        ' Unit(300.0R, Pixel) renders as a 300px width. For example, changing 300.0R to 250.0R
        ' gives width:250px. All four key boxes in this file use the same 300-pixel width, which
        ' keeps the rows aligned.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63855, 85, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Emits only a line break and indentation between the key box and its link button. Removing it
    ''' changes whitespace in the output, not layout structure.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control239() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63940, 42, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption text for the Password Generator link button. It is a child literal built and
    ''' attached by __BuildControlGenerateNewPGKeyButton, not added to the page view directly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control240() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("Generate New Key")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64060, 16, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the Password Generator "Generate New Key" link and stores it in
    ''' Me.GenerateNewPGKeyButton. The caption is not set through a property here. Instead the
    ''' literal from __BuildControl__control240 is passed to AddParsedSubObject, the same path that
    ''' markup between a control's tags takes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenerateNewPGKeyButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
        Me.GenerateNewPGKeyButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenerateNewPGKeyButton"
        __ctrl.CssClass = "stLink2"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control240()
        ' The cast to IParserAccessor exposes AddParsedSubObject, which is how parsed inner
        ' content is handed to a control.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63982, 111, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Finishes the Password Generator row with a line break and the reset warning, closes its
    ''' cell, row, table and fieldset, then opens the Reporting fieldset. It leaves that fieldset's
    ''' caption cell open for Label5, which __BuildControl__control242 then closes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control241() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    <br /><br />" & vbCrLf &
            "                                    <strong>Warning:</strong> Resetting the API Key will break existing applications using it." & vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            "                            </fieldset>" & vbCrLf &
            "    " & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Reporting API Key</legend>" & vbCrLf &
            "                             A Reporting API Key is required for the reports on the screen Administration -> Passwordstate Administration -> Reporting to function, and if you would also like to execute any reports from withing your own external scripting environment.<br /><br />" & vbCrLf &
            "                             <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td valign=""top"" style=""height: 35px; width: 65px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64093, 940, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the "API Key" caption for the Reporting row and stores it in Me.Label5. It follows
    ''' the same skin-then-properties order as Label3, so skin values cannot override the text or
    ''' ID.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel5() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label5"
        __ctrl.Text = "API Key"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65033, 65, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the Reporting caption cell and opens the value cell. That cell holds ReportingAPIKey
    ''' and its link until __BuildControl__control245 closes it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control242() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                </td>" & vbCrLf &
            "                                <td valign=""top"" style=""height: 35px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65098, 112, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the Reporting key box and stores it in Me.ReportingAPIKey. As with the other key
    ''' boxes, no Text is assigned here, and the width is fixed at 300 pixels.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlReportingAPIKey() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.ReportingAPIKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ReportingAPIKey"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65210, 77, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace-only literal separating the Reporting key box from its link button.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control243() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65287, 42, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption literal for the Reporting link button. It becomes that button's inner content rather
    ''' than a sibling in the page view.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control244() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("Generate New Key")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65417, 16, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the Reporting "Generate New Key" link and stores it in
    ''' Me.GenerateNewReportingAPIKeyButton. It shares the stLink2 CSS class with the other key
    ''' links, so restyling that class affects all of them together.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenerateNewReportingAPIKeyButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
        Me.GenerateNewReportingAPIKeyButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenerateNewReportingAPIKeyButton"
        __ctrl.CssClass = "stLink2"
        ' The caption is built here, inside the button builder, so __BuildControl__control244 must
        ' not also be added to the page view; doing so would render the text twice.
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control244()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65329, 121, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Ends the Reporting row with its warning, closes its cell, row, table and fieldset, then
    ''' opens the Self Destruct and Address Book fieldset with its description. It leaves the
    ''' caption cell open for Label9.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control245() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    <br /><br />" & vbCrLf &
            "                                    <strong>Warning:</strong> Resetting the API Key will break existing applications using it. Clearing this key will prevent the reporting screen from functioning." & vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            "                       </fieldset>" & vbCrLf &
            vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Self Destruct and Address Book API Key</legend>" & vbCrLf &
            "                             This API Key can be used to manage records within the Address Book (Global contacts only), and for sending Self Destruct Messages which are not related to password records i.e. free-form Self Destruct Messages. You must use the Password List API Key, or System Wide API Key, when sending Self Destruct Messages for a password record.<br /><br />" & vbCrLf &
            "                             <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td valign=""top"" style=""height: 35px; width: 65px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65450, 1117, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the "API Key" caption for the Self Destruct and Address Book row and stores it in
    ''' Me.Label9.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel9() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label9 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label9"
        __ctrl.Text = "API Key"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66567, 65, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the Self Destruct caption cell and opens the value cell that holds SelfDestructAPIKey
    ''' and GenerateSelfDestructAPIKey.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control246() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                </td>" & vbCrLf &
            "                                <td valign=""top"" style=""height: 35px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66632, 112, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the Self Destruct and Address Book key box and stores it in Me.SelfDestructAPIKey.
    ''' The box is 300 pixels wide, and no initial text is assigned here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelfDestructAPIKey() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.SelfDestructAPIKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SelfDestructAPIKey"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66744, 80, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace-only literal between the Self Destruct key box and its link.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control247() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66824, 42, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption literal for the Self Destruct link button, attached as that button's child.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control248() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("Generate New Key")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66948, 16, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the Self Destruct "Generate New Key" link and stores it in
    ''' Me.GenerateSelfDestructAPIKey. Its ID is GenerateSelfDestructAPIKey and contains no "Button"
    ''' suffix, unlike the password generator and reporting links, so searches by suffix will miss
    ''' it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenerateSelfDestructAPIKey() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
        Me.GenerateSelfDestructAPIKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenerateSelfDestructAPIKey"
        __ctrl.CssClass = "stLink2"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control248()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66866, 115, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Ends the Self Destruct row with its warning, closes that fieldset, then opens the Security
    ''' Groups fieldset and its caption cell for Label10.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control249() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    <br /><br />" & vbCrLf &
            "                                    <strong>Warning:</strong> Resetting the API Key will break existing applications using it. Clearing this key will prevent the reporting screen from functioning." & vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            "                       </fieldset>" & vbCrLf &
            vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Security Groups API Key</legend>" & vbCrLf &
            "                             This API Key can be used to manage Active Directory Security Groups via the Passwordstate API.<br /><br />" & vbCrLf &
            "                             <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                            <tr>" & vbCrLf &
            "                                <td valign=""top"" style=""height: 35px; width: 65px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66981, 863, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the "API Key" caption for the Security Groups row and stores it in Me.Label10.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel10() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.Label10 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label10"
        __ctrl.Text = "API Key"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67844, 66, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the Security Groups caption cell and opens the value cell for SecurityGroupsAPIKey
    ''' and its link.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control250() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                </td>" & vbCrLf &
            "                                <td valign=""top"" style=""height: 35px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67910, 112, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the Security Groups key box and stores it in Me.SecurityGroupsAPIKey. It has the
    ''' same 300-pixel width and no initial text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSecurityGroupsAPIKey() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.SecurityGroupsAPIKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SecurityGroupsAPIKey"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 68022, 82, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace-only literal between the Security Groups key box and its link.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control251() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 68104, 42, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Caption literal for the Security Groups link button, attached as that button's child.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control252() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("Generate New Key")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 68229, 16, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the Security Groups "Generate New Key" link and stores it in
    ''' Me.GenerateSecurityGroupAPIKey. Its ID uses the singular "SecurityGroup", while the text box
    ''' uses "SecurityGroupsAPIKey"; code looking either up must use the exact spelling.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenerateSecurityGroupAPIKey() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
        Me.GenerateSecurityGroupAPIKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenerateSecurityGroupAPIKey"
        __ctrl.CssClass = "stLink2"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control252()
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 68146, 116, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closing fragment for the tab. It adds the last warning, closes the Security Groups cell,
    ''' row, table and fieldset, adds a break, and closes the div that wraps the tab's content. It
    ''' must be the final child added to APIKeyPage so that every tag opened earlier in the tab is
    ''' closed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control253() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    <br /><br />" & vbCrLf &
            "                                    <strong>Warning:</strong> Resetting the API Key will break existing applications using it. Clearing this key will prevent the reporting screen from functioning." & vbCrLf &
            "                                </td>" & vbCrLf &
            "                            </tr>" & vbCrLf &
            "                        </table>" & vbCrLf &
            "                       </fieldset>" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 68262, 470, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Assembles the API key tab as a RadPageView stored in Me.APIKeyPage. The view is skinned and
    ''' given its ID before any child is added. Then 49 children, __ctrl1 to __ctrl49, are built and
    ''' appended one at a time in rendering order, with literals alternating with server controls.
    ''' Each builder runs once here; a second call would create another instance and repoint its
    ''' page field at it. Reordering pairs would break the markup, because the literals carry
    ''' unbalanced opening and closing tags.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAPIKeyPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.APIKeyPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "APIKeyPage"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control208()
        ' One IParserAccessor reference to the page view serves for every child, so all 49 go
        ' through the same AddParsedSubObject call on APIKeyPage.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        ' The first children are settings chosen with radio lists: AllowPreventAuditing,
        ' ShowAPIToggleAdmins and AnonAPIAllowed. Each one is preceded by a literal that supplies
        ' its surrounding markup.
        Dim __ctrl2 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlAllowPreventAuditing()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control212()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlShowAPIToggleAdmins()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control216()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlAnonAPIAllowed()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control220()
        __parser.AddParsedSubObject(__ctrl7)
        ' The primary key row uses the same six-part pattern as the sections built in this file:
        ' caption label, cell-switching literal, key text box, spacer literal, generate link, and
        ' a closing literal that also opens the next section.
        Dim __ctrl8 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel2()
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control221()
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlAPIKey()
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control222()
        __parser.AddParsedSubObject(__ctrl11)
        Dim __ctrl12 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlGenerateNewKeyButton()
        __parser.AddParsedSubObject(__ctrl12)
        Dim __ctrl13 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control224()
        __parser.AddParsedSubObject(__ctrl13)
        ' PreventAPIKeyQS, the Img1 image button and WinAPIAllowed sit between the primary key row
        ' and the hosts key row, each separated by its own literal.
        Dim __ctrl14 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlPreventAPIKeyQS()
        __parser.AddParsedSubObject(__ctrl14)
        Dim __ctrl15 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control228()
        __parser.AddParsedSubObject(__ctrl15)
        Dim __ctrl16 As Global.System.Web.UI.WebControls.ImageButton = Me.__BuildControlImg1()
        __parser.AddParsedSubObject(__ctrl16)
        Dim __ctrl17 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control229()
        __parser.AddParsedSubObject(__ctrl17)
        Dim __ctrl18 As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlWinAPIAllowed()
        __parser.AddParsedSubObject(__ctrl18)
        Dim __ctrl19 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control233()
        __parser.AddParsedSubObject(__ctrl19)
        ' The hosts key row repeats the six-part pattern with Label1, HostsAPIKey and
        ' GenerateNewHostsKeyButton. Its closing literal is control237, which also opens the
        ' Password Generator section.
        Dim __ctrl20 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel1()
        __parser.AddParsedSubObject(__ctrl20)
        Dim __ctrl21 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control234()
        __parser.AddParsedSubObject(__ctrl21)
        Dim __ctrl22 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlHostsAPIKey()
        __parser.AddParsedSubObject(__ctrl22)
        Dim __ctrl23 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control235()
        __parser.AddParsedSubObject(__ctrl23)
        Dim __ctrl24 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlGenerateNewHostsKeyButton()
        __parser.AddParsedSubObject(__ctrl24)
        Dim __ctrl25 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control237()
        __parser.AddParsedSubObject(__ctrl25)
        ' From here, each six-child group is built by the builders above. The groups are password
        ' generator (Label3 to control241), reporting (Label5 to control245), self destruct
        ' (Label9 to control249) and security groups (Label10 to control253).
        Dim __ctrl26 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel3()
        __parser.AddParsedSubObject(__ctrl26)
        Dim __ctrl27 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control238()
        __parser.AddParsedSubObject(__ctrl27)
        Dim __ctrl28 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlPasswordGeneratorAPIKey()
        __parser.AddParsedSubObject(__ctrl28)
        Dim __ctrl29 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control239()
        __parser.AddParsedSubObject(__ctrl29)
        Dim __ctrl30 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlGenerateNewPGKeyButton()
        __parser.AddParsedSubObject(__ctrl30)
        Dim __ctrl31 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control241()
        __parser.AddParsedSubObject(__ctrl31)
        Dim __ctrl32 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel5()
        __parser.AddParsedSubObject(__ctrl32)
        Dim __ctrl33 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control242()
        __parser.AddParsedSubObject(__ctrl33)
        Dim __ctrl34 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlReportingAPIKey()
        __parser.AddParsedSubObject(__ctrl34)
        Dim __ctrl35 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control243()
        __parser.AddParsedSubObject(__ctrl35)
        Dim __ctrl36 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlGenerateNewReportingAPIKeyButton()
        __parser.AddParsedSubObject(__ctrl36)
        Dim __ctrl37 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control245()
        __parser.AddParsedSubObject(__ctrl37)
        Dim __ctrl38 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel9()
        __parser.AddParsedSubObject(__ctrl38)
        Dim __ctrl39 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control246()
        __parser.AddParsedSubObject(__ctrl39)
        Dim __ctrl40 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlSelfDestructAPIKey()
        __parser.AddParsedSubObject(__ctrl40)
        Dim __ctrl41 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control247()
        __parser.AddParsedSubObject(__ctrl41)
        Dim __ctrl42 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlGenerateSelfDestructAPIKey()
        __parser.AddParsedSubObject(__ctrl42)
        Dim __ctrl43 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control249()
        __parser.AddParsedSubObject(__ctrl43)
        Dim __ctrl44 As Global.System.Web.UI.WebControls.Label = Me.__BuildControlLabel10()
        __parser.AddParsedSubObject(__ctrl44)
        Dim __ctrl45 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control250()
        __parser.AddParsedSubObject(__ctrl45)
        Dim __ctrl46 As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlSecurityGroupsAPIKey()
        __parser.AddParsedSubObject(__ctrl46)
        Dim __ctrl47 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control251()
        __parser.AddParsedSubObject(__ctrl47)
        Dim __ctrl48 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControlGenerateSecurityGroupAPIKey()
        __parser.AddParsedSubObject(__ctrl48)
        ' control253 is added last because it closes the final fieldset and the tab's wrapping
        ' div. Any new key section must be inserted before it, and the previous section's closing
        ' literal must open the new fieldset.
        Dim __ctrl49 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control253()
        __parser.AddParsedSubObject(__ctrl49)
        ' Trace data for the page view is recorded only after all its children have been added, so
        ' the view is complete when it is handed to __PageInspector_SetTraceData.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56501, 12253, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Literal for the markup that follows the API key tab. It is not one of APIKeyPage's children.
    ''' Its HTML comments mark where the API tab ends and the auditing data tab begins in the
    ''' rendered source.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control254() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                <!-- End of API Tab -->" & vbCrLf &
            vbCrLf &
            "                 <!-- Beginning of Auditing Data Tab -->" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 68754, 119, True})
        Return __ctrl
    End Function

End Class
End Namespace
