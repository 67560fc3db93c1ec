' Builds part of the system-settings page's control tree: the end of the authentication options
' tab and the start of the branding tab. Each named builder creates one control, assigns it to the
' page field of the same name, applies the page's stylesheet skin, sets its ID and properties, and
' returns it. Container builders call their child builders in display order and append each result
' through IParserAccessor.AddParsedSubObject. Literal controls hold the static HTML between the
' input controls, so the order of calls decides both the rendered markup and how its tags nest.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Debugger attribute makes the debugger step over this builder as non-user code; the same
    ''' holds for every builder below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control464() As Global.System.Web.UI.LiteralControl
        ' Static markup that closes the authentication tab: it ends the last div, the fieldset and
        ' the tab's outer div that earlier literals opened, so it must be the final child of the
        ' authentication page view.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <br />                   " & vbCrLf & vbCrLf & "                        </div>" & vbCrLf & vbCrLf & "                    </fieldset>" & vbCrLf & "                        " & vbCrLf & "                    </div>" & vbCrLf & "                ")
        ' Passes the literal, Nothing, two numbers and True to the page-inspector trace helper; in
        ' this file the flag is True for literal controls and False for the other controls.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 117518, 196, True})
        Return literal
    End Function

    ''' <summary>
    ''' Assembles the authentication options page view by alternating literal markup with setting
    ''' controls, appending each one as it is built.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationPage() As Global.Telerik.Web.UI.RadPageView
        ' The page view is the container for every authentication setting built below.
        Dim pageView As New Global.Telerik.Web.UI.RadPageView()
        ' Assigning the page field before children are added lets page code reach this same
        ' instance through AuthenticationPage.
        AuthenticationPage = pageView
        ' The skin is applied before the ID and other properties are set, so values set afterwards
        ' here replace values from the page's stylesheet theme.
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "AuthenticationPage"
        Dim literal302 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control302()
        ' Children go in through the parser interface, which appends them in the order of the
        ' calls below; that order is the order on screen.
        Dim parser As Global.System.Web.UI.IParserAccessor = pageView
        ' Each literal carries the markup that opens the label and layout around the next control,
        ' so a literal and the control after it belong together when moving or adding a setting.
        parser.AddParsedSubObject(literal302)
        ' Combo box for the authentication option comes first, ahead of every other setting on the
        ' tab.
        Dim authenticationOptionControl As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlAuthenticationOption()
        parser.AddParsedSubObject(authenticationOptionControl)
        Dim literal328 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control328()
        parser.AddParsedSubObject(literal328)
        ' Radio lists for the login and user ID behaviour follow, each preceded by its own literal
        ' of label markup.
        Dim autoPopManualUserIDControl As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlAutoPopManualUserID()
        parser.AddParsedSubObject(autoPopManualUserIDControl)
        Dim literal332 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control332()
        parser.AddParsedSubObject(literal332)
        Dim showDomainsLoginScreensControl As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlShowDomainsLoginScreens()
        parser.AddParsedSubObject(showDomainsLoginScreensControl)
        Dim literal336 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control336()
        parser.AddParsedSubObject(literal336)
        Dim twoStepADAuthenticationControl As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlTwoStepADAuthentication()
        parser.AddParsedSubObject(twoStepADAuthenticationControl)
        Dim literal340 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control340()
        parser.AddParsedSubObject(literal340)
        Dim authDisableADUserIDControl As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlAuthDisableADUserID()
        parser.AddParsedSubObject(authDisableADUserIDControl)
        Dim literal344 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control344()
        parser.AddParsedSubObject(literal344)
        ' Password reset, secret visibility and password strength controls sit in the middle of
        ' the general options section.
        Dim disableFormsPasswordResetsControl As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlDisableFormsPasswordResets()
        parser.AddParsedSubObject(disableFormsPasswordResetsControl)
        Dim literal348 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control348()
        parser.AddParsedSubObject(literal348)
        Dim hide2FASecretsControl As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlHide2FASecrets()
        parser.AddParsedSubObject(hide2FASecretsControl)
        Dim literal352 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control352()
        parser.AddParsedSubObject(literal352)
        Dim passwordStrengthComboBoxControl As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlPasswordStrengthComboBox()
        parser.AddParsedSubObject(passwordStrengthComboBoxControl)
        Dim literal353 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control353()
        parser.AddParsedSubObject(literal353)
        ' Text box inputs for the brute-force attempt count and AD login error pause; their
        ' content is read by page code, not checked here.
        Dim bruteForceAttemptsControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlBruteForceAttempts()
        parser.AddParsedSubObject(bruteForceAttemptsControl)
        Dim literal354 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control354()
        parser.AddParsedSubObject(literal354)
        Dim pauseADLoginErrorControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlPauseADLoginError()
        parser.AddParsedSubObject(pauseADLoginErrorControl)
        Dim literal355 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control355()
        parser.AddParsedSubObject(literal355)
        ' Combo box for hiding authentication options on the login screens.
        Dim hideAuthenticationOptionsControl As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlHideAuthenticationOptions()
        parser.AddParsedSubObject(hideAuthenticationOptionsControl)
        Dim literal371 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control371()
        parser.AddParsedSubObject(literal371)
        ' The one-time-password settings group: clock drift, time step, look-ahead window and
        ' digit count, each a plain text box.
        Dim totpMaxClockDriftControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlTOTPMaxClockDrift()
        parser.AddParsedSubObject(totpMaxClockDriftControl)
        Dim literal372 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control372()
        parser.AddParsedSubObject(literal372)
        Dim totpDefaultTimeStepControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlTOTPDefaultTimeStep()
        parser.AddParsedSubObject(totpDefaultTimeStepControl)
        Dim literal373 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control373()
        parser.AddParsedSubObject(literal373)
        Dim hotpLookAheadWindowSizeControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlHOTPLookAheadWindowSize()
        parser.AddParsedSubObject(hotpLookAheadWindowSizeControl)
        Dim literal374 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control374()
        parser.AddParsedSubObject(literal374)
        Dim hotpDefaultOTPDigitsControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlHOTPDefaultOTPDigits()
        parser.AddParsedSubObject(hotpDefaultOTPDigitsControl)
        Dim literal375 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control375()
        parser.AddParsedSubObject(literal375)
        ' API address, client ID and secret key for a hardware token service, followed by an image
        ' button next to the secret field.
        Dim yubicoAPIUrlControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlYubicoAPIUrl()
        parser.AddParsedSubObject(yubicoAPIUrlControl)
        Dim literal376 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control376()
        parser.AddParsedSubObject(literal376)
        Dim yubicoClientIDControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlYubicoClientID()
        parser.AddParsedSubObject(yubicoClientIDControl)
        Dim literal377 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control377()
        parser.AddParsedSubObject(literal377)
        Dim yubicoSecretKeyControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlYubicoSecretKey()
        parser.AddParsedSubObject(yubicoSecretKeyControl)
        Dim literal378 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control378()
        parser.AddParsedSubObject(literal378)
        ' Image button that sits right after the secret key text box; the literals on either side
        ' keep it in the same markup block as that field.
        Dim toggleYubikeySecretButtonControl As Global.System.Web.UI.WebControls.ImageButton = Me.__BuildControlToggleYubikeySecretButton()
        parser.AddParsedSubObject(toggleYubikeySecretButtonControl)
        Dim literal379 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control379()
        parser.AddParsedSubObject(literal379)
        ' SAML settings start here with the NameID radio list and post-authentication combo box.
        Dim samlNameIDControl As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlSAMLNameID()
        parser.AddParsedSubObject(samlNameIDControl)
        Dim literal384 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control384()
        parser.AddParsedSubObject(literal384)
        Dim postSAMLAuthenticationControl As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlPostSAMLAuthentication()
        parser.AddParsedSubObject(postSAMLAuthenticationControl)
        Dim literal397 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control397()
        parser.AddParsedSubObject(literal397)
        ' First SAML set: certificate, certificate type, target URL, issuer URL, audience
        ' restriction and logout URL, in that order.
        Dim samlCertificateControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlSAMLCertificate()
        parser.AddParsedSubObject(samlCertificateControl)
        Dim literal398 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control398()
        parser.AddParsedSubObject(literal398)
        Dim samlCertTypeControl As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlSAMLCertType()
        parser.AddParsedSubObject(samlCertTypeControl)
        Dim literal402 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control402()
        parser.AddParsedSubObject(literal402)
        Dim samlIDPTargetURLControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlSAMLIDPTargetURL()
        parser.AddParsedSubObject(samlIDPTargetURLControl)
        Dim literal403 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control403()
        parser.AddParsedSubObject(literal403)
        Dim samlIDPIssuerURLControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlSAMLIDPIssuerURL()
        parser.AddParsedSubObject(samlIDPIssuerURLControl)
        Dim literal404 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control404()
        parser.AddParsedSubObject(literal404)
        Dim samlAudienceRestrictionControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlSAMLAudienceRestriction()
        parser.AddParsedSubObject(samlAudienceRestrictionControl)
        Dim literal405 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control405()
        parser.AddParsedSubObject(literal405)
        Dim samlLogoutURLControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlSAMLLogoutURL()
        parser.AddParsedSubObject(samlLogoutURLControl)
        Dim literal406 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control406()
        parser.AddParsedSubObject(literal406)
        ' Second SAML set repeats the same six fields in the same order for the HA variant;
        ' keeping that order matches the layout of the first set.
        Dim haSAMLCertificateControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlHASAMLCertificate()
        parser.AddParsedSubObject(haSAMLCertificateControl)
        Dim literal407 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control407()
        parser.AddParsedSubObject(literal407)
        Dim haSAMLCertTypeControl As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlHASAMLCertType()
        parser.AddParsedSubObject(haSAMLCertTypeControl)
        Dim literal411 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control411()
        parser.AddParsedSubObject(literal411)
        Dim haSAMLIDPTargetURLControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlHASAMLIDPTargetURL()
        parser.AddParsedSubObject(haSAMLIDPTargetURLControl)
        Dim literal412 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control412()
        parser.AddParsedSubObject(literal412)
        Dim haSAMLIDPIssuerURLControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlHASAMLIDPIssuerURL()
        parser.AddParsedSubObject(haSAMLIDPIssuerURLControl)
        Dim literal413 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control413()
        parser.AddParsedSubObject(literal413)
        Dim haSAMLAudienceRestrictionControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlHASAMLAudienceRestriction()
        parser.AddParsedSubObject(haSAMLAudienceRestrictionControl)
        Dim literal414 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control414()
        parser.AddParsedSubObject(literal414)
        Dim haSAMLLogoutURLControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlHASAMLLogoutURL()
        parser.AddParsedSubObject(haSAMLLogoutURLControl)
        Dim literal415 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control415()
        parser.AddParsedSubObject(literal415)
        ' Third set repeats the six fields again for mobile SAML settings.
        Dim mobileSAMLCertificateControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlMobileSAMLCertificate()
        parser.AddParsedSubObject(mobileSAMLCertificateControl)
        Dim literal416 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control416()
        parser.AddParsedSubObject(literal416)
        Dim mobileSAMLCertTypeControl As Global.Telerik.Web.UI.RadComboBox = Me.__BuildControlMobileSAMLCertType()
        parser.AddParsedSubObject(mobileSAMLCertTypeControl)
        Dim literal420 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control420()
        parser.AddParsedSubObject(literal420)
        Dim mobileSAMLIDPTargetURLControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlMobileSAMLIDPTargetURL()
        parser.AddParsedSubObject(mobileSAMLIDPTargetURLControl)
        Dim literal421 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control421()
        parser.AddParsedSubObject(literal421)
        Dim mobileSAMLIDPIssuerURLControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlMobileSAMLIDPIssuerURL()
        parser.AddParsedSubObject(mobileSAMLIDPIssuerURLControl)
        Dim literal422 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control422()
        parser.AddParsedSubObject(literal422)
        Dim mobileSAMLAudienceRestrictionControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlMobileSAMLAudienceRestriction()
        parser.AddParsedSubObject(mobileSAMLAudienceRestrictionControl)
        Dim literal423 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control423()
        parser.AddParsedSubObject(literal423)
        Dim mobileSAMLLogoutURLControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlMobileSAMLLogoutURL()
        parser.AddParsedSubObject(mobileSAMLLogoutURLControl)
        Dim literal424 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control424()
        parser.AddParsedSubObject(literal424)
        ' RADIUS settings: server IP, port, secret, retries, send and receive timeouts, TTL and
        ' whether the username is read only.
        Dim radiusServerIPControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlRADIUSServerIP()
        parser.AddParsedSubObject(radiusServerIPControl)
        Dim literal425 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control425()
        parser.AddParsedSubObject(literal425)
        Dim radiusServerPortControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlRADIUSServerPort()
        parser.AddParsedSubObject(radiusServerPortControl)
        Dim literal426 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control426()
        parser.AddParsedSubObject(literal426)
        Dim radiusSecretControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlRADIUSSecret()
        parser.AddParsedSubObject(radiusSecretControl)
        Dim literal427 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control427()
        parser.AddParsedSubObject(literal427)
        Dim radiusRetriesControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlRADIUSRetries()
        parser.AddParsedSubObject(radiusRetriesControl)
        Dim literal428 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control428()
        parser.AddParsedSubObject(literal428)
        Dim radiusSendTimeoutControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlRADIUSSendTimeout()
        parser.AddParsedSubObject(radiusSendTimeoutControl)
        Dim literal429 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control429()
        parser.AddParsedSubObject(literal429)
        Dim radiusReceiveTimeoutControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlRADIUSReceiveTimeout()
        parser.AddParsedSubObject(radiusReceiveTimeoutControl)
        Dim literal430 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control430()
        parser.AddParsedSubObject(literal430)
        Dim radiusTTLControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlRADIUSTTL()
        parser.AddParsedSubObject(radiusTTLControl)
        Dim literal431 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control431()
        parser.AddParsedSubObject(literal431)
        Dim radiusUsernameReadOnlyControl As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlRADIUSUsernameReadOnly()
        parser.AddParsedSubObject(radiusUsernameReadOnlyControl)
        Dim literal435 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control435()
        parser.AddParsedSubObject(literal435)
        ' Settings for another token service: URL, site ID and two username radio lists.
        Dim authAnvilURLControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlAuthAnvilURL()
        parser.AddParsedSubObject(authAnvilURLControl)
        Dim literal436 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control436()
        parser.AddParsedSubObject(literal436)
        Dim authAnvilSiteIDControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlAuthAnvilSiteID()
        parser.AddParsedSubObject(authAnvilSiteIDControl)
        Dim literal437 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control437()
        parser.AddParsedSubObject(literal437)
        Dim authAnvilUsernameAutoPopControl As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlAuthAnvilUsernameAutoPop()
        parser.AddParsedSubObject(authAnvilUsernameAutoPopControl)
        Dim literal441 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control441()
        parser.AddParsedSubObject(literal441)
        Dim authAnvilUsernameReadOnlyControl As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlAuthAnvilUsernameReadOnly()
        parser.AddParsedSubObject(authAnvilUsernameReadOnlyControl)
        Dim literal445 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control445()
        parser.AddParsedSubObject(literal445)
        ' Integration key, secret key with its toggle image button, API host name and a read-only
        ' username radio list.
        Dim duoIntegrationKeyControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlDuoIntegrationKey()
        parser.AddParsedSubObject(duoIntegrationKeyControl)
        Dim literal446 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control446()
        parser.AddParsedSubObject(literal446)
        Dim duoSecretKeyControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlDuoSecretKey()
        parser.AddParsedSubObject(duoSecretKeyControl)
        Dim literal447 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control447()
        parser.AddParsedSubObject(literal447)
        Dim toggleDuoSecretKeyButtonControl As Global.System.Web.UI.WebControls.ImageButton = Me.__BuildControlToggleDuoSecretKeyButton()
        parser.AddParsedSubObject(toggleDuoSecretKeyButtonControl)
        Dim literal448 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control448()
        parser.AddParsedSubObject(literal448)
        Dim duoAPIHostNameControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlDuoAPIHostName()
        parser.AddParsedSubObject(duoAPIHostNameControl)
        Dim literal449 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control449()
        parser.AddParsedSubObject(literal449)
        Dim duoUsernameReadOnlyControl As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlDuoUsernameReadOnly()
        parser.AddParsedSubObject(duoUsernameReadOnlyControl)
        Dim literal453 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control453()
        parser.AddParsedSubObject(literal453)
        ' Two more username radio lists for another token provider.
        Dim safeNetUsernameAutoPopControl As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlSafeNetUsernameAutoPop()
        parser.AddParsedSubObject(safeNetUsernameAutoPopControl)
        Dim literal457 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control457()
        parser.AddParsedSubObject(literal457)
        Dim safeNetUsernameReadOnlyControl As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlSafeNetUsernameReadOnly()
        parser.AddParsedSubObject(safeNetUsernameReadOnlyControl)
        Dim literal461 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control461()
        parser.AddParsedSubObject(literal461)
        ' Temporary PIN code length and expiry, then the minimum PIN length, close the list of
        ' inputs.
        Dim tempPinCodeLengthControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlTempPinCodeLength()
        parser.AddParsedSubObject(tempPinCodeLengthControl)
        Dim literal462 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control462()
        parser.AddParsedSubObject(literal462)
        Dim tempPinCodeExpiresControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlTempPinCodeExpires()
        parser.AddParsedSubObject(tempPinCodeExpiresControl)
        Dim literal463 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control463()
        parser.AddParsedSubObject(literal463)
        Dim scramblePadMinPinLengthControl As Global.System.Web.UI.WebControls.TextBox = Me.__BuildControlScramblePadMinPinLength()
        parser.AddParsedSubObject(scramblePadMinPinLengthControl)
        ' The final literal must stay last, because it closes the tags that the earlier literals
        ' left open.
        Dim literal464 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control464()
        parser.AddParsedSubObject(literal464)
        ' The page view itself is traced only after all of its children have been added.
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 76318, 41418, False})
        Return pageView
    End Function

    ''' <summary>
    ''' Markup between the authentication tab and the branding tab; its text is only HTML comments
    ''' and whitespace, so it adds nothing visible.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control465() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Authentication Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Branding Tab -->" & vbCrLf & "                ")
        ' Traced with the literal flag True, like every other literal here.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 117736, 132, True})
        Return literal
    End Function

    ''' <summary>
    ''' Opens the branding tab: padding div, intro text and the first fieldset, whose legend asks
    ''' who should see the build number.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control466() As Global.System.Web.UI.LiteralControl
        ' The string stops right after the fieldset's heading so that the build-number radio list
        ' can be placed next, inside the open fieldset.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                        You can specify your Custom Logos and Page Titles for your site." & vbCrLf &
            "                        <br /><br />" & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                        <legend class=""title"">Show Passwordstate Build Number</legend>" & vbCrLf & vbCrLf &
            "                           <strong>Show the Build Number at the top of the screen to:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 117922, 524, True})
        Return literal
    End Function

    ''' <summary>
    ''' First choice for the build-number setting: value "True", shown as "All Users".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control468() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        ' Selected here, so this choice is shown as chosen unless page code sets another
        ' selection.
        item.Selected = True
        item.Text = "All Users"
        Return item
    End Function

    ''' <summary>
    ''' Second choice: value "False", shown as "Only Security Administrators"; not selected, so only
    ''' the first item starts selected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control469() As Global.System.Web.UI.WebControls.ListItem
        Dim item As New Global.System.Web.UI.WebControls.ListItem()
        ' The values are the strings "True" and "False"; any code that reads SelectedValue gets
        ' one of these two strings.
        item.Value = "False"
        item.Text = "Only Security Administrators"
        Return item
    End Function

    ''' <summary>
    ''' Fills the list item collection it is given with the two choices, in display order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control467(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        ' "All Users" is added first, so it renders on the left of the horizontal list.
        Dim allUsersItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control468()
        ' List items are added straight to the collection, and neither list item builder calls the
        ' trace helper.
        __ctrl.Add(allUsersItem)
        Dim administratorsItem As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control469()
        __ctrl.Add(administratorsItem)
    End Sub

    ''' <summary>
    ''' Builds the radio list that controls who sees the build number.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowBuilNoToAllUsers() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim radioList As New Global.System.Web.UI.WebControls.RadioButtonList()
        ' Stored in the page field so that page code can read or set the selected value.
        ShowBuilNoToAllUsers = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "ShowBuilNoToAllUsers"
        ' Horizontal layout puts both choices on one line under the heading.
        radioList.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Items are filled through the shared collection helper after layout is set; the list owns
        ' the two items from here on.
        Me.__BuildControl__control467(radioList.Items)
        ' Traced with flag False, as a non-literal control.
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 118446, 353, False})
        Return radioList
    End Function

    ''' <summary>
    ''' Closes the build-number fieldset and opens the title-and-logo fieldset, with a two-column
    ''' table whose first cell ends on the "Page Title Text:" label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control470() As Global.System.Web.UI.LiteralControl
        ' The markup stops inside an open table cell, so the page title text box that follows
        ' renders in that cell next to its label.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <br />" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                        <br />" & vbCrLf & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                        <legend class=""title"">Main Page Title and Logo</legend>" & vbCrLf & vbCrLf &
            "                            <table style=""padding: 0px; border: 0px;"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td style=""vertical-align: top; width: 450px;"">" & vbCrLf &
            "                                         Please specify the main Page Title and Logo for the site.<br /><br />" & vbCrLf &
            "                                         <strong>Page Title Text:</strong> ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 118799, 632, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the page title text box for the site.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPageTitle() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        ' Assigned to the PageTitle field so that page code can load and save the title.
        PageTitle = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "PageTitle"
        ' MaxLength 100 sets the HTML maxlength attribute, which limits typing in the browser;
        ' server code still gets whatever is posted.
        textBox.MaxLength = 100
        ' Unit(300.0, Pixel) makes the box 300 pixels wide.
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 119431, 87, False})
        Return textBox
    End Function

    ''' <summary>
    ''' Closes the title cell, adds a 25-pixel spacer cell, and opens the third cell with the
    ''' padding text and the "Label Bottom Padding:" label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control471() As Global.System.Web.UI.LiteralControl
        ' Like the earlier literal, this one ends inside an open cell so that the padding text box
        ' lands beside its label.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf &
            "                                    <td style=""vertical-align: top; width: 25px;"">&nbsp;</td>" & vbCrLf &
            "                                    <td style=""vertical-align: top;"">" & vbCrLf &
            "                                        Provide the following bottom padding for any notification labels positioned to the right of the logo.<br /><br />" & vbCrLf &
            "                                        <strong>Label Bottom Padding:</strong> ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 119518, 445, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the text box for label bottom padding, with the same size limits as the page title
    ''' box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHeaderColumnPadding() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        ' Stored in the HeaderColumnPadding field; the value is plain text, and no numeric format
        ' is enforced here.
        HeaderColumnPadding = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HeaderColumnPadding"
        ' MaxLength 100 again limits only the browser input.
        textBox.MaxLength = 100
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 119963, 97, False})
        Return textBox
    End Function

    ''' <summary>
    ''' Closes the third cell, the row and the table, then adds line breaks before the logo heading.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control472() As Global.System.Web.UI.LiteralControl
        ' Every tag opened by the title-and-logo table literals is closed here except the
        ' fieldset, which stays open for the logo controls.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            "                           " & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120060, 221, True})
        Return literal
    End Function

    ''' <summary>
    ''' The heading text for the logo section, held as a child of the title label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control473() As Global.System.Web.UI.LiteralControl
        ' Plain "Title Logo" text, with no surrounding markup.
        Dim literal As New Global.System.Web.UI.LiteralControl("Title Logo")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120340, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the label that heads the logo section.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTitleLabel() As Global.System.Web.UI.WebControls.Label
        Dim labelControl As New Global.System.Web.UI.WebControls.Label()
        ' Assigned to the TitleLabel field before content is added, so page code can change the
        ' heading.
        TitleLabel = labelControl
        labelControl.ApplyStyleSheetSkin(Me)
        labelControl.ID = "TitleLabel"
        ' Uses the same "title" CSS class as the fieldset legends, so it looks like them.
        labelControl.CssClass = "title"
        ' The heading text comes from the child literal rather than from the Text property set in
        ' code.
        Dim literal473 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control473()
        ' The label takes the literal through its parser interface, so the label shows "Title
        ' Logo".
        Dim parser As Global.System.Web.UI.IParserAccessor = labelControl
        parser.AddParsedSubObject(literal473)
        Me.__PageInspector_SetTraceData(New Object() {labelControl, Nothing, 120281, 81, False})
        Return labelControl
    End Function

    ''' <summary>
    ''' Guidance text placed after the label: recommended logo size and the accepted image formats.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control474() As Global.System.Web.UI.LiteralControl
        ' Only the guidance is shown here; nothing in this builder checks uploaded image size or
        ' format.
        Dim literal As New Global.System.Web.UI.LiteralControl(" (Recommended size = 208W x 24H, and either .png .gif or .jpg format)" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120362, 99, True})
        Return literal
    End Function

    ''' <summary>
    ''' Whitespace-only literal that separates the label and guidance from the logo image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control475() As Global.System.Web.UI.LiteralControl
        ' Contains only a line break and indentation, so it affects the source layout but not the
        ' visible page.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120577, 34, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the image control that shows the current logo.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordstateLogo() As Global.System.Web.UI.HtmlControls.HtmlImage
        Dim image As New Global.System.Web.UI.HtmlControls.HtmlImage()
        ' Stored in the PasswordstateLogo field so that page code can point it at the configured
        ' logo.
        PasswordstateLogo = image
        ' This builder never calls ApplyStyleSheetSkin, unlike the web controls above, so no theme
        ' skin is applied to the image here.
        image.ID = "PasswordstateLogo"
        image.Src = ""
        ' Alternate text is set here and is used when the image is missing.
        image.Alt = "Passwordstate Home Page"
        ' Border 0 renders border="0", removing the default border browsers draw around linked
        ' images.
        image.Border = 0
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 120611, 93, False})
        Return image
    End Function

    ''' <summary>
    ''' Trailing whitespace after the logo image, the last child in this part of the branding tab.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control476() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")
        ' Flag True marks it as a literal, like the other literal builders.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120704, 30, True})
        Return literal
    End Function
End Class
End Namespace
