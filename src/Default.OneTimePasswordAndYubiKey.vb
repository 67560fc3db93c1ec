' Builds part of the control tree for an ASP.NET system-settings page. It produces a checkbox
' combo of authentication options, then the time-based and counter-based one-time password
' textboxes, then the API settings with a masked secret key and a toggle button, and finally the
' start of the SAML2 section with a NameID radio list and the first entries of an
' authentication-option list. Each builder creates a control, applies the page skin, sets its
' properties, passes a five-slot array to __PageInspector_SetTraceData and returns the control.
' The collection fillers append their items in call order. The literal builders emit HTML
' fragments that open and close fieldsets, tables and cells around the server controls, so they
' only nest correctly when placed in sequence with the controls between them.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Builds one entry of the checkbox combo filled by __BuildControl__control356, with Value "6".
    ''' Lookups of checked items return the Value string, not the display text. Changing Text is
    ''' therefore cosmetic, while changing Value changes what any saved selection matches. Each call
    ''' returns a fresh item and nothing is cached.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control363() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ' The skin is applied before Text and Value are set, so these explicit assignments take
        ' precedence over anything the page's style sheet theme supplies for this type.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "One-Time Password"
        ctrl.Value = "6"
        ' page is Me typed as the concrete page class, so the call below reaches
        ' __PageInspector_SetTraceData through that type.
        Dim page As admin_systemsettings_default_aspx = Me
        ' Five-slot array passed to __PageInspector_SetTraceData. Slot 0 is the control itself.
        ' Slot 4 is False here, as it is for every combo item, combo, textbox, radio list and
        ' image button in this class, while the literal builders pass True. The remaining numbers
        ' are passed through unchanged.
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 88866
        traceData(3) = 62
        traceData(4) = False
        ' Called once, after all properties are set, so the recorded object is the finished
        ' control.
        page.__PageInspector_SetTraceData(traceData)
        ' result only holds ctrl until the return; no other step touches it.
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Same pattern as the "6" item, with Value "7". It is the eighth entry added by
    ''' __BuildControl__control356.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control364() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "RADIUS Authentication"
        ctrl.Value = "7"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 88971
        traceData(3) = 66
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Entry with Value "8", added ninth. Display order comes from the Add calls, not from the
    ''' Value, so an option inserted between entries needs no renumbering of the others.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control365() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "RSA SecurID Authentication"
        ctrl.Value = "8"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 89080
        traceData(3) = 71
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Entry with Value "9", added tenth. Method-name numbers and Values are unrelated: control366
    ''' carries "9".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control366() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "SafeNet Authentication"
        ctrl.Value = "9"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 89194
        traceData(3) = 67
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Entry with Value "10", the first two-digit Value. Values are strings, so exact string
    ''' equality tells "1" from "10", but a prefix or StartsWith test would not.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control367() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "SAML2 Authentication"
        ctrl.Value = "10"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 89304
        traceData(3) = 66
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Entry with Value "11", added twelfth.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control368() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "ScramblePad Authentication"
        ctrl.Value = "11"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 89413
        traceData(3) = 72
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Entry with Value "12", added thirteenth.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control369() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Separate Password"
        ctrl.Value = "12"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 89528
        traceData(3) = 63
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Entry with Value "13", the fourteenth and last item added to the collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control370() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "YubiKey Authentication"
        ctrl.Value = "13"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 89634
        traceData(3) = 68
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Fills the item collection of the HideAuthenticationOptions combo; it is called with
    ''' ctrl.Items from __BuildControlHideAuthenticationOptions. Each helper returns a new item that
    ''' is appended at once, so display order equals call order: item1 first, item14 last.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control356(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control357()
        __ctrl.Add(item1)
        ' item10 through item14 are declared together here but assigned further down. Declaring
        ' them early changes nothing at run time, and each stays Nothing until its own builder
        ' call.
        Dim item10, item11, item12, item13, item14 As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control358()
        __ctrl.Add(item2)
        Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control359()
        __ctrl.Add(item3)
        Dim item4 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control360()
        __ctrl.Add(item4)
        Dim item5 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control361()
        __ctrl.Add(item5)
        Dim item6 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control362()
        __ctrl.Add(item6)
        ' From item7 on, the items come from the builders above: item7 has Value "6" and item14
        ' has Value "13".
        Dim item7 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control363()
        __ctrl.Add(item7)
        Dim item8 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control364()
        __ctrl.Add(item8)
        Dim item9 As Global.Telerik.Web.UI.RadComboBoxItem = __BuildControl__control365()
        __ctrl.Add(item9)
        item10 = __BuildControl__control366()
        __ctrl.Add(item10)
        item11 = __BuildControl__control367()
        __ctrl.Add(item11)
        item12 = __BuildControl__control368()
        __ctrl.Add(item12)
        item13 = __BuildControl__control369()
        __ctrl.Add(item13)
        ' Final append. Anything added after this call would appear below the Value "13" entry.
        item14 = __BuildControl__control370()
        __ctrl.Add(item14)
    End Sub

    ''' <summary>
    ''' Creates the multi-select combo HideAuthenticationOptions and stores it in the page field of
    ''' the same name, so the page's other code can read its checked items. It then styles the combo
    ''' and fills it through __BuildControl__control356 before registering it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHideAuthenticationOptions() As Global.Telerik.Web.UI.RadComboBox
        Dim result As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBox()
        ' The field is assigned before any property is set, so the page field and the returned
        ' object are the same instance; code reading HideAuthenticationOptions sees exactly this
        ' combo.
        HideAuthenticationOptions = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' The ID gives the control its naming identity, from which the client-side ID is derived.
        ctrl.ID = "HideAuthenticationOptions"
        ' The skin named "Metro" is set after ApplyStyleSheetSkin, so it overrides any skin a
        ' theme assigned.
        ctrl.Skin = "Metro"
        ' With CausesValidation False, postbacks raised by this combo skip the page's validators.
        ctrl.CausesValidation = False
        ' Unit is a structure, so reassigning size to 300 px below creates a new value. Width
        ' keeps 330 px and MaxHeight gets 300 px.
        Dim size As New Global.System.Web.UI.WebControls.Unit(330.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Width = size
        size = New Global.System.Web.UI.WebControls.Unit(300.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxHeight = size
        ' CheckBoxes True makes each item checkable, so several options can be chosen at once.
        ' EnableCheckAllItemsCheckBox False omits the extra select-all checkbox, so each option
        ' has to be checked on its own.
        ctrl.CheckBoxes = True
        ctrl.EnableCheckAllItemsCheckBox = False
        ' The style goes through IAttributeAccessor.SetAttribute, which writes a raw HTML style
        ' attribute rather than a typed style property. It adds 5 px of top padding.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        ' Items are added after styling but before trace registration, so the combo is complete
        ' when it is handed to __PageInspector_SetTraceData.
        __BuildControl__control356(ctrl.Items)
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 87894
        traceData(3) = 1922
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Returns a literal of static HTML, not a server control. It closes the div, fieldset, cell,
    ''' row and table left open by earlier markup, then opens the time-based one-time password
    ''' fieldset and its inner div. It ends just after the clock-drift prompt, where the
    ''' TOTPMaxClockDrift textbox follows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control371() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        ' Doubled quotes inside the string produce literal quotation marks in the HTML:
        ' style=""width: 1130px; height: 100%;"" renders as style="width: 1130px; height: 100%;".
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    </div>" & vbCrLf &
            "                                </fieldset>" & vbCrLf &
            "                            </td>" & vbCrLf &
            "                        </tr>" & vbCrLf &
            vbCrLf &
            "                    </table>" & vbCrLf &
            "                    " & vbCrLf &
            "                    <br />" & vbCrLf &
            vbCrLf &
            "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
            "                    <legend class=""title"">Time-Based One-Time Password Settings</legend>" & vbCrLf &
            "                        <div style=""padding: 10px;"">" & vbCrLf &
            "                            Please specify settings for TOTP (Time-Based) One-Time Password Authentication below - TOTP can be hardware token or software based.<br /><br />" & vbCrLf &
            vbCrLf &
            "                            <strong>Allow hardware tokens to have a maximum Clock Drift of:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 89816
        traceData(3) = 800
        ' True here, matching every literal builder in this class, versus False for the controls
        ' that carry properties.
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Creates the clock-drift textbox and stores it in the TOTPMaxClockDrift field. Text starts
    ''' empty, so any value the page shows has to be assigned after this builder runs or come back
    ''' from the posted form.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTOTPMaxClockDrift() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        TOTPMaxClockDrift = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TOTPMaxClockDrift"
        ' MaxLength counts characters and is not a numeric range: "30" and "1000000" are both
        ' allowed by this setting.
        ctrl.MaxLength = 100
        Dim size As New Global.System.Web.UI.WebControls.Unit(300.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Width = size
        ' Text is set to empty explicitly; no default number of seconds is supplied here.
        ctrl.Text = ""
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 90616
        traceData(3) = 103
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Literal that finishes the drift prompt with its unit hint, then opens the prompt for the
    ''' default time step applied to new user accounts. It ends inside the div, so
    ''' TOTPDefaultTimeStep follows directly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control372() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        ' The leading space keeps the hint separate from the textbox rendered just before it.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(" specify in seconds" & vbCrLf &
            vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>Specify the default Time Step setting (seconds) which will apply to new user accounts added to Passwordstate:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 90719
        traceData(3) = 289
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Textbox for the default time step in seconds, held in the TOTPDefaultTimeStep field. It has
    ''' the same limits as the drift box: 100 characters, 300 px wide and empty at start.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTOTPDefaultTimeStep() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        TOTPDefaultTimeStep = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TOTPDefaultTimeStep"
        ' Only a character limit is set; no validator or numeric check is attached in this
        ' builder.
        ctrl.MaxLength = 100
        Dim size As New Global.System.Web.UI.WebControls.Unit(300.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Width = size
        ctrl.Text = ""
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 91008
        traceData(3) = 105
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Literal that closes the time-based fieldset and opens the counter-based one-time password
    ''' fieldset. It leaves the inner div open after the look-ahead prompt, where
    ''' HOTPLookAheadWindowSize is placed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control373() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        ' The hint "Generally 30 or 60 seconds" belongs to the time-step textbox that precedes
        ' this literal, which is why the literal starts with a space rather than markup.
        Dim ctrl As New Global.System.Web.UI.LiteralControl(" Generally 30 or 60 seconds" & vbCrLf &
            vbCrLf &
            "                            <br />" & vbCrLf &
            vbCrLf &
            "                        </div>" & vbCrLf &
            "                    </fieldset>" & vbCrLf &
            vbCrLf &
            "                    <br />" & vbCrLf &
            vbCrLf &
            "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
            "                    <legend class=""title"">Counter-Based One-Time Password Settings</legend>" & vbCrLf &
            "                        <div style=""padding: 10px;"">" & vbCrLf &
            "                            Please specify settings for HOTP (Counter-Based) One-Time Password Authentication below - HOTP can be hardware token or software based.<br /><br />" & vbCrLf &
            vbCrLf &
            "                            <strong>Specify the Look Ahead Window Size for finding a Counter match:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 91113
        traceData(3) = 739
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Textbox for the counter look-ahead window, stored in HOTPLookAheadWindowSize. The hint that
    ''' follows it describes the number as how many counters to look ahead to find a match.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHOTPLookAheadWindowSize() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        HOTPLookAheadWindowSize = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HOTPLookAheadWindowSize"
        ctrl.MaxLength = 100
        Dim size As New Global.System.Web.UI.WebControls.Unit(300.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Width = size
        ' Starts empty, like the other settings textboxes in this group.
        ctrl.Text = ""
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 91852
        traceData(3) = 109
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Literal that closes the look-ahead line with its hint and opens the prompt for the default
    ''' digit count, ahead of HOTPDefaultOTPDigits.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control374() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(" Look ahead (x) number of counters to find a match" & vbCrLf &
            vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>Specify the default number of Digits used for the One-Time Password:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 91961
        traceData(3) = 279
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Textbox for the default one-time password digit count, stored in HOTPDefaultOTPDigits. The
    ''' hint after it suggests 6 or 8, but nothing in this builder limits input to those values;
    ''' MaxLength 100 allows much longer text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHOTPDefaultOTPDigits() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        HOTPDefaultOTPDigits = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HOTPDefaultOTPDigits"
        ctrl.MaxLength = 100
        Dim size As New Global.System.Web.UI.WebControls.Unit(300.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Width = size
        ctrl.Text = ""
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 92240
        traceData(3) = 106
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Literal that closes the counter-based fieldset and opens the API settings fieldset; its text
    ''' says these settings are not needed for time- or counter-based tokens. It opens a
    ''' three-column table (label, 5 px spacer, input) and stops inside the input cell for
    ''' YubicoAPIUrl.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control375() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(" Generally 6 or 8 digits" & vbCrLf &
            vbCrLf &
            "                            <br />" & vbCrLf &
            vbCrLf &
            "                        </div>" & vbCrLf &
            "                    </fieldset>" & vbCrLf &
            "                        " & vbCrLf &
            "                    <br />" & vbCrLf &
            vbCrLf &
            "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
            "                    <legend class=""title"">YubiKey Authentication Settings</legend>" & vbCrLf &
            "                        <div style=""padding: 10px;"">" & vbCrLf &
            "                            Please specify settings for YubiKey OTP Authentication - this is for communicating with Yubico's API, and not needed if using either YubiKey TOTP or HOTP.<br /><br />" & vbCrLf &
            vbCrLf &
            "                            <table style=""padding: 0px; border: 0px;"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td style=""vertical-align: top;""><strong>Yubico API URL:</strong></td>" & vbCrLf &
            "                                    <td style=""vertical-align: top; width: 5px;""></td>" & vbCrLf &
            "                                    <td style=""vertical-align: top;"">")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 92346
        traceData(3) = 967
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' URL textbox stored in YubicoAPIUrl. It is wider than the one-time password boxes (400 px
    ''' versus 300 px) and is the only textbox here with MaxLength 200 instead of 100.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlYubicoAPIUrl() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        YubicoAPIUrl = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "YubicoAPIUrl"
        ctrl.MaxLength = 200
        Dim size As New Global.System.Web.UI.WebControls.Unit(400.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Width = size
        ctrl.Text = ""
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 93313
        traceData(3) = 98
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Literal that closes the URL cell and row and opens the client ID row. It ends inside the
    ''' input cell, so YubicoClientID follows directly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control376() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td style=""vertical-align: top;""><strong>Yubico API Client ID:</strong></td>" & vbCrLf &
            "                                    <td style=""vertical-align: top; width: 5px;""></td>" & vbCrLf &
            "                                    <td style=""vertical-align: top;"">")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 93411
        traceData(3) = 355
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Client ID textbox held in YubicoClientID: 400 px wide, 100 characters and in plain text
    ''' mode.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlYubicoClientID() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        YubicoClientID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "YubicoClientID"
        ctrl.MaxLength = 100
        Dim size As New Global.System.Web.UI.WebControls.Unit(400.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Width = size
        ctrl.Text = ""
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 93766
        traceData(3) = 100
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Mirrors the client ID literal for the secret key row, except that it begins with "
    ''' &lt;/td&gt;" with a leading space.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control377() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(" </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td style=""vertical-align: top;""><strong>Yubico API Secret Key:</strong></td>" & vbCrLf &
            "                                    <td style=""vertical-align: top; width: 5px;""></td>" & vbCrLf &
            "                                    <td style=""vertical-align: top;"">")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 93866
        traceData(3) = 357
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Secret key textbox stored in YubicoSecretKey. In password mode the browser masks typed
    ''' characters, and an ASP.NET password-mode TextBox does not write its Text into the rendered
    ''' page. A value set on the server is therefore not shown, and after a postback the box renders
    ''' empty unless the user types again.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlYubicoSecretKey() As Global.System.Web.UI.WebControls.TextBox
        Dim result As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As New Global.System.Web.UI.WebControls.TextBox()
        YubicoSecretKey = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "YubicoSecretKey"
        ctrl.MaxLength = 100
        Dim size As New Global.System.Web.UI.WebControls.Unit(400.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Width = size
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        ctrl.Text = ""
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 94223
        traceData(3) = 121
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' A line break and indentation only, with no markup, so the toggle button starts on its own
    ''' source line inside the secret key cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control378() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                        ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 94344
        traceData(3) = 42
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Image button placed beside the secret key box and stored in ToggleYubikeySecretButton. No
    ''' click handler is attached in this builder.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlToggleYubikeySecretButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim result As Global.System.Web.UI.WebControls.ImageButton
        Dim ctrl As New Global.System.Web.UI.WebControls.ImageButton()
        ToggleYubikeySecretButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ToggleYubikeySecretButton"
        ' "~/" is resolved against the application root at render time, so the image path stays
        ' valid whatever folder the page sits in.
        ctrl.ImageUrl = "~/images/zoomin.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        ctrl.ToolTip = "Click to toggle visibility"
        ' With CausesValidation False, the button posts back even while other fields on the page
        ' fail validation.
        ctrl.CausesValidation = False
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 94386
        traceData(3) = 181
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Literal that closes the secret key cell, the table and the API fieldset. It then opens the
    ''' primary site's SAML2 fieldset and the NameID prompt, ending where the SAMLNameID radio list
    ''' is inserted.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control379() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            vbCrLf &
            "                        </div>" & vbCrLf &
            "                    </fieldset>" & vbCrLf &
            vbCrLf &
            "                    <br />" & vbCrLf &
            vbCrLf &
            "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
            "                    <legend class=""title"">Primary Site's SAML2 Authentication Settings</legend>" & vbCrLf &
            "                        <div style=""padding: 10px;"">" & vbCrLf &
            "                            Please specify settings for your SAML2 Provider below for your Primary instance of Passwordstate.<br /><br />                             " & vbCrLf &
            vbCrLf &
            "                            <strong>Select which field in Passwordstate you want to compare against the SAML Response's Name Identifier - NameID:</strong> (this is also used for other SAML Settings below as well).<br />" & vbCrLf &
            "                            ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 94567
        traceData(3) = 860
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' List item for the NameID match field, with Value and Text both "UserID". ListItem is not a
    ''' server control, so unlike the combo items it gets no skin and no trace registration.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control381() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "UserID"
        ctrl.Text = "UserID"
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Value "EmailAddress" has no space while Text "Email Address" does. Code reading
    ''' SelectedValue sees "EmailAddress", not the displayed text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control382() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "EmailAddress"
        ctrl.Text = "Email Address"
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Third and last NameID choice, with Value and Text both "UserPrincipalName".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control383() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "UserPrincipalName"
        ctrl.Text = "UserPrincipalName"
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Appends the three NameID choices in display order: UserID, EmailAddress, UserPrincipalName.
    ''' None is marked Selected, so the list starts with nothing chosen until code sets a selection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control380(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim item1 As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control381()
        __ctrl.Add(item1)
        Dim item2 As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control382()
        __ctrl.Add(item2)
        Dim item3 As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control383()
        __ctrl.Add(item3)
    End Sub

    ''' <summary>
    ''' Radio list for the NameID match field, stored in SAMLNameID and filled by
    ''' __BuildControl__control380 after its layout is set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSAMLNameID() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim result As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        SAMLNameID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SAMLNameID"
        ' Horizontal renders the three radio buttons side by side rather than stacked.
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control380(ctrl.Items)
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 95427
        traceData(3) = 420
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Literal that follows the NameID radio list and opens the prompt for the authentication
    ''' option required after SAML sign-in. It ends where the next selector is placed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control384() As Global.System.Web.UI.LiteralControl
        Dim result As Global.System.Web.UI.LiteralControl
        Dim ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                        " & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                 " & vbCrLf &
            "                           <strong>After SAML Authentication is complete, require users to also perform the selected authentication option below:</strong> (this is also used for other SAML Settings below as well).<br />" & vbCrLf &
            "                            ")
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 95847
        traceData(3) = 364
        traceData(4) = True
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Placeholder entry with Value "0" and text "-- Select Authentication Option --". Value "0"
    ''' marks that nothing is chosen, distinct from the entries with Values "1" and "2" built next.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control386() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "-- Select Authentication Option --"
        ctrl.Value = "0"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 96442
        traceData(3) = 79
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Option with Value "1", built like the placeholder: skin first, then Text and Value, then
    ''' trace registration.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control387() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "AuthAnvil Authentication"
        ctrl.Value = "1"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 96552
        traceData(3) = 69
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Option with Value "2", built in the same way; each call creates a fresh instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control388() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim result As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Duo Authentication"
        ctrl.Value = "2"
        Dim page As admin_systemsettings_default_aspx = Me
        Dim traceData(4) As Object
        traceData(0) = ctrl
        traceData(1) = Nothing
        traceData(2) = 96652
        traceData(3) = 63
        traceData(4) = False
        page.__PageInspector_SetTraceData(traceData)
        result = ctrl
        Return result
    End Function

End Class
End Namespace
