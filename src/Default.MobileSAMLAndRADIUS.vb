' Builds the server controls for one stretch of an admin settings page: the end of a
' high-availability SAML section, a mobile-client SAML2 section and a RADIUS section. Each input
' builder creates one control, stores it in a page field so page logic can read or fill it,
' applies the stylesheet skin before its own properties, and registers it with
' __PageInspector_SetTraceData. The literal builders carry raw HTML fragments that open and close
' fieldsets, divs, table rows and cells around the inputs. That markup is only well formed when
' fragments and inputs render interleaved in the order the fragments imply; for example, one
' fragment ends inside an open cell and the next starts with its closing tag. Item builders fill
' the certificate-type combo box and the read-only radio list with fixed text/value pairs.
Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Creates the single-line audience restriction box for the high-availability SAML settings.
    ''' DebuggerNonUserCode makes the debugger step over this method when Just My Code is on, as it
    ''' does for every builder here. The field is assigned before any property is set, so code
    ''' holding Me.HASAMLAudienceRestriction sees the same instance this method configures.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHASAMLAudienceRestriction() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.HASAMLAudienceRestriction = __ctrl
        ' The skin is applied first: theme values land here, then the explicit ID, MaxLength,
        ' Width and Text below override anything the skin set. Moving this call after them would
        ' let the skin win instead.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HASAMLAudienceRestriction"
        ' MaxLength only renders the maxlength attribute, so it caps typing in the browser at 100
        ' characters but does not bound what a posted value may contain.
        __ctrl.MaxLength = 100
        ' 750.0R is a Double literal, so the box renders 750 pixels wide, the same width as the
        ' other SAML boxes in this file.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The box starts blank, so it shows nothing unless a value is assigned later or restored
        ' from posted data.
        __ctrl.Text = ""
        ' Registers the control with the page inspector hook. Input controls pass False as the
        ' last element and literal fragments pass True, and each control passes its own fixed
        ' numbers.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101972, 111, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Emits two line breaks and the bold Logout URL label that sit above HASAMLLogoutURL. The
    ''' trailing indentation leaves the text box on the line after the final &lt;br /&gt;. The text
    ''' is identical to __BuildControl__control423's.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control414() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>Logout URL:</strong> (You will be redirected to this URL when you log out of Passwordstate)" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102083, 241, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Logout URL box for the high-availability SAML settings. It allows 1000 characters, ten times
    ''' the audience restriction's 100, which is the same cap the other URL boxes here use.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHASAMLLogoutURL() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.HASAMLLogoutURL = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HASAMLLogoutURL"
        __ctrl.MaxLength = 1000
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102324, 102, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the div and fieldset of the high-availability SAML section, then opens the
    ''' mobile-client SAML2 fieldset, its padded div, the intro sentence and the X.509 Certificate
    ''' label. The div and fieldset opened here stay open until __BuildControl__control424 closes
    ''' them, so every mobile SAML input built below renders inside this group.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control415() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                        </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & "                        " & vbCrLf & "                    <br />" & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">Mobile Client SAML2 Authentication Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            Please specify settings for your SAML2 Provider below for the Mobile Client.<br /><br />" & vbCrLf & "                                                        " & vbCrLf & "                            <strong>X.509 Certificate:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102426, 687, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the certificate entry box for the mobile-client SAML settings and stores it in
    ''' MobileSAMLCertificate before styling it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileSAMLCertificate() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.MobileSAMLCertificate = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MobileSAMLCertificate"
        ' MultiLine renders a textarea, and Rows 7 sets its visible height. No MaxLength is set,
        ' and ASP.NET would not render one for a multi-line box anyway.
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Rows = 7
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = ""
        ' Written through IAttributeAccessor as a raw style attribute, so a scroll bar appears
        ' only when the pasted certificate runs past the seven visible rows.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "overflow-y: auto;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103113, 147, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the certificate block with two breaks and emits the bold Certificate Type label for
    ''' the combo box that follows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control416() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & "                            " & vbCrLf & "                            <strong>Certificate Type</strong><br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103260, 173, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' First hash choice for the certificate type. Text and Value are both "SHA1", so the shown
    ''' label and the value read back are the same string.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control418() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "SHA1"
        __ctrl.Value = "SHA1"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103591, 52, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second hash choice. As with the first, Text and Value are both "SHA256", so either property
    ''' yields that string.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control419() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "SHA256"
        __ctrl.Value = "SHA256"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103677, 56, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the combo box's item collection in a fixed order: SHA1 at index 0, then SHA256 at
    ''' index 1. Swapping the two calls swaps those indexes, which matters to any code that selects
    ''' an item by index rather than by value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control417(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control418()
        __ctrl.Add(__item1)
        Dim __item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control419()
        __ctrl.Add(__item2)
    End Sub

    ''' <summary>
    ''' Builds the certificate-type combo box and stores it in MobileSAMLCertType. Skin "Metro"
    ''' picks a Telerik visual skin, which is separate from the ASP.NET theme applied by
    ''' ApplyStyleSheetSkin. At 145 pixels the box is far narrower than the 750-pixel text boxes,
    ''' since it only holds short hash names.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileSAMLCertType() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.MobileSAMLCertType = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MobileSAMLCertType"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(145.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The items are added before the trace call, so the registered control already holds both
        ' choices.
        Me.__BuildControl__control417(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103433, 390, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Starts with a single line break rather than two, adds two &lt;br /&gt; tags after the combo
    ''' box, and emits the bold IDP Target URL label.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control420() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>IDP Target URL:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103823, 172, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Target URL box for the mobile-client identity provider, stored in MobileSAMLIDPTargetURL. It
    ''' has the same 1000-character cap and 750-pixel width as the other URL boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileSAMLIDPTargetURL() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.MobileSAMLIDPTargetURL = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MobileSAMLIDPTargetURL"
        __ctrl.MaxLength = 1000
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103995, 109, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Emits two breaks and the bold IDP Issuer URL label above the issuer box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control421() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>IDP Issuer URL:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104104, 174, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Issuer URL box for the mobile-client identity provider. Its limits match the target URL box:
    ''' 1000 characters and 750 pixels.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileSAMLIDPIssuerURL() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.MobileSAMLIDPIssuerURL = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MobileSAMLIDPIssuerURL"
        __ctrl.MaxLength = 1000
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104278, 109, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Emits the Audience Restriction label, which also marks the field as mandatory for two named
    ''' identity providers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control422() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>Audience Restriction:</strong> (Mandatory for Azure AD and AFDS)" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104387, 214, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Audience restriction box for the mobile client. Its 100-character cap matches the
    ''' high-availability counterpart built by __BuildControlHASAMLAudienceRestriction.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileSAMLAudienceRestriction() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.MobileSAMLAudienceRestriction = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MobileSAMLAudienceRestriction"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104601, 115, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same Logout URL label text as __BuildControl__control414, repeated so the mobile section has
    ''' its own label above MobileSAMLLogoutURL.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control423() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br /><br />" & vbCrLf & vbCrLf & "                            <strong>Logout URL:</strong> (You will be redirected to this URL when you log out of Passwordstate)" & vbCrLf & "                            <br />" & vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104716, 241, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Logout URL box for the mobile client, stored in MobileSAMLLogoutURL, with a 1000-character
    ''' cap.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileSAMLLogoutURL() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.MobileSAMLLogoutURL = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MobileSAMLLogoutURL"
        __ctrl.MaxLength = 1000
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(750.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104957, 106, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the mobile SAML div and fieldset and opens the RADIUS fieldset, its intro text and a
    ''' borderless table. Each row in that table has three cells: a 230-pixel label, a 10-pixel
    ''' spacer and a value cell. The fragment ends inside the open value cell of the server IP row,
    ''' so RADIUSServerIP must render immediately after it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control424() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            <br />" & vbCrLf & "                        </div>" & vbCrLf & "                    </fieldset>" & vbCrLf & "                        " & vbCrLf & "                    <br />" & vbCrLf & vbCrLf & "                    <fieldset style=""width: 1130px; height: 100%;"">" & vbCrLf & "                    <legend class=""title"">RADIUS Authentication Settings</legend>" & vbCrLf & "                        <div style=""padding: 10px;"">" & vbCrLf & "                            Please specify settings for your RADIUS server below.<br /><br />" & vbCrLf & vbCrLf & "                            <table style=""border: 0px; padding: 0px;"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 230px; vertical-align: top;""><strong>Server IP Address of RADIUS Server:</strong></td>" & vbCrLf & "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & "                                    <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105063, 880, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Server address box for RADIUS. It is 400 pixels wide, narrower than the 750-pixel SAML
    ''' boxes, as are all the RADIUS boxes in this table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSServerIP() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.RADIUSServerIP = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RADIUSServerIP"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105943, 100, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the server IP cell and row, then opens the Server Port Number row and leaves its
    ''' value cell open for RADIUSServerPort.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control425() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 230px; vertical-align: top;""><strong>Server Port Number:</strong></td>" & vbCrLf & "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & "                                    <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106043, 374, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Port box for RADIUS. It is a plain text box, so the port arrives as text with a
    ''' 100-character browser-side cap.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSServerPort() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.RADIUSServerPort = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RADIUSServerPort"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106417, 102, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the port cell and row and opens the RADIUS Secret row. Unlike
    ''' __BuildControl__control425, the closing &lt;/tr&gt; and the next &lt;tr&gt; share one line.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control426() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr><tr>" & vbCrLf & "                                    <td style=""width: 230px; vertical-align: top;""><strong>RADIUS Secret:</strong></td>" & vbCrLf & "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & "                                    <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106519, 335, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Shared secret box for RADIUS, with the same 100-character cap and 400-pixel width as its
    ''' neighbours.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSSecret() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.RADIUSSecret = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RADIUSSecret"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106854, 98, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the secret row and opens the Number of Retries row, leaving its value cell open.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control427() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr><tr>" & vbCrLf & "                                    <td style=""width: 230px; vertical-align: top;""><strong>Number of Retries:</strong></td>" & vbCrLf & "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & "                                    <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106952, 339, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Retry count box for RADIUS; like the port, the count is entered as free text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSRetries() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.RADIUSRetries = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RADIUSRetries"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 107291, 99, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the retries row and opens the Send Timeout row, leaving the value cell open for
    ''' RADIUSSendTimeout.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control428() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr><tr>" & vbCrLf & "                                    <td style=""width: 230px; vertical-align: top;""><strong>Send Timeout:</strong></td>" & vbCrLf & "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & "                                    <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 107390, 334, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Send timeout box. The unit text appears after it because the next fragment begins with " in
    ''' seconds".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSSendTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.RADIUSSendTimeout = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RADIUSSendTimeout"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 107724, 103, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Begins with " in seconds" before &lt;/td&gt;, so the unit renders right after the send
    ''' timeout box inside the same cell. It then opens the Receive Timeout row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control429() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(" in seconds</td>" & vbCrLf & "                                </tr><tr>" & vbCrLf & "                                    <td style=""width: 230px; vertical-align: top;""><strong>Receive Timeout:</strong></td>" & vbCrLf & "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & "                                    <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 107827, 348, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Receive timeout box. Its unit label likewise comes from the start of
    ''' __BuildControl__control430.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSReceiveTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.RADIUSReceiveTimeout = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RADIUSReceiveTimeout"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 108175, 106, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Appends " in seconds" after the receive timeout box, then opens the Time to Live (TTL) row.
    ''' The following fragment starts directly with &lt;/td&gt;, so no unit text follows the TTL
    ''' box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control430() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(" in seconds</td>" & vbCrLf & "                                </tr><tr>" & vbCrLf & "                                    <td style=""width: 230px; vertical-align: top;""><strong>Time to Live (TTL):</strong></td>" & vbCrLf & "                                    <td style=""width: 10px; vertical-align: top;"">&nbsp;</td>" & vbCrLf & "                                    <td style=""vertical-align: top;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 108281, 351, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' TTL box for RADIUS, with the same 100-character cap and 400-pixel width as the rest of the
    ''' table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSTTL() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox()
        Me.RADIUSTTL = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RADIUSTTL"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(400.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 108632, 95, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the TTL row and the whole table, then emits the label for the option that makes the
    ''' RADIUS username field on the login screen read only.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control431() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("</td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>   " & vbCrLf & "                            " & vbCrLf & "                            <br />" & vbCrLf & "                            <strong>Make the RADIUS Username field on the login screen read only:</strong>" & vbCrLf & "                            <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 108727, 329, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The Yes choice carries the string "True", which Boolean.Parse accepts. ListItem is not a
    ''' Control, so unlike the other builders this one makes no skin or trace call.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control433() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    ''' <summary>
    ''' The No choice carries "False", so the selected value parses straight to a Boolean, just as
    ''' the Yes choice does.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control434() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem
        __ctrl = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Yes at index 0 and No at index 1. Neither item is marked Selected, so neither option
    ''' starts checked.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control432(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __item1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control433()
        __ctrl.Add(__item1)
        Dim __item2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control434()
        __ctrl.Add(__item2)
    End Sub

    ''' <summary>
    ''' Read-only username option, stored in RADIUSUsernameReadOnly. Horizontal repeat puts Yes and
    ''' No side by side. Because no item is preselected, SelectedIndex stays -1 until page code or
    ''' posted data picks one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSUsernameReadOnly() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.RADIUSUsernameReadOnly = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RADIUSUsernameReadOnly"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control432(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109056, 307, False})
        Return __ctrl
    End Function
End Class
End Namespace
