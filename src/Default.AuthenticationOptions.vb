' Builds the authentication-settings section of the system-settings admin page: a skinned dropdown
' of authentication methods, several Yes/No radio lists, a password-strength dropdown, two text
' boxes for numeric settings, and the literal HTML labels between them. Each builder function
' creates one control and stores it in the page field of the same name, so the page's own code
' works with that same instance. It then applies the stylesheet skin, sets explicit properties,
' fills the items through a helper sub, and passes the control to the page-inspector trace hook
' before returning it. Every Yes/No list follows the same pattern: a sub adds a "True" item and
' then a "False" item, and each item comes from its own small function. These functions only shape
' the controls' initial state; nothing here reads or saves a selection.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Fills the authentication-option dropdown with 24 items, each built by its own function and
    ''' added before the next one is built. The call order fixes each item's index: the item from
    ''' __BuildControl__control304 lands at index 0 and the one from __BuildControl__control327 at
    ''' index 23. Reordering these calls reorders the dropdown and shifts every index, so any code
    ''' that selects by index rather than by value would land on a different entry.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control303(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        ' Items are added one at a time, so an exception thrown by any item builder leaves the
        ' collection holding only the items added before it.
        Dim item1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control304()
        __ctrl.Add(item1)
        Dim item2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control305()
        __ctrl.Add(item2)
        Dim item3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control306()
        __ctrl.Add(item3)
        Dim item4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control307()
        __ctrl.Add(item4)
        Dim item5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control308()
        __ctrl.Add(item5)
        Dim item6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control309()
        __ctrl.Add(item6)
        Dim item7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control310()
        __ctrl.Add(item7)
        Dim item8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control311()
        __ctrl.Add(item8)
        Dim item9 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control312()
        __ctrl.Add(item9)
        Dim item10 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control313()
        __ctrl.Add(item10)
        Dim item11 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control314()
        __ctrl.Add(item11)
        Dim item12 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control315()
        __ctrl.Add(item12)
        Dim item13 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control316()
        __ctrl.Add(item13)
        Dim item14 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control317()
        __ctrl.Add(item14)
        Dim item15 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control318()
        __ctrl.Add(item15)
        Dim item16 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control319()
        __ctrl.Add(item16)
        Dim item17 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control320()
        __ctrl.Add(item17)
        Dim item18 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control321()
        __ctrl.Add(item18)
        Dim item19 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control322()
        __ctrl.Add(item19)
        Dim item20 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control323()
        __ctrl.Add(item20)
        Dim item21 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control324()
        __ctrl.Add(item21)
        Dim item22 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control325()
        __ctrl.Add(item22)
        Dim item23 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control326()
        __ctrl.Add(item23)
        ' This is the last of the 24 additions; a new option appended here takes index 24 and
        ' leaves all existing positions unchanged.
        Dim item24 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control327()
        __ctrl.Add(item24)
    End Sub

    ''' <summary>
    ''' Creates the AuthenticationOption dropdown, configures its size and look, and fills it
    ''' through __BuildControl__control303.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationOption() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As New Global.Telerik.Web.UI.RadComboBox()
        ' The field is assigned before any configuration, so the page's code refers to the very
        ' control that is configured below and returned into the control tree.
        Me.AuthenticationOption = comboBox
        ' The skin is applied first, so the explicit property values set afterwards override any
        ' values the theme skin supplies for this control.
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "AuthenticationOption"
        ' "Metro" is one of the Telerik control suite's named skins. It sets the control's visual
        ' theme and is separate from the page stylesheet theme applied above.
        comboBox.Skin = "Metro"
        ' If this control triggers a postback, the page validators are not run for it.
        comboBox.CausesValidation = False
        comboBox.Width = New Unit(330.0R, UnitType.Pixel)
        ' MaxHeight caps the open list at 300 pixels, so the 24 entries scroll once their combined
        ' height exceeds that cap, while the closed box stays 330 pixels wide.
        comboBox.MaxHeight = New Unit(300.0R, UnitType.Pixel)
        ' Goes through IAttributeAccessor to write a raw style attribute, so the text is rendered
        ' verbatim on the control's markup instead of being merged through the typed Style
        ' properties.
        DirectCast(comboBox, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        ' Items are filled only after sizing and skinning are set, and the order of the 24 entries
        ' comes from the helper sub.
        Me.__BuildControl__control303(comboBox.Items)
        ' Registers the finished control with the page-inspector trace hook along with fixed
        ' values. The control is returned unchanged afterwards.
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 77842, 3405, False})
        Return comboBox
    End Function

    ''' <summary>
    ''' Emits the closing cell, row and table tags, then the bold label for the auto-populate UserID
    ''' question. This literal must therefore come after the markup that opened that table in the
    ''' page's control sequence.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control328() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                        </table>" & vbCrLf & "                                        <br /><br />" & vbCrLf & vbCrLf & "                                        <strong>If one of the Manual AD Authentication options are selected, auto-populate the UserID field based on the current logged in Active Directory account:</strong> (only possible if the Anonymous Authentication is disabled in IIS)" & vbCrLf & "                                        <br />" & vbCrLf & vbCrLf & "                                         ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 81247, 571, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the "Yes" item of the auto-populate list. Among the Yes/No items shown, it is the
    ''' only one marked Selected, so only this list renders with an answer already chosen.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control330() As ListItem
        Dim item As New ListItem()
        ' The value is the string "True", not a Boolean. Boolean.Parse accepts it, and also
        ' accepts "False" from the paired item.
        item.Value = "True"
        ' A RadioButtonList allows a single selection, so if page code later selects "No", this
        ' default is replaced rather than combined.
        item.Selected = True
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' Builds the "No" item with value "False" and no default selection.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control331() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes and then No, giving index 0 the value "True" and index 1 the value "False". Code
    ''' that reads SelectedIndex relies on this order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control329(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = Me.__BuildControl__control330()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = Me.__BuildControl__control331()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Creates the AutoPopManualUserID radio list: Yes/No laid out side by side, with Yes
    ''' preselected by its item builder.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAutoPopManualUserID() As RadioButtonList
        Dim radioList As New RadioButtonList()
        ' Stored before configuration so the page's code sees the same list instance that is
        ' rendered.
        Me.AutoPopManualUserID = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "AutoPopManualUserID"
        ' With a horizontal layout the two options render in one row rather than stacked.
        radioList.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control329(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 81818, 353, False})
        Return radioList
    End Function

    ''' <summary>
    ''' Label for the domain-dropdown question. It opens with a line break and spacing so the text
    ''' renders on its own line below the previous radio list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control332() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                        <br />" & vbCrLf & vbCrLf & "                                        <strong>If one of the Manual AD Authentication options are selected, show a 'Domains' dropdown list to form part of the UserName field:</strong><br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 82171, 326, True})
        Return literal
    End Function

    ''' <summary>
    ''' Unlike the auto-populate Yes item, this one sets no Selected flag, so
    ''' ShowDomainsLoginScreens starts with neither option checked unless page code picks one.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control334() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control335() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds "True" at index 0 and "False" at index 1, the same order as every other Yes/No list
    ''' here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control333(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = Me.__BuildControl__control334()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = Me.__BuildControl__control335()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Creates the ShowDomainsLoginScreens radio list with the same skin-then-configure order and
    ''' horizontal Yes/No layout as the other lists.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlShowDomainsLoginScreens() As RadioButtonList
        Dim radioList As New RadioButtonList()
        Me.ShowDomainsLoginScreens = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "ShowDomainsLoginScreens"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control333(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 82497, 340, False})
        Return radioList
    End Function

    ''' <summary>
    ''' Label for the two-step AD authentication question, which the TwoStepADAuthentication list
    ''' below answers.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control336() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                        <br />" & vbCrLf & vbCrLf & "                                        <strong>If using the AD Integrated Authentication version of Passwordstate, and Passthrough Authentication is not selected, make the authentication a two-step process where the user first validates their AD Account, and then the additional Authentication option on the following screen:</strong><br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 82837, 477, True})
        Return literal
    End Function

    ''' <summary>
    ''' "Yes" item with value "True" and no default selection.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control338() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control339() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Yes goes first and No second, so index 0 always means "True" for this list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control337(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = Me.__BuildControl__control338()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = Me.__BuildControl__control339()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Creates the TwoStepADAuthentication radio list. Neither option is preselected by its item
    ''' builders.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTwoStepADAuthentication() As RadioButtonList
        Dim radioList As New RadioButtonList()
        Me.TwoStepADAuthentication = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "TwoStepADAuthentication"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control337(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 83314, 340, False})
        Return radioList
    End Function

    ''' <summary>
    ''' Label for the question about locking the UserID field when only Windows Authentication is
    ''' enabled.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control340() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                        <br />" & vbCrLf & vbCrLf & "                                        <strong>If using the AD Integrated Authentication version of Passwordstate, and only Windows Authentication is enabled in IIS, disable the UserID field on authentication screens so it cannot be changed:</strong><br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 83654, 393, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control342() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control343() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds the "True" and "False" items in that fixed order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control341(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = Me.__BuildControl__control342()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = Me.__BuildControl__control343()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Creates the AuthDisableADUserID radio list. Its items carry no default selection.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthDisableADUserID() As RadioButtonList
        Dim radioList As New RadioButtonList()
        Me.AuthDisableADUserID = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "AuthDisableADUserID"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control341(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 84047, 336, False})
        Return radioList
    End Function

    ''' <summary>
    ''' Label for the password-expiry question. Because it is worded as "disable", a "True" answer
    ''' means the regular password-change feature is turned off.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control344() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                        <br />" & vbCrLf & vbCrLf & "                                        <strong>If using the Forms Based Authentication version of Passwordstate, or 'Local Login Accounts' within Passwordstate, disable the feature where users need to regularly change their login password:</strong><br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 84383, 391, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control346() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control347() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds Yes then No, so index 0 is "True" and index 1 is "False".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control345(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = Me.__BuildControl__control346()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = Me.__BuildControl__control347()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Creates the DisableFormsPasswordResets radio list. Here "True" disables password resets, the
    ''' inverse of a list worded as "enable".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDisableFormsPasswordResets() As RadioButtonList
        Dim radioList As New RadioButtonList()
        Me.DisableFormsPasswordResets = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "DisableFormsPasswordResets"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control345(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 84774, 343, False})
        Return radioList
    End Function

    ''' <summary>
    ''' This literal begins with plain spaces before the line break, so it attaches directly to
    ''' whatever control precedes it in the page sequence.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control348() As LiteralControl
        Dim literal As New LiteralControl("     " & vbCrLf & "                                        " & vbCrLf & "                                        <br />" & vbCrLf & vbCrLf & "                                        <strong>Hide 2FA Secrets on the User's Preference screen (Yubikey, One-Time Passwords, and Google Authenticator)</strong><br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 85117, 308, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control350() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control351() As ListItem
        Dim item As New ListItem()
        item.Value = "False"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Adds the Yes/No pair for the 2FA-secrets question.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control349(ByVal __ctrl As ListItemCollection)
        Dim yesItem As ListItem = Me.__BuildControl__control350()
        __ctrl.Add(yesItem)
        Dim noItem As ListItem = Me.__BuildControl__control351()
        __ctrl.Add(noItem)
    End Sub

    ''' <summary>
    ''' Creates the Hide2FASecrets radio list. "True" hides the listed secrets on the user
    ''' preference screen.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHide2FASecrets() As RadioButtonList
        Dim radioList As New RadioButtonList()
        Me.Hide2FASecrets = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "Hide2FASecrets"
        radioList.RepeatDirection = RepeatDirection.Horizontal
        Me.__BuildControl__control349(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 85425, 331, False})
        Return radioList
    End Function

    ''' <summary>
    ''' Label for the password-strength policy choice that the dropdown below answers.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control352() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        " & vbCrLf & "                                        <br />" & vbCrLf & vbCrLf & "                                        <strong>For either Forms Based authentication accounts, or Local Login accounts, select which Password Strength Policy the user's login passwords must adhere to:</strong><br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 85756, 352, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates the PasswordStrengthComboBox. Unlike AuthenticationOption, no items are added here,
    ''' so the dropdown renders empty unless page code fills it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrengthComboBox() As Global.Telerik.Web.UI.RadComboBox
        Dim comboBox As New Global.Telerik.Web.UI.RadComboBox()
        Me.PasswordStrengthComboBox = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "PasswordStrengthComboBox"
        comboBox.Skin = "Metro"
        comboBox.Width = New Unit(307.0R, UnitType.Pixel)
        ' Changing the selection posts the page back at once, and because CausesValidation is
        ' False on the next line, that postback skips page validators.
        comboBox.AutoPostBack = True
        comboBox.CausesValidation = False
        ' The open list is capped at 220 pixels tall and scrolls beyond that. The closed box is
        ' 307 pixels wide, narrower than the 330 used for AuthenticationOption.
        comboBox.MaxHeight = New Unit(220.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 86108, 325, False})
        Return comboBox
    End Function

    ''' <summary>
    ''' Label for the failed-login lockout threshold entered in the BruteForceAttempts box.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control353() As LiteralControl
        Dim literal As New LiteralControl("   " & vbCrLf & "                                        " & vbCrLf & "                                        <br /><br />" & vbCrLf & "                                         <strong>Protect against brute force dictionary authentication attempts by locking out an active session after the following number of failed login attempts:</strong>" & vbCrLf & "                                        <br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 86433, 397, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates the BruteForceAttempts text box for the lockout threshold, starting empty.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlBruteForceAttempts() As TextBox
        Dim textBox As New TextBox()
        Me.BruteForceAttempts = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "BruteForceAttempts"
        ' MaxLength limits how many characters the browser lets the user type, up to 100. It sets
        ' no numeric range, and this function attaches no numeric rule, so any text can be
        ' submitted.
        textBox.MaxLength = 100
        textBox.Width = New Unit(300.0R, UnitType.Pixel)
        ' Starts blank. A stored threshold has to be written into Text by page code for the box to
        ' show it.
        textBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 86830, 104, False})
        Return textBox
    End Function

    ''' <summary>
    ''' Label explaining the delay on failed AD login errors. The delay is measured in seconds and
    ''' is entered in the PauseADLoginError box.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control354() As LiteralControl
        Dim literal As New LiteralControl("                                   " & vbCrLf & "                                        " & vbCrLf & "                                        <br /><br />" & vbCrLf & vbCrLf & "                                         <strong>In the event of a failed Active Directory Login attempt, delay the returned error message by the number of seconds below - to obfuscate whether the failed login was caused by an unknown account, or incorrect password:</strong> " & vbCrLf & "                                        <br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 86934, 501, True})
        Return literal
    End Function

    ''' <summary>
    ''' Creates the PauseADLoginError text box for the delay in seconds. Per the label that follows
    ''' it, a value of 0 means no delay.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPauseADLoginError() As TextBox
        Dim textBox As New TextBox()
        Me.PauseADLoginError = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "PauseADLoginError"
        ' As with BruteForceAttempts, this caps the text at 100 characters but does not restrict
        ' it to digits.
        textBox.MaxLength = 100
        textBox.Width = New Unit(300.0R, UnitType.Pixel)
        textBox.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 87435, 103, False})
        Return textBox
    End Function

    ''' <summary>
    ''' Starts with the note about 0 meaning no delay, so the note renders on the same line right
    ''' after the delay box. It then adds the label for the hidden-options dropdown.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control355() As LiteralControl
        Dim literal As New LiteralControl(" (Setting to 0 will not cause any delay with returning failed login messages)" & vbCrLf & vbCrLf & "                                        <br /><br />" & vbCrLf & vbCrLf & "                                        <strong>Hide the following Authentication Options on User's Preferences screen:</strong> " & vbCrLf & "                                        <br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 87538, 356, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the first of six dropdown items, with values "0" through "5" assigned in call order.
    ''' Nothing in these functions adds them to a collection; the caller does that.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control357() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Passthrough AD Authentication"
        ' Values are strings, so code comparing them must compare text or parse them first; for
        ' example, "0" parses to the integer 0.
        item.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 88206, 74, False})
        Return item
    End Function

    ''' <summary>
    ''' Second item: "AD Authentication" with value "1", following the value "0" of the passthrough
    ''' entry.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control358() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD Authentication"
        item.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 88323, 62, False})
        Return item
    End Function

    ''' <summary>
    ''' Third item, value "2", labelled with a third-party authentication service name.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control359() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AuthAnvil Authentication"
        item.Value = "2"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 88428, 69, False})
        Return item
    End Function

    ''' <summary>
    ''' Fourth item, value "3", again named for an external authentication service.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control360() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Duo Authentication"
        item.Value = "3"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 88540, 63, False})
        Return item
    End Function

    ''' <summary>
    ''' Fifth item, value "4", for the emailed temporary PIN option.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control361() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Email Temporary Pin Code"
        item.Value = "4"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 88646, 69, False})
        Return item
    End Function

    ''' <summary>
    ''' Sixth and last item, value "5", for authenticator-app codes. A new option added after it
    ''' would continue the sequence with "6".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control362() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Google Authenticator"
        item.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 88758, 65, False})
        Return item
    End Function

End Class
End Namespace
