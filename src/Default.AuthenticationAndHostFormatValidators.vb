' Builds the validators for the heartbeat, brute-force, TOTP, HOTP, RADIUS, discovery-purge and
' syslog date fields, plus the whitespace literals placed between them. Each builder follows the
' same steps. It creates the control, stores it in the page field of the same name, applies the
' style sheet skin, then sets the target ID, display mode, pattern and message. It then passes the
' control to __PageInspector_SetTraceData and returns it. A regex validator accepts a blank box,
' so several fields pair a pattern check here with a RequiredFieldValidator here or in the other
' partial file.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class admin_systemsettings_default_aspx
        Inherits Global.admin_systemsettings_default

        ''' <summary>
        ''' Checks HBPingRequests with the strict positive-integer pattern.
        ''' RegularExpressionValidator treats empty or whitespace-only input as valid, so
        ''' RequiredFieldValidator21 is what rejects a blank value for this field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator34() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            ' Storing the instance in the page field lets other code in the class read its IsValid
            ' state or change its settings after the control tree is built.
            Me.RegularExpressionValidator34 = ctrl
            ' The skin is applied before the explicit assignments below, so any property set here
            ' overrides a value of the same name that the skin supplied.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator34"
            ' ControlToValidate is an ID string looked up in this validator's naming container
            ' when validation runs. If no control with that ID exists, the validator raises an
            ' exception instead of silently passing.
            ctrl.ControlToValidate = "HBPingRequests"
            ' With Display set to None the validator renders no inline text and takes no space.
            ' ErrorMessage reaches the user only through whatever lists the page's validator
            ' messages.
            ctrl.Display = ValidatorDisplay.None
            ' The whole text must match. It allows an optional plus sign, then a first digit from
            ' 1 to 9, more digits, and an optional dot followed only by zeros. So "12", "+12" and
            ' "12.00" pass, while "0", "012", "1.5" and "-3" fail.
            ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
            ctrl.ErrorMessage = "Please enter a positive integer value for the Heartbeat Ping Requests field on the Hosts tab"
            ' The control goes to __PageInspector_SetTraceData with four fixed values before it is
            ' returned. The last value is False for validators and True for the literal builders.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 283146, 317, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Produces a literal holding one line break and eight spaces. The text is written out
        ''' unchanged at render time, so it affects only the whitespace of the HTML output.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1319() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 283463, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Uses the same strict pattern as RegularExpressionValidator34, but for HBPingTimeout.
        ''' RequiredFieldValidator22 covers the blank case that this check lets through.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator35() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            Me.RegularExpressionValidator35 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator35"
            ctrl.ControlToValidate = "HBPingTimeout"
            ctrl.Display = ValidatorDisplay.None
            ' Worked case: "30" passes. "30.5" fails because only zeros may follow the dot. "3e1"
            ' fails because a letter is outside every allowed class.
            ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
            ctrl.ErrorMessage = "Please enter a positive integer value for the Heartbeat Ping Timeout field on the Hosts tab"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 283473, 315, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Whitespace-only literal with the same text as the one returned by
        ''' __BuildControl__control1319.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1320() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 283788, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Checks HBOpenPortTimeout with the strict pattern, and RequiredFieldValidator23 supplies
        ''' the non-blank rule. Each of the two validators fails on its own, and the page counts as
        ''' valid only when neither fails.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator36() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            Me.RegularExpressionValidator36 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator36"
            ctrl.ControlToValidate = "HBOpenPortTimeout"
            ctrl.Display = ValidatorDisplay.None
            ' "+0" fails because the digit after the optional plus must be 1 to 9. "100." passes
            ' because the dot may stand alone with no trailing zeros.
            ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
            ctrl.ErrorMessage = "Please enter a positive integer value for the Heartbeat Open Port Timeout field on the Hosts tab"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 283798, 324, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Two line breaks before the eight spaces, so the output gets an empty line ahead of what
        ''' follows.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1321() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 284122, 12, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Pairs with RequiredFieldValidator2 on BruteForceAttempts. This check rejects zero,
        ''' leading zeros and fractions, and the other rejects a blank box.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator39() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            Me.RegularExpressionValidator39 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator39"
            ctrl.ControlToValidate = "BruteForceAttempts"
            ctrl.Display = ValidatorDisplay.None
            ' Leading whitespace is not trimmed before matching, so " 5" fails at the start anchor
            ' while "5" passes. A box holding only spaces still counts as empty and passes this
            ' check.
            ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
            ctrl.ErrorMessage = "Please enter a positive integer value for the Brute Force Attempts authentiation setting"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 284134, 317, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Literal of one line break and eight spaces, rendered verbatim.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1322() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 284451, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Checks TOTPMaxClockDrift with the strict pattern. RequiredFieldValidator25 pairs with it
        ''' to reject an empty entry.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator40() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            Me.RegularExpressionValidator40 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator40"
            ctrl.ControlToValidate = "TOTPMaxClockDrift"
            ctrl.Display = ValidatorDisplay.None
            ' Because the first digit must be 1 to 9, a value of "0" cannot be saved through this
            ' field, while "1" and "1.0" are accepted.
            ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
            ctrl.ErrorMessage = "Please enter a positive integer value for the TOTP Clock Drift setting"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 284461, 298, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Spacing literal, identical in text to the others of ten characters' worth of line break
        ''' and indent.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1323() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 284759, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' TOTPDefaultTimeStep uses a word-boundary pattern instead of the anchored one.
        ''' RequiredFieldValidator26 adds the non-blank rule.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator41() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            Me.RegularExpressionValidator41 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator41"
            ctrl.ControlToValidate = "TOTPDefaultTimeStep"
            ctrl.Display = ValidatorDisplay.None
            ' The validator requires the match to cover the whole text, so this accepts any digit
            ' run with at least one nonzero digit. "30" and "030" pass, while "0" and "000" fail.
            ' "+30" fails too, because its match starts after the plus sign rather than at the
            ' first character.
            ctrl.ValidationExpression = "\b\d*[1-9]\d*\b"
            ctrl.ErrorMessage = "Please enter a positive integer value for the TOTP Time Step setting"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 284769, 284, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Whitespace literal; changing its text changes only the page's output formatting.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1324() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 285053, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' HOTPLookAheadWindowSize gets a digits-only check, and RequiredFieldValidator27 rejects a
        ''' blank box.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator42() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            Me.RegularExpressionValidator42 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator42"
            ctrl.ControlToValidate = "HOTPLookAheadWindowSize"
            ctrl.Display = ValidatorDisplay.None
            ' Whole-text match of one or more digits. "10" and "0" pass, while "-1", "1.0" and
            ' "+10" fail because a sign or dot is not a digit.
            ctrl.ValidationExpression = "\b\d+\b"
            ctrl.ErrorMessage = "Please enter a positive integer value for the HOTP Look Ahead Window setting"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 285063, 296, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Spacing literal between validators.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1325() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 285359, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' HOTPDefaultOTPDigits uses the same digits-only pattern, and RequiredFieldValidator28 is
        ''' paired with it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator43() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            Me.RegularExpressionValidator43 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator43"
            ctrl.ControlToValidate = "HOTPDefaultOTPDigits"
            ctrl.Display = ValidatorDisplay.None
            ' The pattern bounds only the character set, not the magnitude, so "6" and "99999"
            ' both pass.
            ctrl.ValidationExpression = "\b\d+\b"
            ctrl.ErrorMessage = "Please enter a positive integer value for the HOTP Number of Digits setting"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 285369, 292, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Two line breaks and an indent, giving a blank line in the output.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1326() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 285661, 12, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Checks RADIUSServerPort for digits only. Because a regex validator skips empty input, a
        ''' blank box passes this check.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator44() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            Me.RegularExpressionValidator44 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator44"
            ctrl.ControlToValidate = "RADIUSServerPort"
            ctrl.Display = ValidatorDisplay.None
            ' "1234" passes and so does "99999", since the pattern counts no digits. "12 34" fails
            ' because the space breaks the single digit run.
            ctrl.ValidationExpression = "\b\d+\b"
            ctrl.ErrorMessage = "Please enter a positive integer value for the RADIUS Server Port setting"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 285673, 285, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Literal of one line break and eight spaces.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1327() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 285958, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' RADIUSRetries uses the digits-only check, under which "0" is accepted and "-1" is not.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator45() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            Me.RegularExpressionValidator45 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator45"
            ctrl.ControlToValidate = "RADIUSRetries"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ValidationExpression = "\b\d+\b"
            ctrl.ErrorMessage = "Please enter a positive integer value for the RADIUS Retries setting"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 285968, 278, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Whitespace literal, rendered as-is.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1328() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 286246, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' RADIUSSendTimeout gets the digits-only pattern. A fractional entry such as "2.5" fails,
        ''' while "0" passes.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator46() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            Me.RegularExpressionValidator46 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator46"
            ctrl.ControlToValidate = "RADIUSSendTimeout"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ValidationExpression = "\b\d+\b"
            ctrl.ErrorMessage = "Please enter a positive integer value for the RADIUS Send Timeout setting"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 286256, 287, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Spacing literal.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1329() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 286543, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' RADIUSReceiveTimeout gets the same digits-only pattern as the send timeout, so both
        ''' timeouts accept the same inputs.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator47() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            Me.RegularExpressionValidator47 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator47"
            ctrl.ControlToValidate = "RADIUSReceiveTimeout"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ValidationExpression = "\b\d+\b"
            ctrl.ErrorMessage = "Please enter a positive integer value for the RADIUS Receive Timeout setting"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 286553, 293, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Spacing literal.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1330() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 286846, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' RADIUSTTL is validated for digits only. "300" passes, while "300s" fails because the
        ''' trailing letter leaves the match short of the whole text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator48() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            Me.RegularExpressionValidator48 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator48"
            ctrl.ControlToValidate = "RADIUSTTL"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ValidationExpression = "\b\d+\b"
            ctrl.ErrorMessage = "Please enter a positive integer value for the RADIUS TTL setting"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 286856, 270, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Spacing literal.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1331() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 287126, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' PurgeDiscoveryHistory returns to the strict anchored pattern, so "0" and "07" fail while
        ''' "7" and "7.00" pass. A blank box passes this check.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator52() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            Me.RegularExpressionValidator52 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator52"
            ctrl.ControlToValidate = "PurgeDiscoveryHistory"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
            ctrl.ErrorMessage = "Please enter a positive integer value for the Purge Discovery Job History setting"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 287136, 313, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Two line breaks and an indent, rendered verbatim.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1332() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 287449, 12, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' RequiredFieldValidator2 fails when the trimmed text of BruteForceAttempts is empty, so a
        ''' box of only spaces is rejected too. It checks no format, which is left to
        ''' RegularExpressionValidator39.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator2() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.RequiredFieldValidator2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator2"
            ctrl.ControlToValidate = "BruteForceAttempts"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Brute Force Attempts authentiation is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 287461, 225, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Spacing literal.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1333() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 287686, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Requires TOTPMaxClockDrift to be non-blank, completing the pair with
        ''' RegularExpressionValidator40.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator25() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.RequiredFieldValidator25 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator25"
            ctrl.ControlToValidate = "TOTPMaxClockDrift"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "TOTP Clock Drift is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 287696, 207, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1334() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 287903, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Requires TOTPDefaultTimeStep to be non-blank, alongside the word-boundary check in
        ''' RegularExpressionValidator41.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator26() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.RequiredFieldValidator26 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator26"
            ctrl.ControlToValidate = "TOTPDefaultTimeStep"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "TOTP Time Step is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 287913, 207, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1335() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 288120, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Non-blank rule for HOTPLookAheadWindowSize, paired with RegularExpressionValidator42.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator27() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.RequiredFieldValidator27 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator27"
            ctrl.ControlToValidate = "HOTPLookAheadWindowSize"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "HOTP Look Ahead Window is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 288130, 219, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1336() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 288349, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Non-blank rule for HOTPDefaultOTPDigits, paired with RegularExpressionValidator43.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator28() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.RequiredFieldValidator28 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator28"
            ctrl.ControlToValidate = "HOTPDefaultOTPDigits"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "HOTP Number of Digits is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 288359, 215, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1337() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 288574, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' SyslogDateFormat gets only a presence check here, so any non-blank text, such as a
        ''' single letter, satisfies this validator.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator29() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            Me.RequiredFieldValidator29 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator29"
            ctrl.ControlToValidate = "SyslogDateFormat"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "Syslog Date Format is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 288584, 208, False})
            Return ctrl
        End Function

    End Class
End Namespace
