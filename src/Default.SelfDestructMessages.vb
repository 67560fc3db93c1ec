' Builds part of the system-settings admin page's server control tree: a Telerik RadPageView
' holding syslog and proxy inputs, and the self-destruct-message section with its instructions,
' download links, Yes/No radio lists, passphrase, URL and encryption-key fields. Each builder
' creates one control, stores it in the matching page field at once, applies the page's stylesheet
' skin, sets its ID and explicit properties, and returns it. Parent builders call child builders
' in markup order and append each result through IParserAccessor.AddParsedSubObject, so the call
' sequence fixes render order. LiteralControl builders carry the static HTML and captions that sit
' between the server controls.
Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default
    
    ''' <summary>
    ''' Build Content Control Tree
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlProxyServerPage() As Global.Telerik.Web.UI.RadPageView
        ' Like every builder in this class, this one is marked DebuggerNonUserCode, so a debugger
        ' running with Just My Code steps over it instead of into it.
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        ' A new RadPageView is made on every call, so running this builder a second time would
        ' point ProxyServerPage at a second instance with its own children.
        __ctrl = New Global.Telerik.Web.UI.RadPageView()
        ' The field is set before any child exists, so the page class can reach the view through
        ' ProxyServerPage as soon as it is created, and the child builders below run after this
        ' assignment.
        Me.ProxyServerPage = __ctrl
        ' The skin is applied first, so any property assigned explicitly afterwards replaces the
        ' value the skin gave it; the same skin-then-properties order is kept in every
        ' server-control builder here.
        Me.ProxyServerPage.ApplyStyleSheetSkin(Me.Page)
        ' The ID is the key for FindControl and for the unique ID that posted values and view
        ' state are matched by, so changing it here would stop them being restored to this view on
        ' postback.
        __ctrl.ID = "ProxyServerPage"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        ' The view receives 25 children in all, alternating 13 literals with 12 server controls,
        ' starting and ending with a literal.
        __ctrl1 = Me.__BuildControl__control1171
        ' Every System.Web.UI.Control implements IParserAccessor, so this cast succeeds; the one
        ' reference is reused for all 25 appends below.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' Append order is render order: this literal comes out first inside the view, before the
        ' syslog server box.
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.TextBox
        ' Server controls follow in this sequence: syslog server, port and date-format boxes, the
        ' format ImageButton, the date-example label, the UDP radio list, an image, the proxy
        ' server, user name and password boxes, the visibility ImageButton and the
        ' forwarded-address box.
        __ctrl2 = Me.__BuildControlSyslogServer
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control1172
        ' The literal between two server controls supplies the HTML around them, so reordering
        ' these appends without their literals would move inputs out of their surrounding markup.
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Global.System.Web.UI.WebControls.TextBox
        __ctrl4 = Me.__BuildControlSyslogServerPort
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control1173
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Global.System.Web.UI.WebControls.TextBox
        __ctrl6 = Me.__BuildControlSyslogDateFormat
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control1174
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As Global.System.Web.UI.WebControls.ImageButton
        ' The ImageButton is appended right after the date-format box and before the example
        ' label, keeping those three together in the rendered tab.
        __ctrl8 = Me.__BuildControlSyslogFormatButton
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control1175
        __parser.AddParsedSubObject(__ctrl9)
        Dim __ctrl10 As Global.System.Web.UI.WebControls.Label
        __ctrl10 = Me.__BuildControlSysLogDateExample
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As Global.System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control1176
        __parser.AddParsedSubObject(__ctrl11)
        Dim __ctrl12 As Global.System.Web.UI.WebControls.RadioButtonList
        ' The UDP choice is a RadioButtonList rather than a text box, so its posted value can only
        ' be one of its list items' values.
        __ctrl12 = Me.__BuildControlSyslogUDP
        __parser.AddParsedSubObject(__ctrl12)
        Dim __ctrl13 As Global.System.Web.UI.LiteralControl
        __ctrl13 = Me.__BuildControl__control1180
        __parser.AddParsedSubObject(__ctrl13)
        Dim __ctrl14 As Global.System.Web.UI.WebControls.Image
        __ctrl14 = Me.__BuildControlImage17
        __parser.AddParsedSubObject(__ctrl14)
        Dim __ctrl15 As Global.System.Web.UI.LiteralControl
        __ctrl15 = Me.__BuildControl__control1181
        __parser.AddParsedSubObject(__ctrl15)
        Dim __ctrl16 As Global.System.Web.UI.WebControls.TextBox
        ' The proxy fields start here, after the syslog group and its image, and run through user
        ' name and password to the forwarded-address box.
        __ctrl16 = Me.__BuildControlProxyServer
        __parser.AddParsedSubObject(__ctrl16)
        Dim __ctrl17 As Global.System.Web.UI.LiteralControl
        __ctrl17 = Me.__BuildControl__control1182
        __parser.AddParsedSubObject(__ctrl17)
        Dim __ctrl18 As Global.System.Web.UI.WebControls.TextBox
        __ctrl18 = Me.__BuildControlProxyUserName
        __parser.AddParsedSubObject(__ctrl18)
        Dim __ctrl19 As Global.System.Web.UI.LiteralControl
        __ctrl19 = Me.__BuildControl__control1183
        __parser.AddParsedSubObject(__ctrl19)
        Dim __ctrl20 As Global.System.Web.UI.WebControls.TextBox
        __ctrl20 = Me.__BuildControlProxyPassword
        __parser.AddParsedSubObject(__ctrl20)
        Dim __ctrl21 As Global.System.Web.UI.LiteralControl
        __ctrl21 = Me.__BuildControl__control1184
        __parser.AddParsedSubObject(__ctrl21)
        Dim __ctrl22 As Global.System.Web.UI.WebControls.ImageButton
        ' The visibility ImageButton is appended right after the ProxyPassword box, so the two
        ' render next to each other.
        __ctrl22 = Me.__BuildControlVisibilityButton
        __parser.AddParsedSubObject(__ctrl22)
        Dim __ctrl23 As Global.System.Web.UI.LiteralControl
        __ctrl23 = Me.__BuildControl__control1185
        __parser.AddParsedSubObject(__ctrl23)
        Dim __ctrl24 As Global.System.Web.UI.WebControls.TextBox
        __ctrl24 = Me.__BuildControlXForwardedAddresses
        __parser.AddParsedSubObject(__ctrl24)
        Dim __ctrl25 As Global.System.Web.UI.LiteralControl
        __ctrl25 = Me.__BuildControl__control1186
        ' The last child is a literal, so the view's markup ends with static text after the
        ' forwarded-address box.
        __parser.AddParsedSubObject(__ctrl25)
        ' The finished view, with every child attached, is handed to __PageInspector_SetTraceData;
        ' server-control builders pass False as the last element, while literal builders pass
        ' True.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 240068, 9332, False})
        ' The caller receives the view fully populated; nothing is added to it after this return.
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1187() As Global.System.Web.UI.LiteralControl
        ' Holds only line breaks, indentation and two HTML comments marking the end of the proxy
        ' tab's markup and the start of the self-destruct tab's; the browser shows none of it.
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        ' ChrW(13) & ChrW(10) is a carriage return plus line feed, rebuilding the markup's line
        ' breaks inside one string; the leading empty string adds nothing.
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- End of Proxy Server Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!" &
            "-- Beginning of Self Destruct Messages Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                "
        ' The literal's own trace call passes True as the last element, unlike server-control
        ' builders.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 249400, 152, True})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1188() As Global.System.Web.UI.LiteralControl
        ' Opens a padded div and the installation-instructions fieldset with its legend and
        ' explanatory paragraphs; the fieldset is closed only by the literal from
        ' __BuildControl__control1192, so whatever is appended between these two literals renders
        ' inside it.
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        ' Doubled quotes inside the VB string become single quote characters in the HTML, so
        ' style=""padding: 10px;"" is sent as style="padding: 10px;".
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        Please specify settings below as" &
            " appropriate for the Self Destruct Message Site." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         <fieldset" &
            " style=""height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <legend class=""title"">Self Destruct Site Installation Instruc" &
            "tions</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            By default, you do not need to install the Self Destruct Message s" &
            "ite, as it is accessible as part of an ""embedded"" URL within your main Passwordstate" &
            " web site i.e. with /selfdestruct appended to the end of your URL." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br /><br /" &
            ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            If you would however like to install this site separately," &
            " in your DMZ as an example, you can use the buttons below for this - all data from" &
            " the Passwordstate web site is pushed to the Self Destruct site, and the Self Dest" &
            "ruct site does not need access back to Passwordstate." &
            "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <img src=""/images/red-info-16.png"" /" &
            ">Note: If you are also using the High Availbility module of Passwordstate, then it" &
            " is important you install the Self Destruct Message site separately, otherwise use" &
            "rs may be presented with a screen which says the ""message could not be found.""" &
            "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             "
        ' Length and position data are passed with True, as for every literal in this class.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 249614, 1407, True})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1189() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        ' Plain caption with no markup; once appended to SelfDestructManualButton it becomes that
        ' link's Text instead of a child control.
        __ctrl.Text = "Self Destruct Install Guide"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 251178, 27, True})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Build Content Control Tree
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSelfDestructManualButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        ' The page field refers to this LinkButton before it is configured, so code reading
        ' SelfDestructManualButton sees the same object that is rendered.
        Me.SelfDestructManualButton = __ctrl
        Me.SelfDestructManualButton.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "SelfDestructManualButton"
        ' stLink2 is written as the class attribute of the rendered anchor, the same class used by
        ' the other link buttons in this section.
        __ctrl.CssClass = "stLink2"
        ' With CausesValidation off, clicking does not run the page's validators, so the postback
        ' proceeds even when other fields on the settings page fail validation.
        __ctrl.CausesValidation = false
        ' The browser runs this script from the anchor's onclick before following the postback
        ' link; because it is not written as return ..., the function's result cannot cancel that
        ' postback.
        __ctrl.OnClientClick = "DownloadSelfDestructInstructions();"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        ' The caption literal is built first so it can be handed to the button through the parser
        ' interface.
        __ctrl1 = Me.__BuildControl__control1189
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' LinkButton overrides AddParsedSubObject: with no child controls yet and a LiteralControl
        ' given, it copies the literal's Text into its own Text, so this link ends up with Text
        ' "Self Destruct Install Guide".
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 251021, 201, False})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1190() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        ' Holds a single space, the whitespace the markup had between two inline elements; without
        ' it adjacent content would render touching.
        __ctrl.Text = " "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 251222, 1, True})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1191() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        ' Caption for the installer link; DownloadSelfDestructButton absorbs it as its Text.
        __ctrl.Text = "Download Self Destruct Installer"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 251379, 32, True})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Build Content Control Tree
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlDownloadSelfDestructButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        ' Stored in DownloadSelfDestructButton before the skin and properties are applied,
        ' matching the manual button's order.
        Me.DownloadSelfDestructButton = __ctrl
        Me.DownloadSelfDestructButton.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DownloadSelfDestructButton"
        __ctrl.CssClass = "stLink2"
        __ctrl.CausesValidation = false
        ' Differs from the install-guide link only in this script name and its caption; both skip
        ' validation and share the stLink2 class.
        __ctrl.OnClientClick = "DownloadSelfDestructInstaller();"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control1191
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' As with the install-guide link, this lone literal sets Text to "Download Self Destruct
        ' Installer" rather than becoming a child control.
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 251223, 205, False})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1192() As Global.System.Web.UI.LiteralControl
        ' Closes the instructions fieldset, adds spacing, then opens the Self Destruct Settings
        ' fieldset with its intro sentence and the bold prompt for mandatory passphrase
        ' protection.
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        ' The prompt ends with <br /> and indentation, so the Yes/No list answering it starts on
        ' its own line.
        __ctrl.Text = " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <br /><br />                       " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />                 " &
            "                             " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <fieldset style=""height: 100%;"">              " &
            "        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <legend class=""title"">Self Destruct Settings</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            Please specify the URL fo" &
            "r your Self Destruct Message site, and the encryption key to be used so messages c" &
            "an be read.                    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <strong>Enforce the u" &
            "se of Passphrase protection for every Self Destruct Message sent:</strong><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 251428, 719, True})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1194() As Global.System.Web.UI.WebControls.ListItem
        ' ListItems are not controls, so there is no skin, ID or trace call; only Value and Text
        ' are set.
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ' Value "True" matches Boolean.ToString output, so SelectedValue can be passed to
        ' Boolean.Parse; picking Yes yields SelectedValue "True" and Boolean.Parse returns True.
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1195() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ' Value "False" pairs with the No caption; Boolean.Parse("False") gives False, so the two
        ' items cover both Boolean outcomes.
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control1193(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' Fills the collection it is given instead of creating a list, so the RadioButtonList must
        ' already exist; Yes is added first and takes index 0, No takes index 1.
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control1194
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control1195
        ' ListItemCollection.Add accepts duplicates, so calling this Sub twice on the same
        ' collection would show two Yes/No pairs.
        __ctrl.Add(__ctrl2)
    End Sub
    
    ''' <summary>
    ''' Build Content Control Tree
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSelfDestructForcePassphrase() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        ' The SelfDestructForcePassphrase field is assigned before its items are added, so the
        ' field and the rendered list are the same object throughout.
        Me.SelfDestructForcePassphrase = __ctrl
        Me.SelfDestructForcePassphrase.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "SelfDestructForcePassphrase"
        ' Horizontal layout renders Yes and No side by side in one row instead of stacked.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Items are added after the skin and ID, and none is marked Selected, so SelectedIndex
        ' stays -1 until other code selects one.
        Me.__BuildControl__control1193(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 252147, 308, False})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1196() As Global.System.Web.UI.LiteralControl
        ' Bold prompt for whether users may see passphrases while composing, preceded by a break
        ' and followed by <br /> so its list starts on a new line.
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " &
            "                    <strong>Allow users to see the value of Passphrases when composing Self D" &
            "estruct Messages:</strong><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 252455, 216, True})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1198() As Global.System.Web.UI.WebControls.ListItem
        ' A separate Yes item is built for each list instead of sharing one, because each ListItem
        ' keeps its own Selected flag and sharing would tie two lists' selections together.
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1199() As Global.System.Web.UI.WebControls.ListItem
        ' Same False/No pair as in the first list, again a distinct object for the same reason.
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control1197(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' Same fill as for the first list: Yes at index 0, No at index 1, into the collection
        ' passed in.
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control1198
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control1199
        __ctrl.Add(__ctrl2)
    End Sub
    
    ''' <summary>
    ''' Build Content Control Tree
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSelfDestructSeePhassphrase() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        ' The field and ID keep the spelling SelfDestructSeePhassphrase, so FindControl calls and
        ' any code using this field must use it exactly.
        Me.SelfDestructSeePhassphrase = __ctrl
        Me.SelfDestructSeePhassphrase.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "SelfDestructSeePhassphrase"
        ' Laid out horizontally and filled with its own Yes/No items, like the other two radio
        ' lists.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control1197(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 252671, 307, False})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1200() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        ' Bold prompt for the API setting; the two leading line breaks and the <br /> keep it
        ' visually apart from the previous list.
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " &
            "                    <strong>Allow users to send Self Destruct Messages via the API:</strong><br" &
            " />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 252978, 178, True})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1202() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ' Third independent True/Yes item, this time for the API list.
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1203() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ' Third independent False/No item, for the API list.
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control1201(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' Fills AllowSelfDestructViaAPI's items, Yes first and No second.
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control1202
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control1203
        __ctrl.Add(__ctrl2)
    End Sub
    
    ''' <summary>
    ''' Build Content Control Tree
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlAllowSelfDestructViaAPI() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        ' AllowSelfDestructViaAPI is set before configuration, like the other two radio lists,
        ' whose construction it repeats apart from field, ID and items.
        Me.AllowSelfDestructViaAPI = __ctrl
        Me.AllowSelfDestructViaAPI.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "AllowSelfDestructViaAPI"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' The posted choice can only be "True" or "False", since these are the only item values.
        Me.__BuildControl__control1201(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 253156, 304, False})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1204() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        ' Bold prompt for the permissions link, followed by a blank line; the trailing empty
        ' string adds nothing to the text.
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        " &
            "                <strong>Specify which users are allowed to use the 'Send Self Destruct Message' " &
            "Actions menu item for Password records:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            " &
            ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 253460, 266, True})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Build Content Control Tree
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSendSelfDestructMessagesButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        ' Stored in SendSelfDestructMessagesButton before the skin is applied, in the same order
        ' as the other links.
        Me.SendSelfDestructMessagesButton = __ctrl
        Me.SendSelfDestructMessagesButton.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "SendSelfDestructMessagesButton"
        __ctrl.CssClass = "stLink2"
        ' Unlike the two download links, this LinkButton gets its caption directly through Text,
        ' with no child literal.
        __ctrl.Text = "Send Self Destruct Message Permissions"
        ' No OnClientClick is set, so a click goes straight to the server postback, and with
        ' CausesValidation off the validators do not block it.
        __ctrl.CausesValidation = false
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 253726, 174, False})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1205() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        ' Draws a full-width divider, then opens a table and the first cell of its first row, 25px
        ' high, 140px wide and top-aligned, ready for the default-passphrase caption.
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <div class=""line"" style=""width: 100%;""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                              <table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                  <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td style=""height: 25px; width: 140px; vertical-align: top;"">"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 253900, 331, True})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Build Content Control Tree
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabel6() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label()
        ' Label6 holds a caption and no input; it renders as a span with the text set below.
        Me.Label6 = __ctrl
        Me.Label6.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Label6"
        ' The trailing space in the caption stays in the rendered text.
        __ctrl.Text = "Default Passphrase: "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 254231, 78, False})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1206() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        ' Closes the caption cell and opens the input cell of the same row, also 25px high and
        ' top-aligned.
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td s" &
            "tyle=""height: 25px; vertical-align: top;"">"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 254309, 128, True})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Build Content Control Tree
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSelfDestructDefaultPassphrase() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        ' SelfDestructDefaultPassphrase is assigned before the skin, so the field and the rendered
        ' box match from creation.
        Me.SelfDestructDefaultPassphrase = __ctrl
        Me.SelfDestructDefaultPassphrase.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "SelfDestructDefaultPassphrase"
        ' 460.0! is a Single literal; with UnitType.Pixel the box renders 460px wide, the same
        ' width as the URL and key boxes.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(460.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' No MaxLength or TextMode is set, so this is a single-line input with no length limit in
        ' the browser.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 254437, 89, False})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1207() As Global.System.Web.UI.LiteralControl
        ' Starts with a break under the passphrase box, adds the help sentence, then closes the
        ' row and opens the next row's caption cell, now 120px wide.
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        ' The help text says this passphrase is used when protection is mandatory and the contact
        ' has no passphrase of its own.
        __ctrl.Text = "<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        If Passphrase protection is mandatory, and no Passphr" &
            "ase is associated with the contact you are sending a message to, then this Passph" &
            "rase will be used to protect the message.<br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                " &
            "</tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                              <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td style=""height: 25px; width: 120px; vertical" &
            "-align: top;"">"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 254526, 452, True})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Build Content Control Tree
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabel7() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label()
        ' Label7 captions the separate-site URL box; like Label6 it holds no input.
        Me.Label7 = __ctrl
        Me.Label7.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Label7"
        __ctrl.Text = "Separate Site URL: "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 254978, 77, False})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1208() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        ' Same cell close-and-open markup as after Label6, keeping the URL box in the row's second
        ' cell.
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td s" &
            "tyle=""height: 25px; vertical-align: top;"">"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 255055, 128, True})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Build Content Control Tree
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSelfDestructURL() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        ' SelfDestructURL is stored and skinned before its width and length limit are set, so
        ' those explicit values take precedence over the skin.
        Me.SelfDestructURL = __ctrl
        Me.SelfDestructURL.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "SelfDestructURL"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(460.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxLength 100 is rendered as the input's maxlength attribute, so the browser stops
        ' typing at 100 characters; the TextBox itself does not trim longer values that arrive in
        ' a post.
        __ctrl.MaxLength = 100
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 255183, 91, False})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1209() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        ' Adds the hint that a URL is needed only for a separately installed site, then closes the
        ' row and opens a third row whose caption cell is 35px high instead of 25px.
        __ctrl.Text = "<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        You only need to specify a URL here" &
            " if you have installed the Self Destruct Message web site separate from your main" &
            " Passwordstate install.<br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                " &
            "</tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td style=""height:" &
            " 35px; width: 120px; vertical-align: top;"">"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 255274, 418, True})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Build Content Control Tree
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlLabel8() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label()
        ' Label8 is the caption for the encryption-key row.
        Me.Label8 = __ctrl
        Me.Label8.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Label8"
        __ctrl.Text = "Encryption Key: "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 255692, 74, False})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1210() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        ' Follows the caption with a star in a span of class requiredField, then closes the cell
        ' and opens a 35px-high input cell; the star is markup only and sets nothing on the text
        ' box.
        __ctrl.Text = "<span class=""requiredField"">*</span>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    " &
            "</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td style=""height: 35px; vert" &
            "ical-align: top;"">"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 255766, 164, True})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Build Content Control Tree
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSelfDestructEncryptionKey() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        ' SelfDestructEncryptionKey is assigned and skinned first, then given an ID and a 460px
        ' width.
        Me.SelfDestructEncryptionKey = __ctrl
        Me.SelfDestructEncryptionKey.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "SelfDestructEncryptionKey"
        ' Same 460px width as the passphrase and URL boxes, so the three inputs line up in the
        ' table's second column.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(460.0!, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 255930, 85, False})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1211() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        ' A single space of text separating two adjacent inline elements in this row.
        __ctrl.Text = " "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 256015, 1, True})
        Return __ctrl
    End Function
    
    '''<summary>
    '''Build Content Control Tree
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control1212() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl()
        ' Caption for the key-generation link; appended to that LinkButton it becomes its Text.
        __ctrl.Text = "Generate New Key"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 256129, 16, True})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Build Content Control Tree
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlGenerateNewSelfDestructKeyButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        ' GenerateNewSelfDestructKeyButton is stored before configuration, like every server
        ' control built in this class.
        Me.GenerateNewSelfDestructKeyButton = __ctrl
        Me.GenerateNewSelfDestructKeyButton.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "GenerateNewSelfDestructKeyButton"
        __ctrl.CssClass = "stLink2"
        ' No OnClientClick is set, so a click posts straight back, and page validators do not run
        ' for it.
        __ctrl.CausesValidation = false
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control1212
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' The lone literal is absorbed as Text, giving the link the caption "Generate New Key" and
        ' no child controls.
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 256016, 146, False})
        Return __ctrl
    End Function
    
End Class
End Namespace
