' Builds part of a system settings page's control tree: static HTML fragments for three
' allowed-IP-range fieldsets, two multiline text boxes for web-site and API ranges, a text box for
' an inactivity timeout, and a Telerik combo box of ways to authenticate visitors from outside the
' allowed ranges. Each builder creates one control, stores it in its page field when it has one,
' applies the page's stylesheet skin before setting explicit properties, records trace data and
' returns it. The literal fragments open and close HTML table cells around the input controls, so
' the markup is only well formed when the pieces are added in sequence: fragment, input, fragment.
' The combo box items come from separate builders and are added to its Items collection in one
' fixed order.
Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Opens the first fieldset and ends with a table cell left open, which
    ''' __BuildControl__control177 closes, so the AllowedIPRanges text box has to sit between the
    ''' two. DebuggerNonUserCode lets the debugger step over this builder. The help text describes
    ''' the expected formats (wildcards, a hyphenated start-end range or a single address, one per
    ''' line), but nothing in this builder parses them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control176() As Global.System.Web.UI.LiteralControl
        ' The vbCrLf breaks and leading spaces only shape the rendered HTML source. The visible
        ' line breaks come from the br tags.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                    <div style=""padding: 10px;"">   " & vbCrLf &
            "                    <br />" & vbCrLf &
            "                        By default, all IP Addresses are allowed to make access the Passwordstate web site and make calls to the API. If you want to restrict which IP Addresses can do this, you can <strong>specify the Allowed IP Ranges below</strong>.<br /><br />" & vbCrLf &
            "                        <strong>Note 1:</strong> You can specify ranges in the format of 192.168.1.*, 192.168.*.*, 192.*.*.*, 192.168.1.1-192.168.2.254, or you can specify individual IP Addresses such as 192.168.1.50<br />" & vbCrLf &
            "                        <strong>Note 2:</strong> Specify one IP Address or range per line<br />" & vbCrLf &
            "                        <strong>Note 3:</strong> Regardless of the settings below, you will always be able to access Passwordstate if logged into your web server directly, or via the Emergency Access account<br /><br />" & vbCrLf &
            vbCrLf &
            "                         <fieldset style=""height: 100%;"">" & vbCrLf &
            "                          <legend class=""title"">Web Site Allowed IP Ranges</legend>" & vbCrLf &
            "                            Specify the Allowed IP Ranges for accessing the Passwordstate web site below.<br /><br />" & vbCrLf &
            vbCrLf &
            "                            <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""top"" style=""height: 35px;"">")
        ' The new control is paired with fixed values for the trace call. The last element is True
        ' for every literal fragment in this class and False for every text box, combo box and
        ' combo item.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 49204, 1339, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the multiline box for web-site allowed ranges, sized at 950 px wide and 7 rows tall
    ''' so several one-per-line entries are visible at once.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAllowedIPRanges() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        ' Storing the control in the page field lets the page's other code read the entered ranges
        ' on postback and show saved ones. Without this assignment the field would stay Nothing.
        Me.AllowedIPRanges = __ctrl
        ' The skin is applied first so that the explicit ID, width, mode and row settings below
        ' override any matching skin values.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID also becomes part of the posted form key, so renaming it would stop a posted
        ' value from being loaded back into this box.
        __ctrl.ID = "AllowedIPRanges"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(950.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' MultiLine renders a textarea, which is what makes Rows take effect. In single-line mode
        ' Rows would be ignored.
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Rows = 7
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50543, 107, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the cell opened by __BuildControl__control176, ends the table, and writes the label
    ''' for the DeniedIPAuthOption combo box. The fragment ends mid-line so the combo box renders
    ''' directly after the label and its non-breaking space.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control177() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            vbCrLf &
            "                            <br />" & vbCrLf &
            "                            <strong>If the Passwordstate web site is accessed outside of one of the IP Ranges listed above, force the user to authenticate using the following method:</strong>" & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>Authentication Option:</strong>&nbsp;" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 50650, 498, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' First of the 24 option items, and the combo box lists them in the order
    ''' __BuildControl__control178 adds them. Value 0 is the choice that refuses access outright
    ''' instead of asking for another sign-in step.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control179() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Deny Access Altogether"
        ' Values are strings, not positions. Across the 24 items they cover 0 through 23 exactly
        ' once each but do not follow display order, so code reading the selection should use
        ' Value rather than the item's index.
        __ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51349, 67, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Items 180 to 190 are the combined choices that pair manual AD sign-in with a second method.
    ''' Their values run 1, 2, 3, 4, 9, 11, 13, 15, 17, 20, 22.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control180() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD Authentication"
        __ctrl.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51450, 69, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Each combined item has a standalone counterpart among items 191 to 202 with a higher value.
    ''' For example, this item's 2 pairs with 5 for the same method alone, and the emailed pin
    ''' code's 9 pairs with 10.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control181() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and Google Authenticator"
        __ctrl.Value = "2"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51553, 79, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control182() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and RSA SecurID Authentication"
        __ctrl.Value = "3"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51666, 85, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control183() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and ScramblePad Authentication"
        __ctrl.Value = "4"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51785, 85, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Value 9 follows 4 rather than 5 because 5 through 8 belong to standalone items added later.
    ''' A new item needs an unused value, and since 0 through 23 are all taken, 24 is the next free
    ''' one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control184() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and Email Temporary Pin Code"
        __ctrl.Value = "9"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51904, 83, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control185() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and AuthAnvil Authentication"
        __ctrl.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52021, 84, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control186() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and Duo Authentication"
        __ctrl.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52139, 78, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control187() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and SafeNet Authentication"
        __ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52251, 82, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control188() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and One-Time Password"
        __ctrl.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52367, 77, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control189() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and RADIUS Authentication"
        __ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52478, 81, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control190() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and YubiKey Authentication"
        __ctrl.Value = "22"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52593, 82, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Items 191 to 202 are the standalone methods without manual AD sign-in, listed after all
    ''' combined items. Their values are 5, 6, 7, 10, 12, 14, 16, 18, 8, 19, 21, 23.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control191() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Google Authenticator"
        __ctrl.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52709, 65, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control192() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "RSA SecurID Authentication"
        __ctrl.Value = "6"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52808, 71, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control193() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "ScramblePad Authentication"
        __ctrl.Value = "7"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52913, 71, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control194() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Email Temporary Pin Code"
        __ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53018, 70, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control195() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "AuthAnvil Authentication"
        __ctrl.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53122, 70, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control196() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Duo Authentication"
        __ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53226, 64, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control197() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "SafeNet Authentication"
        __ctrl.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53324, 68, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control198() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "One-Time Password"
        __ctrl.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53426, 63, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Value 8 falls between 7 and 9 numerically but is listed near the end, after the one-time
    ''' password item, which again shows that list position and value are independent.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control199() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Separate Password"
        __ctrl.Value = "8"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53523, 62, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' This item has no combined counterpart: among 17 through 23, only 19 is not part of a
    ''' combined/standalone pair.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control200() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "SAML2 Authentication"
        __ctrl.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53619, 66, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control201() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "RADIUS Authentication"
        __ctrl.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53719, 67, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Last item added, so it ends the list, and its value 23 is the highest in use.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control202() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "YubiKey Authentication"
        __ctrl.Value = "23"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53822, 68, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the given Items collection in one fixed sequence, combined items first and then
    ''' standalone items. Add appends, so display order is exactly this call order. Each call builds
    ''' new items, so calling it twice on the same collection would list every option twice.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control178(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control179()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control180()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control181()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control182()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control183()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control184()
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control185()
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control186()
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control187()
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control188()
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control189()
        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control190()
        __ctrl.Add(__ctrl12)
        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control191()
        __ctrl.Add(__ctrl13)
        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control192()
        __ctrl.Add(__ctrl14)
        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control193()
        __ctrl.Add(__ctrl15)
        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control194()
        __ctrl.Add(__ctrl16)
        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control195()
        __ctrl.Add(__ctrl17)
        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control196()
        __ctrl.Add(__ctrl18)
        Dim __ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control197()
        __ctrl.Add(__ctrl19)
        Dim __ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control198()
        __ctrl.Add(__ctrl20)
        Dim __ctrl21 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control199()
        __ctrl.Add(__ctrl21)
        Dim __ctrl22 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control200()
        __ctrl.Add(__ctrl22)
        Dim __ctrl23 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control201()
        __ctrl.Add(__ctrl23)
        Dim __ctrl24 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control202()
        __ctrl.Add(__ctrl24)
    End Sub

    ''' <summary>
    ''' Builds the combo box whose selected item decides how visitors from outside the allowed
    ''' ranges must authenticate, and fills its items before returning it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDeniedIPAuthOption() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        ' The page field gives the page's other code access to the selected value on postback.
        Me.DeniedIPAuthOption = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DeniedIPAuthOption"
        ' Set after ApplyStyleSheetSkin, so this explicit Telerik skin name takes precedence over
        ' any skin-file value.
        __ctrl.Skin = "Metro"
        ' With CausesValidation False, a postback raised by this combo box does not run the page's
        ' validators.
        __ctrl.CausesValidation = False
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(330.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Caps the open dropdown at 300 px, so if the 24 items need more height than that the list
        ' scrolls.
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Passing Items rather than the combo box limits __BuildControl__control178 to adding
        ' entries.
        Me.__BuildControl__control178(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51148, 2832, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Ends the authentication option line and writes the label for the inactivity timeout, in
    ''' minutes, for sessions from outside the allowed ranges. It leaves the line open for the
    ''' RemoteInactivityTimeout box that follows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control203() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                            <strong>Inactivity Time Out for sessions outside the Allowed IP Ranges above (mins)</strong>:" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                           ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 53980, 232, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the timeout box. It limits length to 100 characters, and nothing in this builder
    ''' restricts the input to digits.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRemoteInactivityTimeout() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.RemoteInactivityTimeout = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RemoteInactivityTimeout"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(230.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The box starts with the text "0". A posted or loaded value replaces it later in the page
        ' lifecycle.
        __ctrl.Text = "0"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54212, 102, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the web-site fieldset and opens the API fieldset, again leaving a table cell open for
    ''' APIAllowedIPRanges, which __BuildControl__control205 then closes. The text tells users that
    ''' API requests from outside these ranges get HTTP 403, and that individual lists can carry
    ''' their own ranges.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control204() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                             <br />" & vbCrLf &
            "                       </fieldset>" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                          <legend class=""title"">API Allowed IP Ranges</legend>" & vbCrLf &
            "                            Specify the Allowed IP Ranges for accessing the Passwordstate API below - a HTTP Status Code 403 (Forbidden) will be return if outside of these IP Range(s).<br /><br />" & vbCrLf &
            "                            <strong>Note :</strong> Each individual Password List can also have their own specific Allowed IP Ranges by editing the settings for the Password List, and specifying network ranges under the API Key & Settings tab<br /><br />" & vbCrLf &
            "                             <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""top"" style=""height: 35px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 54314, 882, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same shape as AllowedIPRanges (950 px, 7 rows, multiline), but bound to its own page field
    ''' so API ranges are kept separate from web-site ranges.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAPIAllowedIPRanges() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.APIAllowedIPRanges = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "APIAllowedIPRanges"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(950.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.MultiLine
        __ctrl.Rows = 7
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55196, 110, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the API cell and fieldset, then opens the emergency access fieldset and leaves its
    ''' table cell open. The input and closing markup for that cell must follow this fragment, or
    ''' the rendered table and fieldset stay unclosed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control205() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                            </table>" & vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                          <br />" & vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                          <legend class=""title"">Emergency Access Allowed IP Ranges</legend>" & vbCrLf &
            "                            Specify the Allowed IP Ranges for accessing the Emergency Access Login page - a HTTP 404 page doesn't exist will be return if outside of these IP Range(s).<br /><br />" & vbCrLf &
            "                             <table cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""top"" style=""height: 35px;"">")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 55306, 724, True})
        Return __ctrl
    End Function
End Class
End Namespace
