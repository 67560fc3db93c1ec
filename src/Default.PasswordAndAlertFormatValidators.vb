' Builds the regular-expression validators that check the numeric boxes on the system settings
' page, covering password complexity, lengths, masking, alerts, syslog, failed logins, tree
' animation and temporary PIN codes, with a whitespace literal between each pair. Every validator
' builder follows the same order: it creates a RegularExpressionValidator, stores it in the page's
' matching field, applies the page's style sheet skin, sets the target box, hidden display,
' pattern, enabled state and message, reports the control to __PageInspector_SetTraceData, and
' returns it. Two patterns are used. One lets the first digit be 0, and the other requires the
' first digit to be 1 to 9. Both allow a leading plus sign and a trailing dot followed only by
' zeros. Several validators start disabled and check nothing until Enabled is set to True.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds the check for the AverageComplexity box. The object returned is the same one stored
    ''' in RegularExpressionValidator8, so later reads of that field reach this control.
    ''' DebuggerNonUserCode makes the debugger step over this builder, as it does the others here.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator8() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator8 = validator
        ' The skin is applied before any property is set, so the explicit values below override
        ' whatever the page's style sheet theme skin supplies for the same properties. Moving this
        ' call after the settings would change which value wins.
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator8"
        ' This holds an ID string, not a reference. It is resolved against the validator's naming
        ' container when validation runs, and an ID with no matching control raises an error at
        ' that point.
        validator.ControlToValidate = "AverageComplexity"
        ' With Display set to None, nothing is rendered beside the box. The ErrorMessage text
        ' surfaces only where a ValidationSummary collects it.
        validator.Display = ValidatorDisplay.None
        ' Traced cases: "12", "+12", "12." and "12.00" match. "12.5" fails because only zeros may
        ' follow the dot, and "-3" and "1,000" fail outright. Because the first class is [0-9],
        ' "0" and "007" also match. A RegularExpressionValidator does not test empty input, so a
        ' blank box passes.
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ' Because the validator starts disabled, neither the browser script nor a server-side
        ' Validate call tests this box until Enabled becomes True.
        validator.Enabled = False
        validator.ErrorMessage = "Please enter a positive integer value for Average Password Complexity"
        ' Hands the finished control, plus a set of fixed values, to the page's trace helper just
        ' before the builder returns.
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 271294, 312, False})
        Return validator
    End Function

    ''' <summary>
    ''' Supplies the line break and indentation that sit between two validators in the rendered
    ''' output. The text is written out unchanged and holds no state.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1281() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 271606, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Same pattern and disabled start as the AverageComplexity check, but it targets
    ''' StrongComplexity and is stored in RegularExpressionValidator9.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator9() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator9 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator9"
        validator.ControlToValidate = "StrongComplexity"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.Enabled = False
        validator.ErrorMessage = "Please enter a positive integer value for Strong Password Complexity"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 271616, 310, False})
        Return validator
    End Function

    ''' <summary>
    ''' Whitespace between the Strong and Excellent complexity validators.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1282() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 271926, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' This is the last of the three complexity checks. All three share one pattern and start
    ''' disabled, so they stay off together unless something enables each of them individually.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator10() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator10 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator10"
        validator.ControlToValidate = "ExcellentComplexity"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.Enabled = False
        validator.ErrorMessage = "Please enter a positive integer value for Excellent Password Complexity"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 271936, 317, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1283() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 272253, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Unlike the complexity, length and hide-in builders around it, this one sets Enabled to True
    ''' explicitly, so the PasswordMaskingLength box is checked from the first request.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator18() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator18 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator18"
        validator.ControlToValidate = "PasswordMaskingLength"
        validator.Display = ValidatorDisplay.None
        ' This uses the pattern that allows a leading 0, so a masking length of "0" or "+0"
        ' matches, while "3.5" does not.
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.Enabled = True
        validator.ErrorMessage = "Please enter a positive integer value for Password Masking Length"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 272263, 312, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1284() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 272575, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' This is the first of three pairs that alternate LengthValue1 with HideIn1, then 2 and then
    ''' 3. All six builders use the pattern that allows a leading zero and all start disabled.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator11() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator11 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator11"
        validator.ControlToValidate = "LengthValue1"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        ' This stays off like its HideIn partner, so enabling only one box of a pair leaves the
        ' other unchecked.
        validator.Enabled = False
        validator.ErrorMessage = "Please enter a positive integer value for Password Length 1"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 272585, 298, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1285() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 272883, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Checks HideIn1, the partner of LengthValue1. The same rules apply: "+4" and "4.0" match,
    ''' while "4.5" and "-4" fail.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator12() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator12 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator12"
        validator.ControlToValidate = "HideIn1"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.Enabled = False
        validator.ErrorMessage = "Please enter a positive integer value for Hide In 1"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 272893, 285, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1286() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 273178, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Second length box. It is stored in RegularExpressionValidator13, and its numbering runs in
    ''' step with the HideIn2 builder that follows.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator13() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator13 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator13"
        validator.ControlToValidate = "LengthValue2"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.Enabled = False
        validator.ErrorMessage = "Please enter a positive integer value for Password Length 2"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 273188, 298, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1287() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 273486, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Checks HideIn2. It starts disabled like the rest of the length and hide-in group.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator14() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator14 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator14"
        validator.ControlToValidate = "HideIn2"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.Enabled = False
        validator.ErrorMessage = "Please enter a positive integer value for Hide In 2"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 273496, 285, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1288() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 273781, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Third length box, stored in RegularExpressionValidator15 and disabled at start.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator15() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator15 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator15"
        validator.ControlToValidate = "LengthValue3"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.Enabled = False
        validator.ErrorMessage = "Please enter a positive integer value for Password Length 3"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 273791, 298, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1289() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 274089, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Checks HideIn3, the last of the six disabled length and hide-in validators.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator16() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator16 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator16"
        validator.ControlToValidate = "HideIn3"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.Enabled = False
        validator.ErrorMessage = "Please enter a positive integer value for Hide In 3"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 274099, 285, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1290() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 274384, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Checks HACheckForImages. Enabled is never assigned, so it keeps the WebControl default of
    ''' True and is checked from the start.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator17() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator17 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator17"
        validator.ControlToValidate = "HACheckForImages"
        validator.Display = ValidatorDisplay.None
        ' This pattern allows a leading zero, so "0" and "00" match here, unlike the fields
        ' checked by the builders that follow.
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the High Availability Image Check field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 274394, 308, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1291() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 274702, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Checks ExcessiveEvents with the stricter pattern. Enabled is left at its default of True.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator19() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator19 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator19"
        validator.ControlToValidate = "ExcessiveEvents"
        validator.Display = ValidatorDisplay.None
        ' The first digit must be 1 to 9. For example, "1", "+25", "100" and "10.0" match, because
        ' later digits may be 0. "0", "05" and "0.0" fail because they start with a zero.
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Excessive Access Events field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 274712, 301, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1292() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 275013, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Checks ExcessiveMinutes with the same stricter pattern, so a zero minute count such as "0"
    ''' or "0.00" is rejected.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator20() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator20 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator20"
        validator.ControlToValidate = "ExcessiveMinutes"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Excessive Access Minutes field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 275023, 303, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1293() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 275326, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Checks SyslogServerPort with the stricter pattern, so port "0" fails while "514" and "+514"
    ''' match.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator21() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator21 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator21"
        validator.ControlToValidate = "SyslogServerPort"
        validator.Display = ValidatorDisplay.None
        ' The pattern limits only the digit form, not the size. For example, "70000" and
        ' "99999999" both match, so any range limit has to come from another check.
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Syslog Port Number field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 275336, 297, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1294() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 275633, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Checks FailedLoginThresholdCount. Unlike the minutes field checked next, this one uses the
    ''' pattern whose first digit may be 0, so "0" passes here.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator22() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator22 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator22"
        validator.ControlToValidate = "FailedLoginThresholdCount"
        validator.Display = ValidatorDisplay.None
        ' For example, "0", "+3" and "3.00" match, while "3.5" fails.
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Failed Login Attempts count"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 275643, 309, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1295() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 275952, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Checks FailedLoginThresholdTime. The stricter pattern means the minutes value must start
    ''' with 1 to 9, so "0" and "010" fail while "10" matches.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator23() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator23 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator23"
        validator.ControlToValidate = "FailedLoginThresholdTime"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Failed Login Attempts minutes"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 275962, 310, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1296() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 276272, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Checks NodeAnimationCount with the stricter pattern, so a count of "0" is rejected while "1"
    ''' and "1.0" match.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator24() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator24 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator24"
        validator.ControlToValidate = "NodeAnimationCount"
        validator.Display = ValidatorDisplay.None
        ' A value with a dot, such as "2.", still passes. Code that later reads the box as a
        ' number receives the dot and any trailing zeros unchanged.
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Tree Node Animation count on the Miscellaneous tab"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 276282, 325, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1297() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 276607, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Checks TempPinCodeLength with the stricter pattern, so a length must start with 1 to 9. For
    ''' example, "6" and "+6" match, while "06" and "0" do not.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator25() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator25 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator25"
        validator.ControlToValidate = "TempPinCodeLength"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Temporary Pin Code Length field on the Authentication Options tab"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 276617, 339, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1298() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 276956, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' Checks TempPinCodeExpires with the same stricter pattern. It is enabled by default and
    ''' reports its message only through a validation summary, since Display is None.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator26() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator26 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator26"
        validator.ControlToValidate = "TempPinCodeExpires"
        validator.Display = ValidatorDisplay.None
        ' For example, "30" and "30.000" match, while "30.5", "-30" and "0" fail. A blank box is
        ' not tested, so it passes.
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Temporary Pin Code Expires field on the Authentication Options tab"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 276966, 341, False})
        Return validator
    End Function

    ''' <summary>
    ''' This is the final whitespace literal, emitted after the TempPinCodeExpires validator. Like
    ''' the others, it contains only a line break and indentation.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1299() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 277307, 10, True})
        Return literal
    End Function

End Class
End Namespace
