' Builds, one control per method, the validators of the system-settings admin page and the
' whitespace literals that sit between them in the markup. Each validator builder creates the
' control, stores it in the page field of the same name, applies the stylesheet skin and then sets
' its ID, target input, display mode and message before returning it. Required-field validators
' reject a blank input. The regular-expression validators check timeout, clipboard, hide-time and
' complexity inputs against one of two number patterns. Many validators start disabled and take
' part in validation only once page code sets Enabled to True, and every built control is passed
' to __PageInspector_SetTraceData before it is returned.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class admin_systemsettings_default_aspx
        Inherits Global.admin_systemsettings_default

        ''' <summary>
        ''' Builds the required-field validator for VeryPoorComplexity. Every validator builder in
        ''' this class follows the same fixed order: create, publish to the field, apply the skin,
        ''' then set explicit properties.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator8() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            ' Assigning the new instance to the same-named field lets other page code reach this
            ' exact validator, for example to switch Enabled on after the control tree is built.
            RequiredFieldValidator8 = ctrl
            ' The skin is applied before the property assignments, so any skin value for Display,
            ' Enabled or ErrorMessage is overwritten by the explicit settings below. Calling it
            ' after them would let the skin values win instead.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator8"
            ' ControlToValidate is resolved by ID within the same naming container when validation
            ' runs, so renaming the VeryPoorComplexity input means changing this string as well.
            ctrl.ControlToValidate = "VeryPoorComplexity"
            ' With Display set to None nothing renders where the validator sits, and the
            ' ErrorMessage reaches the user only through a validation summary, if the page has
            ' one.
            ctrl.Display = ValidatorDisplay.None
            ' A disabled validator is skipped and does not affect Page.IsValid, so a blank
            ' VeryPoorComplexity box is accepted until code sets Enabled to True.
            ctrl.Enabled = False
            ctrl.ErrorMessage = "Very Poor Password Complexity is a required field"
            ' Passing the control to __PageInspector_SetTraceData is the last step before return.
            ' Each builder in this class does the same with its own fixed values.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 266052, 236, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Returns the line break plus eight spaces found between two validators in the markup. It
        ''' renders as plain text, is not given an ID and takes no part in validation.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1261() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 266288, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Same pattern for WeakComplexity. It is built disabled, and the same input also receives
        ''' RegularExpressionValidator7, which is disabled too, so neither check runs until both are
        ''' switched on.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator9() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            RequiredFieldValidator9 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator9"
            ctrl.ControlToValidate = "WeakComplexity"
            ctrl.Display = ValidatorDisplay.None
            ctrl.Enabled = False
            ctrl.ErrorMessage = "Weak Password Complexity is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 266298, 227, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1262() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 266525, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' AverageComplexity gets the same disabled required-field check. Of the five complexity
        ''' inputs (VeryPoor, Weak, Average, Strong and Excellent), all five are required-field
        ''' targets built with Enabled set to False.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator10() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            RequiredFieldValidator10 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator10"
            ctrl.ControlToValidate = "AverageComplexity"
            ctrl.Display = ValidatorDisplay.None
            ctrl.Enabled = False
            ctrl.ErrorMessage = "Average Password Complexity is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 266535, 234, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1263() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 266769, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' StrongComplexity validator, disabled like the other complexity checks. Its message text
        ''' is what a validation summary would list for a blank Strong box once it is enabled.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator11() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            RequiredFieldValidator11 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator11"
            ctrl.ControlToValidate = "StrongComplexity"
            ctrl.Display = ValidatorDisplay.None
            ctrl.Enabled = False
            ctrl.ErrorMessage = "Strong Password Complexity is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 266779, 232, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1264() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 267011, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' ExcellentComplexity is the last of the five complexity required-field validators, again
        ''' built disabled.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator12() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            RequiredFieldValidator12 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator12"
            ctrl.ControlToValidate = "ExcellentComplexity"
            ctrl.Display = ValidatorDisplay.None
            ctrl.Enabled = False
            ctrl.ErrorMessage = "Excellent Password Complexity is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 267021, 238, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' Whitespace literal separating the complexity validators from the password-masking
        ''' validator that follows.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1265() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 267259, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Unlike the complexity validators around it, the PasswordMaskingLength check is
        ''' explicitly enabled, so a blank value fails validation on every postback that validates.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator20() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            RequiredFieldValidator20 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator20"
            ctrl.ControlToValidate = "PasswordMaskingLength"
            ctrl.Display = ValidatorDisplay.None
            ' True is also the validator default, so this assignment behaves the same as leaving
            ' it out. It only stands apart from the explicit False used by its neighbours.
            ctrl.Enabled = True
            ctrl.ErrorMessage = "Password Masking Length is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 267269, 233, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1266() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 267502, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' The length and hide-in inputs form three numbered pairs: LengthValue1 with HideIn1,
        ''' LengthValue2 with HideIn2 and LengthValue3 with HideIn3. Every validator of those six is
        ''' built disabled.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator13() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            RequiredFieldValidator13 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator13"
            ctrl.ControlToValidate = "LengthValue1"
            ctrl.Display = ValidatorDisplay.None
            ctrl.Enabled = False
            ctrl.ErrorMessage = "Password Length 1 is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 267512, 219, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1267() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 267731, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' HideIn1 is required only after Enabled is turned on. Until then a blank HideIn1 passes,
        ''' just like its LengthValue1 partner.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator14() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            RequiredFieldValidator14 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator14"
            ctrl.ControlToValidate = "HideIn1"
            ctrl.Display = ValidatorDisplay.None
            ctrl.Enabled = False
            ctrl.ErrorMessage = "Hide In 1 is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 267741, 206, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1268() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 267947, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Second pair, LengthValue2. It follows the same disabled pattern as LengthValue1, with
        ''' only the ID, target and message changed.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator15() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            RequiredFieldValidator15 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator15"
            ctrl.ControlToValidate = "LengthValue2"
            ctrl.Display = ValidatorDisplay.None
            ctrl.Enabled = False
            ctrl.ErrorMessage = "Password Length 2 is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 267957, 219, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1269() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 268176, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' HideIn2 validator, disabled. Its error text follows the same wording scheme as HideIn1
        ''' and HideIn3.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator16() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            RequiredFieldValidator16 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator16"
            ctrl.ControlToValidate = "HideIn2"
            ctrl.Display = ValidatorDisplay.None
            ctrl.Enabled = False
            ctrl.ErrorMessage = "Hide In 2 is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 268186, 206, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1270() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 268392, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Third pair, LengthValue3, built disabled like the first two length validators.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator17() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            RequiredFieldValidator17 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator17"
            ctrl.ControlToValidate = "LengthValue3"
            ctrl.Display = ValidatorDisplay.None
            ctrl.Enabled = False
            ctrl.ErrorMessage = "Password Length 3 is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 268402, 219, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1271() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 268621, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' HideIn3 closes the three length and hide-in pairs. It is disabled, so enabling the pairs
        ''' means setting Enabled on all six fields.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator18() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            RequiredFieldValidator18 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator18"
            ctrl.ControlToValidate = "HideIn3"
            ctrl.Display = ValidatorDisplay.None
            ctrl.Enabled = False
            ctrl.ErrorMessage = "Hide In 3 is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 268631, 206, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1272() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 268837, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Enabled is never assigned here, so the validator keeps its default of enabled, and
        ''' HACheckForImages must be non-empty whenever validation runs.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRequiredFieldValidator19() As RequiredFieldValidator
            Dim ctrl As New RequiredFieldValidator()
            RequiredFieldValidator19 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RequiredFieldValidator19"
            ctrl.ControlToValidate = "HACheckForImages"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ErrorMessage = "High Availability Image Check is a required field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 268847, 219, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1273() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 269066, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' Pattern check for InactivityTimeout. A regular-expression validator skips an empty
        ''' input, so a blank value passes here, and only a required-field validator would reject
        ''' it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator1() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            RegularExpressionValidator1 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator1"
            ctrl.ControlToValidate = "InactivityTimeout"
            ctrl.Display = ValidatorDisplay.None
            ' The first digit must be 1 to 9, and after an optional dot only zeros may follow.
            ' "30", "+30" and "30.00" match, while "0", "05", "30.5" and "-3" do not.
            ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
            ctrl.ErrorMessage = "Please enter a positive integer value for the Inactivity Time Out field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 269076, 298, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1274() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 269374, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' RemoteInactivityTimeout uses the same 1-to-9 pattern as InactivityTimeout, so a value of
        ''' "0" is rejected here too, and the check is enabled by default.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator2() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            RegularExpressionValidator2 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator2"
            ctrl.ControlToValidate = "RemoteInactivityTimeout"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
            ctrl.ErrorMessage = "Please enter a positive integer value for the Allowed IP Ranges Inactivity Time Out setting"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 269384, 324, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1275() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 269708, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' ScramblePadMinPinLength uses the same pattern. For example, "4" matches, and "4." also
        ''' matches because the dot is optional and zero trailing zeros are allowed.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator3() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            RegularExpressionValidator3 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator3"
            ctrl.ControlToValidate = "ScramblePadMinPinLength"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
            ctrl.ErrorMessage = "Please enter a positive integer value for the ScramblePad Minimum Pin Length"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 269718, 309, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1276() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 270027, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' AutoClearClipboard uses the looser [0-9] pattern, so it accepts a leading zero.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator4() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            RegularExpressionValidator4 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator4"
            ctrl.ControlToValidate = "AutoClearClipboard"
            ctrl.Display = ValidatorDisplay.None
            ' With [0-9] as the first digit, "0", "007" and "0.0" all match, while "1.5" and "-1"
            ' still fail because only zeros may follow the dot and no minus sign is allowed.
            ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
            ctrl.ErrorMessage = "Please enter a positive integer value for the Automatically Clear Clipboard field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 270037, 309, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1277() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 270346, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' AutoHidePasswords uses the same 0-allowed pattern as AutoClearClipboard, so "0" passes
        ''' and an empty box is skipped, as with every regular-expression validator here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator5() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            RegularExpressionValidator5 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator5"
            ctrl.ControlToValidate = "AutoHidePasswords"
            ctrl.Display = ValidatorDisplay.None
            ' The same expression string as RegularExpressionValidator4. Changing one of these
            ' patterns does not change the other, because each builder carries its own literal.
            ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
            ctrl.ErrorMessage = "Please enter a positive integer value for the Set Time field"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 270356, 287, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1278() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 270643, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' A second check on VeryPoorComplexity, paired with RequiredFieldValidator8. Because both
        ''' are disabled, a blank or non-numeric value passes until code enables them.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator6() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            RegularExpressionValidator6 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator6"
            ctrl.ControlToValidate = "VeryPoorComplexity"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
            ' Enabled is set after ValidationExpression. Property order among these plain
            ' assignments has no effect, because only the skin call must come first.
            ctrl.Enabled = False
            ctrl.ErrorMessage = "Please enter a positive integer value for Very Poor Password Complexity"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 270653, 315, False})
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1279() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 270968, 10, True})
            Return ctrl
        End Function

        ''' <summary>
        ''' A second check on WeakComplexity, paired with RequiredFieldValidator9 and likewise
        ''' disabled, using the 0-allowed pattern so "0" is a valid complexity value once enabled.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlRegularExpressionValidator7() As RegularExpressionValidator
            Dim ctrl As New RegularExpressionValidator()
            RegularExpressionValidator7 = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RegularExpressionValidator7"
            ctrl.ControlToValidate = "WeakComplexity"
            ctrl.Display = ValidatorDisplay.None
            ctrl.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
            ctrl.Enabled = False
            ctrl.ErrorMessage = "Please enter a positive integer value for Weak Password Complexity"
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 270978, 306, False})
            Return ctrl
        End Function

        ''' <summary>
        ''' The final whitespace literal, following the WeakComplexity pattern validator in the
        ''' markup.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control1280() As LiteralControl
            Dim ctrl As New LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 271284, 10, True})
            Return ctrl
        End Function

    End Class
End Namespace
