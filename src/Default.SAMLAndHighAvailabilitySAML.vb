' Builds, one function per control, the widgets of a settings form for SAML2 sign-in: a combo of
' follow-up authentication methods, a certificate box, a certificate hash type combo, identity
' provider URL boxes, an audience restriction box and a logout URL box, and then the same inputs
' again for a high availability site. Each builder creates a control and stores it in the matching
' page field where one exists. It then applies the page's stylesheet skin, sets fixed properties
' and returns the control. Item builders feed collection fillers such as
' __BuildControl__control385, which the combo builders call with their new Items collection.
' Literal builders return the HTML labels and fieldset markup that sit between the inputs.
Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <DebuggerNonUserCode>
    Private Function __BuildControl__control389() As Global.Telerik.Web.UI.RadComboBoxItem
        ' A fresh item is made on every call, so each combo gets its own item objects and no two
        ' builds share one.
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        ' The skin is applied before Text and Value are set, so the values assigned below win over
        ' any value a stylesheet skin gives for the same properties.
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Email Temporary Pin Code"
        ' Value is text, not a number: code that reads this choice gets the string "3", and
        ' comparing these values as strings would put "10" before "3".
        item.Value = "3"
        ' The item is handed to __PageInspector_SetTraceData with two fixed numbers and False. In
        ' this file the last element is True for every literal control and False for every item,
        ' combo and text box.
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 96746, 69, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control390() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Google Authenticator"
        ' Each item builder here sets a Value one higher than the previous builder, running from
        ' "3" in control389 to "10" in control396.
        item.Value = "4"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 96846, 65, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control391() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "One-Time Password"
        item.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 96942, 62, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control392() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "RADIUS Authentication"
        ' "6" sits between "5" from control391 and "7" from control393, matching this item's
        ' position in control385.
        item.Value = "6"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 97035, 66, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control393() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "RSA SecurID Authentication"
        item.Value = "7"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 97132, 71, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control394() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SafeNet Authentication"
        item.Value = "8"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 97234, 67, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control395() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ScramblePad Authentication"
        item.Value = "9"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 97332, 71, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control396() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "YubiKey Authentication"
        ' "10" ends the sequence and is the only two-character value among these eight items.
        item.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 97434, 68, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control385(ByVal items As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control386()
        ' Add order is display order, and moving a call changes both the list position and the
        ' index of the item.
        items.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control387()
        items.Add(item2)
        Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control388()
        items.Add(item3)
        Dim item4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control389()
        items.Add(item4)
        Dim item5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control390()
        items.Add(item5)
        Dim item6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control391()
        items.Add(item6)
        Dim item7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control392()
        items.Add(item7)
        Dim item8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control393()
        items.Add(item8)
        Dim item9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control394()
        items.Add(item9)
        Dim item10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control395()
        items.Add(item10)
        ' The eleventh and last item added, so it stays at the bottom of the drop-down list.
        Dim item11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control396()
        items.Add(item11)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlPostSAMLAuthentication() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As New Global.Telerik.Web.UI.RadComboBox()
        ' The page field is assigned before any property is set, so other page code that uses
        ' PostSAMLAuthentication works on this same instance.
        Me.PostSAMLAuthentication = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "PostSAMLAuthentication"
        ' The Telerik skin name is set after ApplyStyleSheetSkin, so it replaces any Skin value
        ' that came from the stylesheet theme.
        comboBox.Skin = "Metro"
        ' With CausesValidation set to False, a postback raised by this combo does not run the
        ' page's validators.
        comboBox.CausesValidation = False
        comboBox.Width = New Global.System.Web.UI.WebControls.Unit(330.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The box itself is fixed at 330 pixels wide, and the open list is limited to 300 pixels
        ' in height.
        comboBox.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The padding is passed as a plain attribute string through IAttributeAccessor rather than
        ' through a typed style property.
        CType(comboBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        ' Items are added after the combo's own properties are set and only once per build.
        ' Calling this filler again on the same collection would add all eleven items a second
        ' time.
        Me.__BuildControl__control385(comboBox.Items)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 96211, 1381, False})
        Return comboBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control397() As Global.System.Web.UI.LiteralControl
        ' This is markup text only: two breaks and the bold label for the certificate box. The
        ' leading CR LF pairs and spaces only repeat the source layout.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>X.509 Certificate:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                            ")
        ' True is passed here, as it is for every literal in this file.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 97592, 177, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlSAMLCertificate() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        ' The field is set first, so page code reading SAMLCertificate sees the same box that is
        ' returned and styled here.
        Me.SAMLCertificate = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SAMLCertificate"
        ' MultiLine renders a textarea seven rows high. No MaxLength is set, so no length limit is
        ' given for pasted certificate text.
        textBox.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        textBox.Rows = 7
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The box starts empty, and a value posted back by the user or assigned later by page code
        ' replaces it.
        textBox.Text = ""
        ' overflow-y auto lets a long certificate scroll inside the seven visible rows.
        CType(textBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow-y: auto;")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 97769, 141, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control398() As Global.System.Web.UI.LiteralControl
        ' This label precedes the certificate hash combo and has a single break after the heading,
        ' where the other labels have a separate break line.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>Certificate Type</strong><br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 97910, 143, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control400() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SHA1"
        ' Text and Value are the same string, so the label shown and the value stored are both
        ' "SHA1".
        item.Value = "SHA1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 98205, 52, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control401() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SHA256"
        item.Value = "SHA256"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 98291, 56, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control399(ByVal items As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control400()
        items.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control401()
        items.Add(item2)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlSAMLCertType() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As New Global.Telerik.Web.UI.RadComboBox()
        ' As with PostSAMLAuthentication, the field is assigned before any other setup.
        Me.SAMLCertType = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "SAMLCertType"
        comboBox.Skin = "Metro"
        ' The width is 145 pixels, against 330 for the authentication combo. CausesValidation is
        ' not set, so this combo keeps the control's default.
        comboBox.Width = New Global.System.Web.UI.WebControls.Unit(145.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The two SHA items are added only after the width and skin are set, which is the same
        ' order PostSAMLAuthentication uses.
        Me.__BuildControl__control399(comboBox.Items)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 98053, 384, False})
        Return comboBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control402() As Global.System.Web.UI.LiteralControl
        ' This is the label markup for the primary site's target URL box.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                            " & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>IDP Target URL:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 98437, 204, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlSAMLIDPTargetURL() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        ' SAMLIDPTargetURL holds this box, so the setting can be read from the field after
        ' postback.
        Me.SAMLIDPTargetURL = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SAMLIDPTargetURL"
        ' MaxLength 1000 is rendered as the input's maxlength, which the browser enforces while
        ' the user types. The control does not cut the posted value.
        textBox.MaxLength = 1000
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The box starts blank, in the same way as the other text inputs in this file.
        textBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 98641, 103, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control403() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>IDP Issuer URL:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 98744, 174, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlSAMLIDPIssuerURL() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        ' This field is separate from SAMLIDPTargetURL even though both boxes share the same size
        ' and limit.
        Me.SAMLIDPIssuerURL = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SAMLIDPIssuerURL"
        ' This box has the same 1000-character limit and 750-pixel width as the target URL box.
        textBox.MaxLength = 1000
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 98918, 103, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control404() As Global.System.Web.UI.LiteralControl
        ' This label has a note in parentheses saying when the audience value is mandatory.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>Audience Restriction:</strong> (Mandatory for Azure AD and AFDS)" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 99021, 214, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlSAMLAudienceRestriction() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        Me.SAMLAudienceRestriction = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SAMLAudienceRestriction"
        ' The limit here is 100 characters, against 1000 for the URL boxes. A pasted value of 150
        ' characters is therefore stopped at 100 in the browser.
        textBox.MaxLength = 100
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 99235, 109, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control405() As Global.System.Web.UI.LiteralControl
        ' This label has a note that the user is redirected to this address on logging out.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                            " & vbCrLf &
            "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>Logout URL:</strong> (You will be redirected to this URL when you log out of Passwordstate)" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 99344, 269, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlSAMLLogoutURL() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        Me.SAMLLogoutURL = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "SAMLLogoutURL"
        ' This box has the same 1000-character limit as the other URL boxes.
        textBox.MaxLength = 1000
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 99613, 100, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control406() As Global.System.Web.UI.LiteralControl
        ' Unlike the other literals, this one closes a div and a fieldset that it did not open,
        ' then opens a new fieldset and div. The HTML therefore balances only together with the
        ' markup around it in the page's control order. It also carries the heading, the intro
        ' sentence and the certificate label of the high availability section.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                            <br />" & vbCrLf &
            "                        </div>" & vbCrLf &
            "                    </fieldset>" & vbCrLf &
            "                        " & vbCrLf &
            "                    <br />" & vbCrLf & vbCrLf &
            "                     <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf &
            "                    <legend class=""title"">High Availability Site's SAML2 Authentication Settings</legend>" & vbCrLf &
            "                        <div style=""padding: 10px;"">" & vbCrLf &
            "                            Please specify settings for your SAML2 Provider below for your High Availability instance of Passwordstate - this is only required if you use a different URL for your High Availability site.<br /><br />" & vbCrLf &
            "                                                        " & vbCrLf &
            "                            <strong>X.509 Certificate:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 99713, 815, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlHASAMLCertificate() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        ' HASAMLCertificate is separate from SAMLCertificate, so the certificates of the two sites
        ' are held and read independently.
        Me.HASAMLCertificate = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HASAMLCertificate"
        textBox.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        ' The box is seven rows high, the same size as SAMLCertificate, so both sections look
        ' alike.
        textBox.Rows = 7
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Text = ""
        ' It uses the same scrolling style as the primary certificate box.
        CType(textBox, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow-y: auto;")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 100528, 143, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control407() As Global.System.Web.UI.LiteralControl
        ' The text is the same as control398, but it is built as its own literal for the second
        ' section.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>Certificate Type</strong><br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 100671, 145, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control409() As Global.Telerik.Web.UI.RadComboBoxItem
        ' These are new item objects, separate from control400 and control401, so the two
        ' certificate type combos never share items.
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SHA1"
        item.Value = "SHA1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 100970, 52, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control410() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SHA256"
        item.Value = "SHA256"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 101056, 56, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control408(ByVal items As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control409()
        items.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control410()
        items.Add(item2)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlHASAMLCertType() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As New Global.Telerik.Web.UI.RadComboBox()
        ' HASAMLCertType is assigned before setup, in the same way as SAMLCertType.
        Me.HASAMLCertType = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "HASAMLCertType"
        comboBox.Skin = "Metro"
        ' The width is 145 pixels, the same as the primary site's certificate type combo.
        comboBox.Width = New Global.System.Web.UI.WebControls.Unit(145.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control408(comboBox.Items)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 100816, 386, False})
        Return comboBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control411() As Global.System.Web.UI.LiteralControl
        ' The opening is shorter than control402, with one CR LF and no blank indented line, but
        ' the label text is the same.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>IDP Target URL:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 101202, 172, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlHASAMLIDPTargetURL() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        ' HASAMLIDPTargetURL keeps the high availability target URL apart from SAMLIDPTargetURL.
        Me.HASAMLIDPTargetURL = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HASAMLIDPTargetURL"
        ' The 1000-character browser limit matches the primary site's target URL box.
        textBox.MaxLength = 1000
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 101374, 105, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control412() As Global.System.Web.UI.LiteralControl
        ' This label repeats the issuer URL heading for the high availability section.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>IDP Issuer URL:</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 101479, 174, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlHASAMLIDPIssuerURL() As Global.System.Web.UI.WebControls.TextBox
        Dim textBox As New Global.System.Web.UI.WebControls.TextBox()
        ' HASAMLIDPIssuerURL is the second site's counterpart of SAMLIDPIssuerURL.
        Me.HASAMLIDPIssuerURL = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HASAMLIDPIssuerURL"
        ' The limit and width match the primary issuer URL box.
        textBox.MaxLength = 1000
        textBox.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 101653, 105, False})
        Return textBox
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control413() As Global.System.Web.UI.LiteralControl
        ' This is the label for the high availability audience restriction. Its text is the same
        ' as control404, including the note in parentheses.
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "                            <br /><br />" & vbCrLf & vbCrLf &
            "                            <strong>Audience Restriction:</strong> (Mandatory for Azure AD and AFDS)" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                            ")
        ' True is passed here, as for every literal in this file, along with this literal's own
        ' pair of numbers.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 101758, 214, True})
        Return literal
    End Function
End Class
End Namespace
