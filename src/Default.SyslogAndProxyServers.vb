' Assembles part of a settings page's control tree: one method builds the password-reset tab from
' its child builders, and the rest produce the markup and inputs for the syslog server, proxy
' server and X-Forwarded-For sections. Each Function creates one new control and returns it
' without attaching it to any parent, so the caller decides placement and order. The
' LiteralControl builders hold raw HTML that is often left half open, ending inside a table cell
' or a bold tag, so the control built by the next function must be added right after it for rows,
' fieldsets and divs to close correctly. Input builders also store their control in the page field
' of the same name, which is how other page code reaches posted values, and then pass it to
' __PageInspector_SetTraceData before returning. The protocol RadioButtonList hands its Items
' collection to a Sub that appends two ListItems in a fixed order.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    '''<summary>
    '''__BuildControlPasswordResetPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPasswordResetPage() As Global.Telerik.Web.UI.RadPageView
        ' The page view stays in a local while its children are attached, and only the finished
        ' view is returned; nothing here adds it to a multi-page or tab strip.
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView

        ' A new RadPageView is created on every call, so calling this method twice would leave the
        ' PasswordResetPage field pointing at the second instance.
        __ctrl = New Global.Telerik.Web.UI.RadPageView

        ' The field is assigned before any property is set or any child is built, so
        ' PasswordResetPage already refers to this view while the nested builders run and stays
        ' set after the method returns.
        Me.PasswordResetPage = __ctrl

        ' The stylesheet skin is applied before the ID and other explicit settings, so values
        ' assigned afterwards take precedence over any matching values from the skin.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' FindControl and rendered client IDs use this ID, so renaming it affects any code or
        ' script that looks the view up by name.
        __ctrl.ID = "PasswordResetPage"

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl

        ' Each call builds a fresh literal; the parenthesis-free call syntax is ordinary Visual
        ' Basic for invoking a parameterless function.
        __ctrl1 = Me.__BuildControl__control1154

        ' Children go in through IParserAccessor.AddParsedSubObject, the same path the page parser
        ' uses for declared content, which appends each child to the view's Controls collection;
        ' the order of these calls is the order the children render in.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.RadioButtonList

        ' The radio list sits between two literals, and the text on each side of it renders in
        ' that order, so moving this call moves the list relative to that surrounding markup.
        __ctrl2 = Me.__BuildControlValidateADPasswordsInSync

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl

        __ctrl3 = Me.__BuildControl__control1158

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.RadioButtonList

        ' From here on the calls keep the same alternation of one literal, one input control; the
        ' next input is AllowADActions, another RadioButtonList.
        __ctrl4 = Me.__BuildControlAllowADActions

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl

        __ctrl5 = Me.__BuildControl__control1162

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.WebControls.TextBox

        ' PurgeFailedResetHistory and DelayPasswordResetTasks are plain text boxes; any conversion
        ' of their text into a number is left to whatever code reads those fields.
        __ctrl6 = Me.__BuildControlPurgeFailedResetHistory

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl

        __ctrl7 = Me.__BuildControl__control1163

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.System.Web.UI.WebControls.TextBox

        __ctrl8 = Me.__BuildControlDelayPasswordResetTasks

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl

        __ctrl9 = Me.__BuildControl__control1164

        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.System.Web.UI.WebControls.CheckBoxList

        ' APREnabled is a CheckBoxList, so unlike the radio lists above it can post back several
        ' selected items at once.
        __ctrl10 = Me.__BuildControlAPREnabled

        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As Global.System.Web.UI.LiteralControl

        __ctrl11 = Me.__BuildControl__control1168

        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As Global.System.Web.UI.WebControls.TextBox

        __ctrl12 = Me.__BuildControlODPNETFolder

        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As Global.System.Web.UI.LiteralControl

        ' __control1169 is the last child added, so whatever markup it holds renders after every
        ' input on this tab.
        __ctrl13 = Me.__BuildControl__control1169

        __parser.AddParsedSubObject(__ctrl13)



        ' The view is passed to __PageInspector_SetTraceData with a fixed set of values; across
        ' this file the final Boolean is False for every non-literal control and True for every
        ' LiteralControl builder.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 235496, 4426, False})
        ' The caller receives the fully populated view, with all thirteen children already in
        ' place.
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control1170 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1170() As Global.System.Web.UI.LiteralControl
        ' The syslog and proxy builders below are not called from __BuildControlPasswordResetPage,
        ' whose last child is __control1169, so this literal sits outside that page view.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' ChrW(13) & ChrW(10) is a carriage return and line feed, so each joined segment begins a
        ' new line in the page source; the only content is two HTML comments marking the end of
        ' one tab and the start of the next, which show in the source but render nothing.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- End of Password Reset Options Tab -->" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- Beginning of Proxy & Syslog Servers Tab -->" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")


        ' The True flag marks this as a literal; the other values are passed exactly as written.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 239922, 146, True})
        ' Like every builder here, this one returns the control without adding it anywhere, so the
        ' caller must insert it in sequence.
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control1171 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1171() As Global.System.Web.UI.LiteralControl
        ' This fragment opens an outer padding div that stays open through the syslog, proxy and
        ' X-Forwarded-For sections until __control1186 closes it.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The fragment opens the Syslog Server Details fieldset, an inner div and a table, writes
        ' the first row's label cell and a 15px spacer cell, then leaves a third td open; the
        ' SyslogServer text box must come next, because __control1172 begins with the matching
        ' </td>. Every row in this table repeats the 120px label and 15px spacer widths at a 25px
        ' height so the columns line up.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div style=""padding: 10px;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         <fieldset style=""height: 100%;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <legend class=""title"">Syslog Server Details</legend>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <div style=""padding: 10px;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        If you would like to send all Audit log details to a Syslog server, please specify a Host Name and Port number below:<br />" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        (Note: Specifying a syslog server for the first time will send all audit records to your syslog server)<br /><br />" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <table border=""0"" cellpadding=""0"" cellspacing=""0"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         <tr>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td style=""width: 120px; height: 25px; vertical-align: top;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                Syslog Server :" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </td>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td style=""width: 15px; height: 25px; vertical-align: top;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </td>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td style=""height: 25px; vertical-align: top;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 240125, 1092, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlSyslogServer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSyslogServer() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        ' A fresh TextBox is created per call; the field assignment below is how page code later
        ' reads the entered host name.
        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.SyslogServer = __ctrl

        ' The skin is applied first here too, so the MaxLength and Width set below take precedence
        ' over any skin values.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SyslogServer"
        ' MaxLength is rendered as the input's maxlength attribute, which limits typing in the
        ' browser; the server does not truncate a longer posted value on its own.
        __ctrl.MaxLength = 100
        ' A Unit of 170 with UnitType.Pixel renders as width:170px, matching the other single-line
        ' boxes in these sections so they form one even column.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)


        ' This call and the return are the same closing steps every input builder here performs.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 241217, 90, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control1172 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1172() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' This fragment closes the host name cell and row, then opens the Port Number row and
        ' leaves its value cell open for SyslogServerPort.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </td>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </tr>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <tr>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td style=""width: 120px; height: 25px; vertical-align: top;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                Port Number:" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </td>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td style=""width: 15px; height: 25px; vertical-align: top;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </td>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td style=""height: 25px; vertical-align: top;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 241307, 504, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlSyslogServerPort control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSyslogServerPort() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        ' SyslogServerPort is the field page code reads for the port, and it holds text, not a
        ' number.
        Me.SyslogServerPort = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SyslogServerPort"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The text 514 is set each time the tree is built, so it is what an unfilled form shows;
        ' on postback the posted text replaces it, and any later assignment does too. Nothing here
        ' limits it to digits.
        __ctrl.Text = "514"


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 241811, 97, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control1173 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1173() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The port cell and row close, and the Date Formatting row opens with "</tr><tr>" on one
        ' line; its value cell stays open for three items that follow in turn: the format text
        ' box, the refresh button and the example label.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </td>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </tr><tr>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td style=""width: 120px; height: 25px; vertical-align: top;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                Date Formatting:" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </td>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td style=""width: 15px; height: 25px; vertical-align: top;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </td>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td style=""height: 25px; vertical-align: top;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 241908, 482, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlSyslogDateFormat control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSyslogDateFormat() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        ' SyslogDateFormat holds a free-text format string; nothing in this builder checks its
        ' contents.
        Me.SyslogDateFormat = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SyslogDateFormat"
        ' This box allows 50 characters, half the 100 used by the host, port and proxy boxes.
        __ctrl.MaxLength = 50
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 242390, 93, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control1174 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1174() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' A non-breaking space plus a normal space keeps a visible gap between the format box and
        ' the refresh button on the same line.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp; " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 242483, 41, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlSyslogFormatButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSyslogFormatButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        ' An ImageButton renders as an image input that submits the form when clicked, so its
        ' click reaches the server as a postback.
        __ctrl = New Global.System.Web.UI.WebControls.ImageButton

        Me.SyslogFormatButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SyslogFormatButton"
        ' The ~ prefix is resolved against the application root when the URL is rendered, so the
        ' icon path works wherever the page sits in the site.
        __ctrl.ImageUrl = "~/images/black-sync-16.png"
        ' NotSet writes no align attribute, leaving vertical placement to the inline style set
        ' below.
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.NotSet
        __ctrl.ToolTip = "Click to refresh date format example"
        ' With CausesValidation False, the page's validators are not run for this postback, so the
        ' button still works while other fields on the page would fail validation.
        __ctrl.CausesValidation = False
        ' SetAttribute through IAttributeAccessor writes the style attribute exactly as given into
        ' the rendered tag; the -2px bottom margin shifts the icon's vertical position beside the
        ' text box.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-bottom: -2px")


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 242524, 216, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control1175 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1175() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The line break puts the date example on its own line under the format box, and the
        ' fragment ends by opening a strong tag that __control1176 closes, so the label between
        ' them renders bold.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <strong>")


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 242740, 88, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlSysLogDateExample control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSysLogDateExample() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        ' A Label renders as a span, so its text appears inline inside the surrounding bold tag.
        __ctrl = New Global.System.Web.UI.WebControls.Label

        ' The field is what page code uses to write the example text.
        Me.SysLogDateExample = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        ' No Text is assigned here, so the bold line under the format box stays empty until
        ' something sets SysLogDateExample.Text.
        __ctrl.ID = "SysLogDateExample"


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 242828, 61, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control1176 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1176() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The fragment closes the strong tag, the date cell and its row, then opens the Protocol
        ' row; the second segment keeps "</tr>" and "<tr>" on one source line with spaces between
        ' them, which does not affect layout. Its value cell stays open for the SyslogUDP radio
        ' list.
        __ctrl = New Global.System.Web.UI.LiteralControl("</strong> " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </td>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </tr>                        <tr>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td style=""width: 120px; height: 25px; vertical-align: top;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                Protocol:" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </td>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td style=""width: 15px; height: 25px; vertical-align: top;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </td>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <td style=""height: 25px; vertical-align: top;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 242889, 509, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The ListItem builders carry no summary comment and do not call __PageInspector_SetTraceData;
    ''' list items are entries in a list's Items collection, not controls in the page tree.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1178() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        ' The UDP choice posts the string "True", so SelectedValue reads "True" for UDP and
        ' "False" for TCP; for example, picking TCP and passing SelectedValue to Boolean.Parse
        ' gives False.
        __ctrl.Value = "True"
        ' Text is the label shown next to the radio button, separate from the Value that is posted
        ' back.
        __ctrl.Text = "UDP"

        Return __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1179() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem
        ' This item is the complement of the UDP item, so exactly one of the two values comes back
        ' when a choice has been made.
        __ctrl.Value = "False"
        __ctrl.Text = "TCP"

        Return __ctrl

    End Function

    ''' <summary>
    ''' The Sub fills the list's own Items collection in place instead of returning a new one, so it
    ''' must be given the target list's Items.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control1177(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem

        ' UDP is added first and ends up at index 0, with TCP at index 1; code that selects by
        ' index depends on this order.
        __ctrl1 = Me.__BuildControl__control1178

        __ctrl.Add(__ctrl1)


        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem

        __ctrl2 = Me.__BuildControl__control1179

        ' Neither item sets Selected, so this step does not check either radio button; any initial
        ' choice has to be applied to SyslogUDP later.
        __ctrl.Add(__ctrl2)

    End Sub

    '''<summary>
    '''__BuildControlSyslogUDP control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSyslogUDP() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        ' The field lets page code read or set SelectedValue, which carries the "True" or "False"
        ' strings from the items.
        Me.SyslogUDP = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SyslogUDP"
        ' Horizontal layout renders UDP and TCP side by side in one row inside the Protocol cell.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' The inline style is written verbatim and moves the rendered list 8px to the left within
        ' its cell.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: -8px;")

        ' Items are filled only after the ID and style are set; the list is then handed to
        ' __PageInspector_SetTraceData and returned with both entries in place.
        Me.__BuildControl__control1177(__ctrl.Items)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 243398, 330, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control1180 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1180() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' This fragment closes the Protocol cell and row, the syslog table, the inner div and the
        ' Syslog fieldset, then opens the Proxy Server Details fieldset and its padding div. The
        ' text says the proxy details are used when checking for new builds, and the fragment ends
        ' just where the Image17 icon goes.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </td>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </tr>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </table>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </div>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             </fieldset>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         <fieldset style=""height: 100%;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <legend class=""title"">Proxy Server Details</legend>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <div style=""padding: 10px;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                  If your organisation uses a proxy server to access the Internet, please specify the details below (used for checking for new builds of Passwordstate):" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <br /><br />" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    ")


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 243728, 649, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlImage17 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage17() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        ' Image17 is stored in a field like the inputs, though it carries no value; it is an
        ' information icon placed before the note text.
        Me.Image17 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image17"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        ' AbsBottom lines the 16px icon's bottom up with the lowest point of the text line it
        ' shares with the note.
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 244377, 100, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control1181 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1181() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The leading non-breaking space separates the icon from the note about password
        ' synchronization. After two line breaks the fragment opens the proxy table, writes the
        ' Proxy Server label and spacer cells, and leaves the value cell open for ProxyServer.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;Note: If you have the account below stored in a Password List which also allows " & _
                                          "synchronizing of passwords into Active Directory or local Windows Servers, then the" & _
                                          " password below will also be updated when a synchronization occurs." & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <br /><br />" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <table border=""0"" cellpadding=""0"" cellspacing=""0"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <tr>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <td style=""width: 120px; height: 25px; vertical-align: top;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Proxy Server :" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </td>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <td style=""width: 15px; height: 25px; vertical-align: top;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </td>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <td style=""height: 25px; vertical-align: top;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 244477, 910, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlProxyServer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlProxyServer() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        ' ProxyServer receives host and port together as one string, following the hint placed
        ' after it.
        Me.ProxyServer = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ProxyServer"
        ' As with the syslog host, the 100-character limit is applied only in the browser through
        ' the maxlength attribute.
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 245387, 89, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control1182 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1182() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The hint renders in the same cell, to the right of the box; doubled quotes in the Visual
        ' Basic string output as single quote characters. Under that hint, a proxy named proxy on
        ' port 8080 is entered as proxy:8080. Nothing in this builder splits or checks the value.
        ' The fragment then opens the User Name row and leaves its value cell open.
        __ctrl = New Global.System.Web.UI.LiteralControl(" Format is ""ServerName:PortNumber""" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </td>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </tr>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <tr>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <td style=""width: 120px; height: 25px; vertical-align: top;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            User Name :" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </td>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <td style=""width: 15px; height: 25px; vertical-align: top;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </td>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <td style=""height: 25px; vertical-align: top;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 245476, 657, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlProxyUserName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlProxyUserName() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        ' ProxyUserName is an ordinary visible text box; only the password box below is masked.
        Me.ProxyUserName = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ProxyUserName"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 246133, 91, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control1183 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1183() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The hint that credentials are optional sits beside the user name box; the fragment then
        ' opens the Password row and leaves its value cell open for ProxyPassword.
        __ctrl = New Global.System.Web.UI.LiteralControl(" Only specify UserName & " & _
                                          "Password if you need to authenticate" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </td>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </tr>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <tr>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <td style=""width: 120px; height: 25px; vertical-align: top;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Password :" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </td>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <td style=""width: 15px; height: 25px; vertical-align: top;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </td>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <td style=""height: 25px; vertical-align: top;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 246224, 683, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlProxyPassword control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlProxyPassword() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        ' ProxyPassword is the field page code reads the proxy password from.
        Me.ProxyPassword = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ProxyPassword"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Password mode renders an input of type password, and ASP.NET does not write a password
        ' box's Text back into the rendered page, so after any postback the box comes back empty
        ' even if it was filled before. Save logic that reads this field must allow for an empty
        ' value.
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        ' AutoCompleteType.Disabled and the explicit autocomplete="off" attribute below both ask
        ' the browser not to offer stored entries for this box; the attribute is written verbatim
        ' through IAttributeAccessor.
        __ctrl.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 246907, 158, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control1184 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1184() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' This literal is only a line break and indentation, placed between the password box and
        ' the visibility button in the same cell.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 247065, 46, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlVisibilityButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlVisibilityButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        __ctrl = New Global.System.Web.UI.WebControls.ImageButton

        ' VisibilityButton is kept in a field so page code can handle its click and change its
        ' state.
        Me.VisibilityButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "VisibilityButton"
        __ctrl.ImageUrl = "~/images/zoomin.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        __ctrl.ToolTip = "Click to toggle password visibility"
        ' A positive tabindex puts an element ahead of every element without one in the browser's
        ' tab order, with positive values visited in ascending order, so 101 moves this button
        ' ahead of any unnumbered field on the page.
        __ctrl.TabIndex = 101
        ' Validation is skipped on this button's postback, so toggling works even if other fields
        ' on the page would fail their validators.
        __ctrl.CausesValidation = False


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 247111, 196, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control1185 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1185() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' The fragment closes the Password cell and row, the proxy table, its div and the Proxy
        ' fieldset, then opens the X-Forwarded-For Support fieldset with its explanation. The
        ' sample ranges in the text show the accepted entry shapes: wildcard octets, a start-end
        ' span, or a single address, one per line. It ends by opening a top-aligned 35px cell for
        ' the address box.
        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </td>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </tr>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </table>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </div>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                       </fieldset>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <fieldset style=""height: 100%;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <legend class=""title"">X-Forwarded-For Support</legend>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <div style=""padding: 10px;"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 When Passwordstate adds auditing data to the database, it records the IP Address of the client who initiated an action which triggered the audit event." & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 <br /><br />" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 Passwordstate supports the ""X-Forwarded-For (XFF) HTTP header field"" for identifying the originating IP address of a client. If you use" & _
                                          " any form of Load Balancing, Firewalls or Proxy Server caching, you can configure the IP Address(es) of these " & _
                                          "trusted devices so the correct IP Address of the client is reported, instead of the IP Address of the Load Bal" & _
                                          "ancer/Proxy." & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 <br /><br />" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 <strong>Note 1:</strong> You" & _
                                          " can specify ranges in the format of 192.168.1.*, 192.168.*.*, 192.*.*.*, 192.168.1.1-192.168.2.254, or you can" & _
                                          " specify individual IP Addresses such as 192.168.1.50<br />" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 <strong>Note 2:</strong> Specify one IP Address or range per line<br /><br />" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 <table cellpadding=""0"" cellspacing=""0"">" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <tr>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <td valign=""top"" style=""height: 35px;"">")


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 247307, 1643, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlXForwardedAddresses control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlXForwardedAddresses() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox

        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        ' XForwardedAddresses holds the whole list as one block of text, one address or range per
        ' line as the instructions ask.
        Me.XForwardedAddresses = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "XForwardedAddresses"
        ' At 1050px this box is far wider than the 170px inputs above, giving long ranges such as
        ' a start-end span room on a single line.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(1050, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' MultiLine renders a textarea, and neither a MaxLength nor any per-line check is applied
        ' here, so the box accepts whatever text is posted.
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        ' Seven visible rows sets the textarea's height; longer lists scroll within it.
        __ctrl.Rows = 7


        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 248950, 112, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control1186 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control1186() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' This fragment closes the address cell, row and table, the inner div and the
        ' X-Forwarded-For fieldset, and then the outer padding div opened by __control1171. If a
        ' section is added or removed, the closing tags in __control1180, __control1185 and this
        ' fragment have to be moved with it so the nesting stays balanced.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </td>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </tr>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </table>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 " & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </div>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </fieldset>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </div>" & _
                                          Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")


        ' The fragment ends in a line break and indentation, so the markup that follows starts on
        ' a new source line at the same depth.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 249062, 316, True})
        Return __ctrl
    End Function

End Class
End Namespace
