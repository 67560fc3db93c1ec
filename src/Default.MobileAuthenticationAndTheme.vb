' Builds part of the system settings page's control tree in code: the mobile access tab and the
' start of the password list options tab. Each `__BuildControl...` function creates one control,
' sets its properties and returns it to a parent builder. Item-list builders fill a collection in
' a fixed order. `__BuildControlMobileAccessPage` then adds labels and inputs one after another
' into a `RadPageView`, so that call sequence is the order in which they render. Builders for
' named inputs also store the new control in the page's matching member field, which lets other
' page code read the user's choices.
Option Strict On
Option Explicit On

Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    ''' <summary>
    ''' Every combo item builder follows the same steps. It creates the item, applies the page's
    ''' stylesheet skin, sets the display text and the submitted value, passes the item to
    ''' `__PageInspector_SetTraceData`, and returns it for the caller to add. Here the value "17" is
    ''' what a selection of this entry reports.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control775() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and RADIUS Authentication"
        item.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 176179, 74, False})
        Return item
    End Function

    ''' <summary>
    ''' Same pattern as the item above. The value "18" is unrelated to the item's position in the
    ''' list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control776() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and SecurID Authentication"
        item.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 176283, 75, False})
        Return item
    End Function

    ''' <summary>
    ''' Value "22" is higher than the value of the SAML2 item that follows it, so the values do not
    ''' track list order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control777() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AD and YubiKey Authentication"
        item.Value = "22"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 176388, 75, False})
        Return item
    End Function

    ''' <summary>
    ''' This is the last authentication entry: it becomes item 23 of the list but carries value
    ''' "20". Code reading the selection must match on `Value`, not on the selected index.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control778() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SAML2 Authentication"
        item.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 176493, 66, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the authentication combo. The order of the `Add` calls is the order shown in the
    ''' dropdown. Items 1 to 19 come from builders 756 through 774, and items 20 to 23 come from the
    ''' four functions above. Inserting an entry changes the index of every later item, although
    ''' their values stay the same.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control755(ByVal items As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = __BuildControl__control756()
        items.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control757()
        items.Add(item2)
        Dim item3 As RadComboBoxItem = __BuildControl__control758()
        items.Add(item3)
        Dim item4 As RadComboBoxItem = __BuildControl__control759()
        items.Add(item4)
        Dim item5 As RadComboBoxItem = __BuildControl__control760()
        items.Add(item5)
        Dim item6 As RadComboBoxItem = __BuildControl__control761()
        items.Add(item6)
        Dim item7 As RadComboBoxItem = __BuildControl__control762()
        items.Add(item7)
        Dim item8 As RadComboBoxItem = __BuildControl__control763()
        items.Add(item8)
        Dim item9 As RadComboBoxItem = __BuildControl__control764()
        items.Add(item9)
        Dim item10 As RadComboBoxItem = __BuildControl__control765()
        items.Add(item10)
        Dim item11 As RadComboBoxItem = __BuildControl__control766()
        items.Add(item11)
        Dim item12 As RadComboBoxItem = __BuildControl__control767()
        items.Add(item12)
        Dim item13 As RadComboBoxItem = __BuildControl__control768()
        items.Add(item13)
        Dim item14 As RadComboBoxItem = __BuildControl__control769()
        items.Add(item14)
        Dim item15 As RadComboBoxItem = __BuildControl__control770()
        items.Add(item15)
        Dim item16 As RadComboBoxItem = __BuildControl__control771()
        items.Add(item16)
        Dim item17 As RadComboBoxItem = __BuildControl__control772()
        items.Add(item17)
        Dim item18 As RadComboBoxItem = __BuildControl__control773()
        items.Add(item18)
        Dim item19 As RadComboBoxItem = __BuildControl__control774()
        items.Add(item19)
        Dim item20 As RadComboBoxItem = __BuildControl__control775()
        items.Add(item20)
        Dim item21 As RadComboBoxItem = __BuildControl__control776()
        items.Add(item21)
        Dim item22 As RadComboBoxItem = __BuildControl__control777()
        items.Add(item22)
        Dim item23 As RadComboBoxItem = __BuildControl__control778()
        items.Add(item23)
    End Sub

    ''' <summary>
    ''' Creates the authentication method dropdown. It assigns the control to its page field first,
    ''' then configures it, then fills its items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileAuthenticationOption() As RadComboBox
        Dim combo As New RadComboBox()
        ' Storing the control in the `MobileAuthenticationOption` field lets code elsewhere in the
        ' page read the selected value after postback.
        MobileAuthenticationOption = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "MobileAuthenticationOption"
        combo.Skin = "Metro"
        ' With `CausesValidation` off, a postback raised by this combo does not run page
        ' validators.
        combo.CausesValidation = False
        Dim size As New System.Web.UI.WebControls.Unit(330.0, System.Web.UI.WebControls.UnitType.Pixel)
        combo.Width = size
        ' The same `size` variable is reused. Width stays 330 px, and `MaxHeight` of 300 px makes
        ' the 23-item list scroll instead of growing down the page.
        size = New System.Web.UI.WebControls.Unit(300.0, System.Web.UI.WebControls.UnitType.Pixel)
        combo.MaxHeight = size
        ' Setting the style through `IAttributeAccessor` writes the attribute straight onto the
        ' rendered element, adding 5 px of top padding.
        CType(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        ' Items are added only after the skin and sizes are set, and they go into the combo's own
        ' `Items` collection.
        __BuildControl__control755(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 174061, 2576, False})
        Return combo
    End Function

    ''' <summary>
    ''' Static markup placed before the theme dropdown: three line breaks, then the bold prompt for
    ''' the mobile theme.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control779() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                         <br /><br /><br />" & vbCrLf & vbCrLf & "                    <strong>Please select the Theme you would like to use with the Mobile Client:</strong>&nbsp;<br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 176637, 195, True})
        Return literal
    End Function

    ''' <summary>
    ''' In the theme items, the value is a stylesheet file name rather than a number. A selected
    ''' theme therefore reports a string such as "kendo.mobile.fiori.min.css", which code reading it
    ''' can use as a file name.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control781() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Fiori"
        item.Value = "kendo.mobile.fiori.min.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 176975, 75, False})
        Return item
    End Function

    ''' <summary>
    ''' Same shape as the Fiori item. Only the text and the stylesheet file name differ.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control782() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Flat"
        item.Value = "kendo.mobile.flat.min.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 177080, 73, False})
        Return item
    End Function

    ''' <summary>
    ''' The value file name follows the same "kendo.mobile.&lt;name&gt;.min.css" pattern as the
    ''' other themes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control783() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Material"
        item.Value = "kendo.mobile.material.min.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 177211, 81, False})
        Return item
    End Function

    ''' <summary>
    ''' Adding a theme means adding one builder like this and one `Add` call in the list filler
    ''' below.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control784() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Nova"
        item.Value = "kendo.mobile.nova.min.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 177366, 73, False})
        Return item
    End Function

    ''' <summary>
    ''' Fifth and last theme item. Its value follows the same file name pattern.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control785() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Office365"
        item.Value = "kendo.mobile.office365.min.css"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 177513, 83, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds the five themes in alphabetical order: Fiori, Flat, Material, Nova, Office365. Display
    ''' order is exactly the order of these `Add` calls.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control780(ByVal items As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = __BuildControl__control781()
        items.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control782()
        items.Add(item2)
        Dim item3 As RadComboBoxItem = __BuildControl__control783()
        items.Add(item3)
        Dim item4 As RadComboBoxItem = __BuildControl__control784()
        items.Add(item4)
        Dim item5 As RadComboBoxItem = __BuildControl__control785()
        items.Add(item5)
    End Sub

    ''' <summary>
    ''' Builds the theme dropdown and keeps it in the `MobileTheme` field. Unlike the authentication
    ''' combo, it sets no `MaxHeight`, no `CausesValidation` and no extra style attribute, because
    ''' the list has only five entries.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileTheme() As RadComboBox
        Dim combo As New RadComboBox()
        MobileTheme = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "MobileTheme"
        combo.Skin = "Metro"
        Dim size As New System.Web.UI.WebControls.Unit(330.0, System.Web.UI.WebControls.UnitType.Pixel)
        combo.Width = size
        __BuildControl__control780(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 176832, 886, False})
        Return combo
    End Function

    ''' <summary>
    ''' Static markup placed before the PIN length dropdown, with its bold prompt.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control786() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br /><br />" & vbCrLf & vbCrLf & "                    <strong>The Mobile Access Pin Number for user authentication must be a minimum length of:</strong>&nbsp;<br />" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 177718, 202, True})
        Return literal
    End Function

    ''' <summary>
    ''' In the PIN length items, text and value are the same digit string. Choosing "4" submits "4",
    ''' which code reading it can parse as the minimum length.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control788() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "4"
        item.Value = "4"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 178076, 46, False})
        Return item
    End Function

    ''' <summary>
    ''' Second PIN length choice. Text and value are both "5".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control789() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "5"
        item.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 178152, 46, False})
        Return item
    End Function

    ''' <summary>
    ''' Text and value are both "6".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control790() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "6"
        item.Value = "6"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 178228, 46, False})
        Return item
    End Function

    ''' <summary>
    ''' Text and value are both "7".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control791() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "7"
        item.Value = "7"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 178304, 46, False})
        Return item
    End Function

    ''' <summary>
    ''' Text and value are both "8".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control792() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "8"
        item.Value = "8"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 178380, 46, False})
        Return item
    End Function

    ''' <summary>
    ''' Text and value are both "9".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control793() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "9"
        item.Value = "9"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 178456, 46, False})
        Return item
    End Function

    ''' <summary>
    ''' This is the only two-digit choice, so its trace call records a slightly different width
    ''' figure than the others.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control794() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 178532, 48, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds the PIN lengths in ascending order, 4 through 10, giving seven choices with no gaps. A
    ''' new minimum must be inserted in sequence to keep the list ordered.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control787(ByVal items As RadComboBoxItemCollection)
        Dim item1 As RadComboBoxItem = __BuildControl__control788()
        items.Add(item1)
        Dim item2 As RadComboBoxItem = __BuildControl__control789()
        items.Add(item2)
        Dim item3 As RadComboBoxItem = __BuildControl__control790()
        items.Add(item3)
        Dim item4 As RadComboBoxItem = __BuildControl__control791()
        items.Add(item4)
        Dim item5 As RadComboBoxItem = __BuildControl__control792()
        items.Add(item5)
        Dim item6 As RadComboBoxItem = __BuildControl__control793()
        items.Add(item6)
        Dim item7 As RadComboBoxItem = __BuildControl__control794()
        items.Add(item7)
    End Sub

    ''' <summary>
    ''' Builds the PIN length dropdown and keeps it in `MobileAccessPinCodeLength`.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileAccessPinCodeLength() As RadComboBox
        Dim combo As New RadComboBox()
        MobileAccessPinCodeLength = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "MobileAccessPinCodeLength"
        combo.Skin = "Metro"
        ' A narrow 45 px width fits the at most two-digit values in this list.
        Dim size As New System.Web.UI.WebControls.Unit(45.0, System.Web.UI.WebControls.UnitType.Pixel)
        combo.Width = size
        __BuildControl__control787(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 177920, 782, False})
        Return combo
    End Function

    ''' <summary>
    ''' Static markup placed before the inactivity timeout box. The prompt states that the unit is
    ''' minutes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control795() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br /><br />" & vbCrLf & vbCrLf & "                    <strong>The Inactivity Timeout for Mobile Access is (mins):</strong>&nbsp;<br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 178702, 168, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the free-text timeout box and keeps it in `MobileTimeout`. Nothing here limits input
    ''' to digits, so whatever reads `Text` must convert and check it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileTimeout() As System.Web.UI.WebControls.TextBox
        Dim textBox As New System.Web.UI.WebControls.TextBox()
        MobileTimeout = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "MobileTimeout"
        ' `MaxLength` becomes the input's `maxlength` attribute, which caps typing in the browser
        ' at 100 characters.
        textBox.MaxLength = 100
        Dim size As New System.Web.UI.WebControls.Unit(170.0, System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Width = size
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 178870, 92, False})
        Return textBox
    End Function

    ''' <summary>
    ''' Static markup placed before the failed-login limit box. It begins with a space, then the
    ''' line breaks and the bold prompt.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control796() As LiteralControl
        Dim literal As New LiteralControl(" " & vbCrLf & vbCrLf & "                    <br /><br /><br />" & vbCrLf & "                   " & vbCrLf & "                    <strong>Protect against brute force dictionary authentication attempts by locking out an active session after the following number of failed login attempts:</strong>&nbsp;<br />" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 178962, 285, True})
        Return literal
    End Function

    ''' <summary>
    ''' Same construction as the timeout box. The field and ID keep the spelling
    ''' `MobileBrutForceAttempts`, and both must stay identical to the names used elsewhere in the
    ''' page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileBrutForceAttempts() As System.Web.UI.WebControls.TextBox
        Dim textBox As New System.Web.UI.WebControls.TextBox()
        MobileBrutForceAttempts = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "MobileBrutForceAttempts"
        textBox.MaxLength = 100
        Dim size As New System.Web.UI.WebControls.Unit(170.0, System.Web.UI.WebControls.UnitType.Pixel)
        textBox.Width = size
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 179247, 101, False})
        Return textBox
    End Function

    ''' <summary>
    ''' Emits the closing `&lt;/div&gt;` for the block that began ahead of the first control in the
    ''' mobile access page view. Removing it, or reordering it ahead of the inputs, would leave the
    ''' markup unbalanced.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control797() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <br /><br />" & vbCrLf & "                    </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 179348, 82, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the mobile access tab. It keeps the page view in `MobileAccessPage` and creates the
    ''' intro literal, then adds each child in turn. Each label literal comes right before the
    ''' control it describes, so moving a pair means moving both calls together.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlMobileAccessPage() As RadPageView
        Dim pageView As New RadPageView()
        MobileAccessPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "MobileAccessPage"
        Dim introLiteral As LiteralControl = __BuildControl__control746()
        ' The locals are declared ahead of use and assigned only as each child is built, in the
        ' same order as the add calls below.
        Dim pinCodeLengthCombo As RadComboBox
        Dim timeoutLiteral As LiteralControl
        Dim timeoutBox As System.Web.UI.WebControls.TextBox
        Dim bruteForceLiteral As LiteralControl
        Dim bruteForceBox As System.Web.UI.WebControls.TextBox
        Dim closingLiteral As LiteralControl
        Dim accessEnabledList As System.Web.UI.WebControls.RadioButtonList
        Dim permissionsLiteral As LiteralControl
        Dim permissionsList As System.Web.UI.WebControls.RadioButtonList
        Dim authenticationLiteral As LiteralControl
        Dim authenticationCombo As RadComboBox
        Dim themeLiteral As LiteralControl
        Dim themeCombo As RadComboBox
        Dim pinCodeLiteral As LiteralControl
        ' `AddParsedSubObject` on the page view's `IParserAccessor` attaches each child as a
        ' parsed child, in call order. That order is the render order of the tab.
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(introLiteral)
        ' Enabled switch first, then permissions, authentication method, theme, PIN length,
        ' timeout and failed-login limit. This sequence matches the headings in the literals.
        accessEnabledList = __BuildControlMobileAccessEnabled()
        parser.AddParsedSubObject(accessEnabledList)
        permissionsLiteral = __BuildControl__control750()
        parser.AddParsedSubObject(permissionsLiteral)
        permissionsList = __BuildControlMobileAccessPermissionsDefault()
        parser.AddParsedSubObject(permissionsList)
        authenticationLiteral = __BuildControl__control754()
        parser.AddParsedSubObject(authenticationLiteral)
        authenticationCombo = __BuildControlMobileAuthenticationOption()
        parser.AddParsedSubObject(authenticationCombo)
        themeLiteral = __BuildControl__control779()
        parser.AddParsedSubObject(themeLiteral)
        themeCombo = __BuildControlMobileTheme()
        parser.AddParsedSubObject(themeCombo)
        pinCodeLiteral = __BuildControl__control786()
        parser.AddParsedSubObject(pinCodeLiteral)
        pinCodeLengthCombo = __BuildControlMobileAccessPinCodeLength()
        parser.AddParsedSubObject(pinCodeLengthCombo)
        timeoutLiteral = __BuildControl__control795()
        parser.AddParsedSubObject(timeoutLiteral)
        timeoutBox = __BuildControlMobileTimeout()
        parser.AddParsedSubObject(timeoutBox)
        bruteForceLiteral = __BuildControl__control796()
        parser.AddParsedSubObject(bruteForceLiteral)
        bruteForceBox = __BuildControlMobileBrutForceAttempts()
        parser.AddParsedSubObject(bruteForceBox)
        ' The closing literal must be the last child so that the `</div>` it carries ends the
        ' tab's content.
        closingLiteral = __BuildControl__control797()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 172481, 6971, False})
        Return pageView
    End Function

    ''' <summary>
    ''' This literal holds only whitespace and two HTML comments marking where one tab ends and the
    ''' next begins. It renders no visible content.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control798() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <!-- End of Mobile Access Options Tab -->" & vbCrLf & vbCrLf & "                <!-- Beginning of Password List Options Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 179452, 144, True})
        Return literal
    End Function

    ''' <summary>
    ''' Opens a padded `div` for the password list options tab, with intro text and the first bold
    ''' prompt. The export radio list built below follows it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control799() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        <br />" & vbCrLf & "                        Please select appropriate options for how Password Lists are used in Passwordstate.<br /><br /><br />" & vbCrLf & vbCrLf & "                        <strong>Allow users to export passwords from their Private Password Lists:</strong>&nbsp;" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 179661, 354, True})
        Return literal
    End Function

    ''' <summary>
    ''' Because `Selected` is True on this "Yes" item, the export option defaults to value "True"
    ''' until something else changes it. Plain `ListItem`s get no skin or trace call, unlike the
    ''' combo items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control801() As System.Web.UI.WebControls.ListItem
        Dim listItem As New System.Web.UI.WebControls.ListItem()
        listItem.Value = "True"
        listItem.Selected = True
        listItem.Text = "Yes"
        Return listItem
    End Function

    ''' <summary>
    ''' The "No" choice submits the string "False", which pairs with "True" so that code reading it
    ''' can parse the value as a Boolean.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control802() As System.Web.UI.WebControls.ListItem
        Dim listItem As New System.Web.UI.WebControls.ListItem()
        listItem.Value = "False"
        listItem.Text = "No"
        Return listItem
    End Function

    ''' <summary>
    ''' Adds Yes before No, so with horizontal layout Yes renders on the left.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control800(ByVal items As System.Web.UI.WebControls.ListItemCollection)
        Dim yesItem As System.Web.UI.WebControls.ListItem = __BuildControl__control801()
        items.Add(yesItem)
        Dim noItem As System.Web.UI.WebControls.ListItem = __BuildControl__control802()
        items.Add(noItem)
    End Sub

    ''' <summary>
    ''' Builds the export permission radio list and keeps it in the `ExportPrivatePasswordLists`
    ''' field. `RepeatDirection.Horizontal` puts both buttons on one line beside the prompt.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlExportPrivatePasswordLists() As System.Web.UI.WebControls.RadioButtonList
        Dim radioList As New System.Web.UI.WebControls.RadioButtonList()
        ExportPrivatePasswordLists = radioList
        radioList.ApplyStyleSheetSkin(Me)
        radioList.ID = "ExportPrivatePasswordLists"
        radioList.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control800(radioList.Items)
        Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 180015, 311, False})
        Return radioList
    End Function
End Class
End Namespace
