' Builds the closing section of a system settings page's control tree, made of whitespace literals
' interleaved with a required-field validator, a validation summary, hidden state fields and a
' code block holding an editor startup script. Each builder creates one control, stores it in the
' matching page field where there is one, applies the page skin, sets its ID and properties,
' passes it to __PageInspector_SetTraceData and returns it for the caller to place. The literals
' carry only layout text or client markup. Their order is the rendering order, so reordering them
' changes the emitted HTML.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' The literal's text is written to the response exactly as given. Every literal here passes
    ''' True as the last trace value, while the real controls pass False.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1338() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 288792, 10, True})
        Return literal
    End Function

    ''' <summary>
    ''' The required check for the self-destruct message encryption key reports failures only
    ''' through the validation summary below.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRequiredFieldValidator30() As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        ' The page field is set before any property is configured, so page code that reads
        ' RequiredFieldValidator30 gets this same instance.
        RequiredFieldValidator30 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RequiredFieldValidator30"
        ' ControlToValidate is resolved by ID when validation runs, so a control named
        ' SelfDestructEncryptionKey must exist in the same naming container or the validator
        ' throws. An empty or whitespace-only value fails the check.
        validator.ControlToValidate = "SelfDestructEncryptionKey"
        ' Display None renders no inline text. The ErrorMessage surfaces only through a
        ' ValidationSummary.
        validator.Display = ValidatorDisplay.None
        validator.ErrorMessage = "Self Destruct Message Encryption Key is a required field"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 288802, 235, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1339() As LiteralControl
        Dim literal As New LiteralControl("                               " & vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 289037, 43, True})
        Return literal
    End Function

    ''' <summary>
    ''' The summary collects the messages of failed validators on the page, including the one above.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlValidationSummary1() As ValidationSummary
        Dim summary As New ValidationSummary()
        ValidationSummary1 = summary
        summary.ApplyStyleSheetSkin(Me)
        summary.ID = "ValidationSummary1"
        summary.Height = New Unit(67.0R, UnitType.Pixel)
        ' With ShowMessageBox True and ShowSummary False, client-side failures appear only in a
        ' browser alert box and no summary list is drawn in the page.
        summary.ShowMessageBox = True
        summary.ShowSummary = False
        Me.__PageInspector_SetTraceData(New Object() {summary, Nothing, 289080, 120, False})
        Return summary
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1340() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 289200, 11, True})
        Return literal
    End Function

    ''' <summary>
    ''' This is the first of several hidden text boxes. Each is rendered as a real input hidden by
    ''' CSS, so client script can write to it and its value still posts back with the form.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlHiddenTitleLogoFileName() As TextBox
        Dim box As New TextBox()
        HiddenTitleLogoFileName = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "HiddenTitleLogoFileName"
        ' A TextBox triggers validation only when it posts back through AutoPostBack. False keeps
        ' such a postback from running the page's validators.
        box.CausesValidation = False
        ' The style goes through IAttributeAccessor as a raw attribute and is written verbatim
        ' into the rendered tag.
        CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 289211, 119, False})
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1341() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 289330, 9, True})
        Return literal
    End Function

    ''' <summary>
    ''' This box is paired with HiddenTitleLogoFileName. The comment emitted after it describes it
    ''' as the marker of whether the title logo was changed.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlTitleLogoChanged() As TextBox
        Dim box As New TextBox()
        TitleLogoChanged = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "TitleLogoChanged"
        box.CausesValidation = False
        CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 289339, 112, False})
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1342() As LiteralControl
        ' The HTML comment inside this literal is sent to the browser as part of the page source.
        Dim literal As New LiteralControl(" <!-- Used to determine if the user has changed the Title Logo in any way -->" & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 289451, 86, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlHiddenDialogLogoFileName() As TextBox
        Dim box As New TextBox()
        HiddenDialogLogoFileName = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "HiddenDialogLogoFileName"
        box.CausesValidation = False
        CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 289537, 120, False})
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1343() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 289657, 9, True})
        Return literal
    End Function

    ''' <summary>
    ''' This is the dialog logo's change marker, built the same way as the title logo pair above.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlDialogLogoChanged() As TextBox
        Dim box As New TextBox()
        DialogLogoChanged = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "DialogLogoChanged"
        box.CausesValidation = False
        CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 289666, 113, False})
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1344() As LiteralControl
        Dim literal As New LiteralControl(" <!-- Used to determine if the user has changed the Dialog Logo in any way -->" & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 289779, 87, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlHiddenMobileLogoFileName() As TextBox
        Dim box As New TextBox()
        HiddenMobileLogoFileName = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "HiddenMobileLogoFileName"
        box.CausesValidation = False
        CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 289866, 120, False})
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1345() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 289986, 9, True})
        Return literal
    End Function

    ''' <summary>
    ''' This is the mobile logo's change marker, paired with HiddenMobileLogoFileName.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlMobileLogoChanged() As TextBox
        Dim box As New TextBox()
        MobileLogoChanged = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "MobileLogoChanged"
        box.CausesValidation = False
        CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 289995, 113, False})
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1346() As LiteralControl
        Dim literal As New LiteralControl(" <!-- Used to determine if the user has changed the Mobile Logo in any way -->" & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 290108, 87, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlHiddenBackgroundFileName() As TextBox
        Dim box As New TextBox()
        HiddenBackgroundFileName = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "HiddenBackgroundFileName"
        box.CausesValidation = False
        CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 290195, 120, False})
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1347() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 290315, 9, True})
        Return literal
    End Function

    ''' <summary>
    ''' This is the background image's change marker, paired with HiddenBackgroundFileName.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlBackgroundImageChanged() As TextBox
        Dim box As New TextBox()
        BackgroundImageChanged = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "BackgroundImageChanged"
        box.CausesValidation = False
        CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 290324, 118, False})
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1348() As LiteralControl
        Dim literal As New LiteralControl(" <!-- Used to determine if the user has changed the Background in any way -->" & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 290442, 86, True})
        Return literal
    End Function

    ''' <summary>
    ''' This is another hidden text box, with no paired file name field and no explanatory comment
    ''' literal after it.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlBrandingImageIndex() As TextBox
        Dim box As New TextBox()
        BrandingImageIndex = box
        box.ApplyStyleSheetSkin(Me)
        box.ID = "BrandingImageIndex"
        box.CausesValidation = False
        CType(box, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {box, Nothing, 290528, 114, False})
        Return box
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1349() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 290642, 11, True})
        Return literal
    End Function

    ''' <summary>
    ''' An HtmlTextArea has no CausesValidation property, so only the ID and the hidden style are
    ''' set. Its content still posts back like the text boxes.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlHiddenUsageTrackingCode() As HtmlTextArea
        Dim area As New HtmlTextArea()
        HiddenUsageTrackingCode = area
        area.ID = "HiddenUsageTrackingCode"
        CType(area, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {area, Nothing, 290653, 88, False})
        Return area
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1350() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 290741, 12, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1351() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "        <script>" & vbCrLf &
            "            var editor = ace.edit(""editor"");" & vbCrLf &
            "            editor.setShowPrintMargin(false);" & vbCrLf &
            "            editor.getSession().setMode(""ace/mode/powershell""); //PowerShell Script" & vbCrLf &
            vbCrLf &
            "            $(""#editor"").height(parseInt(450));" & vbCrLf &
            "            $(""#editor"").width(parseInt(1170));" & vbCrLf &
            vbCrLf &
            "            //Give the editor focus so we can capture Ctrl-S" & vbCrLf &
            "            editor.focus();" & vbCrLf &
            "            editor.gotoLine(1);" & vbCrLf &
            "        </script>" & vbCrLf &
            "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 290809, 451, True})
        Return literal
    End Function

    ''' <summary>
    ''' The script literal is placed inside RadCodeBlock2 instead of directly in the page, so the
    ''' code block becomes its parent control.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRadCodeBlock2() As Global.Telerik.Web.UI.RadCodeBlock
        Dim codeBlock As New Global.Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock2 = codeBlock
        codeBlock.ID = "RadCodeBlock2"
        ' The child literal is built first so it can be attached before the code block itself is
        ' traced and returned.
        Dim literal As LiteralControl = __BuildControl__control1351()
        Dim parser As IParserAccessor = codeBlock
        ' AddParsedSubObject adds the literal to the code block's children the way a parsed child
        ' element would be added, making it the block's only child here.
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 290753, 530, False})
        Return codeBlock
    End Function

    ''' <summary>
    ''' The text closes two div elements, so this literal must stay after all the controls those
    ''' divs are meant to wrap.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control1352() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "       </div>" & vbCrLf & "            </div>" & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 291283, 44, True})
        Return literal
    End Function
End Class
End Namespace
