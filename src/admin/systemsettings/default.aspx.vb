' The code-behind of the System Settings screen.
Partial Public Class admin_systemsettings_default
    Inherits System.Web.UI.Page

    ' Mono's System.Web has no Control.ValidateRequestMode, which the page sets to Disabled;
    ' web.config turns request validation off for the site (pages validateRequest="false").
    Protected Shadows Property ValidateRequestMode As System.Web.UI.ValidateRequestMode

    ' --- Settings: load and save ---
    ' The store: one XML file, ~/App_Data/SystemSettings.xml, holding the settings (keyed by their
    ' control's ID) and the Password Generator and Password Strength Policies. The shipped file
    ' holds the seed policies only; a setting is there once it has been saved.
    Private Shared ReadOnly StoreLock As New Object()
    Private storeDocument As XDocument
    Private savingAll As Boolean

    Private ReadOnly Property StorePath As String
        Get
            Return Server.MapPath("~/App_Data/SystemSettings.xml")
        End Get
    End Property

    Private Function Store() As XDocument
        If storeDocument Is Nothing Then
            SyncLock StoreLock
                storeDocument = XDocument.Load(StorePath)
            End SyncLock
        End If
        Return storeDocument
    End Function

    ' The stored value of a setting, or Nothing when it was never saved.
    Private Function StoredSetting(key As String) As String
        Dim setting As XElement = Store().Root.Element("Settings").Elements("Setting").FirstOrDefault(Function(e) CStr(e.Attribute("key")) = key)
        Return If(setting Is Nothing, Nothing, setting.Value)
    End Function

    ' Stores a setting. It is written to the file at once, except during Save, which writes the
    ' file once after storing every setting.
    Private Sub SetStoredSetting(key As String, value As String)
        Dim settings As XElement = Store().Root.Element("Settings")
        Dim setting As XElement = settings.Elements("Setting").FirstOrDefault(Function(e) CStr(e.Attribute("key")) = key)
        If setting Is Nothing Then
            setting = New XElement("Setting", New XAttribute("key", key))
            settings.Add(setting)
        End If
        setting.Value = If(value, "")
        If Not savingAll Then WriteStore()
    End Sub

    Private Sub WriteStore()
        SyncLock StoreLock
            Store().Save(StorePath)
        End SyncLock
    End Sub

    Private Const PersonalGeneratorValue As String = "Personal"
    Private Shared ReadOnly GalleryImageExtensions As String() = {".png", ".jpg", ".jpeg", ".gif", ".bmp", ".svg", ".webp"}

    ' Opening the screen: fill the lists the markup leaves empty and show the stored settings.
    Private Sub ShowSettingsOnOpen(sender As Object, e As EventArgs) Handles Me.Load
        If IsPostBack Then Return
        For Each locale In Globalization.CultureInfo.GetCultures(Globalization.CultureTypes.SpecificCultures).OrderBy(Function(c) c.DisplayName)
            LocaleComboBox.Items.Add(New Telerik.Web.UI.RadComboBoxItem(locale.DisplayName, locale.Name))
        Next
        AddPolicies(DefaultPasswordGeneratorToolbar, "PasswordGeneratorPolicies")
        AddPolicies(PasswordStrengthComboBox, "PasswordStrengthPolicies")
        ShowSettings()
    End Sub

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        SaveSettings()
        ShowSettings()
        ' SaveButton is the control Save updates (its AjaxSetting); the saved state is not kept in view state.
        SaveButton.EnableViewState = False
        SaveButton.Text = "Settings Saved"
    End Sub

    Private Sub SaveCloseButton_Click(sender As Object, e As EventArgs) Handles SaveCloseButton.Click
        SaveSettings()
        Response.Redirect("~/admin/")
    End Sub

    Private Sub PreventPersonalGenerator_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PreventPersonalGenerator.SelectedIndexChanged
        FillGeneratorPolicies()
    End Sub

    ' A stored Password Strength or Generator Policy list, as combo items (value: the policy's id).
    Private Sub AddPolicies(combo As Telerik.Web.UI.RadComboBox, listName As String)
        For Each policy In Store().Root.Element(listName).Elements("Policy")
            combo.Items.Add(New Telerik.Web.UI.RadComboBoxItem(CStr(policy.Attribute("name")), CStr(policy.Attribute("id"))))
        Next
    End Sub

    ' DefaultPasswordGenerator: the shared policies, and the user's personal policy unless
    ' PreventPersonalGenerator says Yes. The chosen policy stays chosen when it is still listed.
    Private Sub FillGeneratorPolicies()
        Dim chosen As String = DefaultPasswordGenerator.SelectedValue
        DefaultPasswordGenerator.Items.Clear()
        If PreventPersonalGenerator.SelectedValue <> "True" Then
            DefaultPasswordGenerator.Items.Add(New Telerik.Web.UI.RadComboBoxItem("User's Personal Password Generator Policy", PersonalGeneratorValue))
        End If
        AddPolicies(DefaultPasswordGenerator, "PasswordGeneratorPolicies")
        Dim item As Telerik.Web.UI.RadComboBoxItem = DefaultPasswordGenerator.FindItemByValue(chosen)
        If item IsNot Nothing Then item.Selected = True
    End Sub

    ' Shows each stored setting in its control; a setting never saved keeps what the markup gives.
    ' DefaultPasswordGenerator is filled before (to take its stored choice) and after (to follow
    ' the stored PreventPersonalGenerator).
    Private Sub ShowSettings()
        FillGeneratorPolicies()
        For Each c As Web.UI.Control In SettingControls()
            Dim value As String = StoredSetting(c.ID)
            If value IsNot Nothing Then ShowSetting(c, value)
        Next
        FillGeneratorPolicies()
        Session("SelfDestructBackgroundImage") = If(StoredSetting(BrandingImageIndex.ID), "")
        editor.InnerText = HiddenUsageTrackingCode.Value
    End Sub

    ' Stores the value of every setting control, then writes the store once.
    Private Sub SaveSettings()
        StoreChosenBranding()
        savingAll = True
        For Each c As Web.UI.Control In SettingControls()
            SetStoredSetting(c.ID, SettingValue(c))
        Next
        savingAll = False
        WriteStore()
    End Sub

    ' The setting controls of every tab, found in the control tree. The hidden *Changed and
    ' Hidden*FileName boxes belong to the branding code and are not settings.
    Private Function SettingControls() As List(Of Web.UI.Control)
        Dim found As New List(Of Web.UI.Control)()
        AddSettingControls(Me, found)
        Return found
    End Function

    Private Shared Sub AddSettingControls(parent As Web.UI.Control, found As List(Of Web.UI.Control))
        For Each c As Web.UI.Control In parent.Controls
            If c.ID IsNot Nothing Then
                If TypeOf c Is Web.UI.WebControls.TextBox Then
                    If Not c.ID.EndsWith("Changed") AndAlso Not (c.ID.StartsWith("Hidden") AndAlso c.ID.EndsWith("FileName")) Then found.Add(c)
                ElseIf TypeOf c Is Web.UI.WebControls.RadioButtonList OrElse TypeOf c Is Web.UI.WebControls.CheckBoxList OrElse
                        TypeOf c Is Telerik.Web.UI.RadComboBox OrElse TypeOf c Is Telerik.Web.UI.RadEditor OrElse
                        TypeOf c Is Telerik.Web.UI.RadColorPicker OrElse TypeOf c Is Web.UI.HtmlControls.HtmlTextArea Then
                    found.Add(c)
                End If
            End If
            If c.HasControls() Then AddSettingControls(c, found)
        Next
    End Sub

    ' A setting control's value as stored. Check box lists keep one True/False per item; the
    ' gallery choice (BrandingImageIndex holds the chosen item's index) is kept as the image's file name.
    Private Function SettingValue(c As Web.UI.Control) As String
        If c Is BrandingImageIndex Then
            Dim index As Integer
            Dim images As List(Of String) = GalleryImages()
            If Integer.TryParse(BrandingImageIndex.Text, index) AndAlso index >= 0 AndAlso index < images.Count Then Return images(index)
            Return If(StoredSetting(c.ID), "")
        End If
        If TypeOf c Is Web.UI.WebControls.TextBox Then Return CType(c, Web.UI.WebControls.TextBox).Text
        If TypeOf c Is Web.UI.WebControls.CheckBoxList Then
            Return String.Join(",", CType(c, Web.UI.WebControls.CheckBoxList).Items.Cast(Of Web.UI.WebControls.ListItem)().Select(Function(i) i.Selected.ToString()))
        End If
        If TypeOf c Is Web.UI.WebControls.RadioButtonList Then Return CType(c, Web.UI.WebControls.RadioButtonList).SelectedValue
        If TypeOf c Is Telerik.Web.UI.RadComboBox Then
            Dim combo = CType(c, Telerik.Web.UI.RadComboBox)
            If combo.CheckBoxes Then Return String.Join(",", combo.Items.Select(Function(i) i.Checked.ToString()))
            Return combo.SelectedValue
        End If
        If TypeOf c Is Telerik.Web.UI.RadEditor Then Return CType(c, Telerik.Web.UI.RadEditor).Content
        If TypeOf c Is Telerik.Web.UI.RadColorPicker Then
            Dim colour As Drawing.Color = CType(c, Telerik.Web.UI.RadColorPicker).SelectedColor
            Return If(colour.IsEmpty, "", String.Format("#{0:X2}{1:X2}{2:X2}", colour.R, colour.G, colour.B))
        End If
        Return CType(c, Web.UI.HtmlControls.HtmlTextArea).Value
    End Function

    Private Sub ShowSetting(c As Web.UI.Control, value As String)
        If c Is BrandingImageIndex Then
            Dim index As Integer = GalleryImages().IndexOf(value)
            BrandingImageIndex.Text = If(index < 0, "", index.ToString())
        ElseIf TypeOf c Is Web.UI.WebControls.TextBox Then
            CType(c, Web.UI.WebControls.TextBox).Text = value
        ElseIf TypeOf c Is Web.UI.WebControls.CheckBoxList Then
            Dim flags As String() = value.Split(","c)
            Dim items = CType(c, Web.UI.WebControls.CheckBoxList).Items
            For i = 0 To items.Count - 1
                items(i).Selected = i < flags.Length AndAlso flags(i) = "True"
            Next
        ElseIf TypeOf c Is Web.UI.WebControls.RadioButtonList Then
            Dim list = CType(c, Web.UI.WebControls.RadioButtonList)
            list.ClearSelection()
            Dim item = list.Items.FindByValue(value)
            If item IsNot Nothing Then item.Selected = True
        ElseIf TypeOf c Is Telerik.Web.UI.RadComboBox Then
            Dim combo = CType(c, Telerik.Web.UI.RadComboBox)
            If combo.CheckBoxes Then
                Dim flags As String() = value.Split(","c)
                For i = 0 To combo.Items.Count - 1
                    combo.Items(i).Checked = i < flags.Length AndAlso flags(i) = "True"
                Next
            Else
                combo.SelectedValue = value
            End If
        ElseIf TypeOf c Is Telerik.Web.UI.RadEditor Then
            CType(c, Telerik.Web.UI.RadEditor).Content = value
        ElseIf TypeOf c Is Telerik.Web.UI.RadColorPicker Then
            CType(c, Telerik.Web.UI.RadColorPicker).SelectedColor = If(value = "", Drawing.Color.Empty, Drawing.ColorTranslator.FromHtml(value))
        Else
            CType(c, Web.UI.HtmlControls.HtmlTextArea).Value = value
        End If
    End Sub

    ' The images of RadImageGallery1 in the order it shows them.
    Private Function GalleryImages() As List(Of String)
        Dim folder As String = Server.MapPath(RadImageGallery1.ImagesFolderPath)
        If Not IO.Directory.Exists(folder) Then Return New List(Of String)()
        Return IO.Directory.GetFiles(folder).Select(Function(f) IO.Path.GetFileName(f)).
            Where(Function(name) GalleryImageExtensions.Contains(IO.Path.GetExtension(name).ToLowerInvariant())).
            OrderBy(Function(name) name, StringComparer.OrdinalIgnoreCase).ToList()
    End Function

    ' A password box does not render its text; its value attribute shows it, so Save keeps it.
    Private Sub ShowPasswords(sender As Object, e As EventArgs) Handles Me.PreRender
        For Each box In SettingControls().OfType(Of Web.UI.WebControls.TextBox)().Where(Function(b) b.TextMode = Web.UI.WebControls.TextBoxMode.Password)
            box.Attributes("value") = box.Text
        Next
    End Sub
    ' --- end Settings: load and save ---

    ' --- Actions ---
    ' Handlers of the screen's buttons, the branding requests of RadAjaxManager1 and the palettes.
    ' Branding is stored under the ID of the image that shows it: the file's app-relative path,
    ' "" for the default logo (or no background).
    Private Const DefaultTitleLogo As String = "~/images/logos/default-title-logo.png"
    Private Const DefaultDialogLogo As String = "~/images/logos/default-dialog-logo.png"
    Private Const DefaultMobileLogo As String = "~/mobile/images/default-mobile-logo.png"
    Private Const DefaultBaseColor As String = "#0080AF"
    Private Const DefaultBackgroundColor As String = "#FFFFFF"

    ' Generate New Key: a new random key in the text box beside the button; Save stores it.
    Private Sub GenerateNewKey(sender As Object, e As EventArgs) Handles GenerateNewKeyButton.Click, GenerateNewHostsKeyButton.Click,
            GenerateNewPGKeyButton.Click, GenerateNewReportingAPIKeyButton.Click, GenerateSelfDestructAPIKey.Click,
            GenerateSecurityGroupAPIKey.Click, GenerateNewSelfDestructKeyButton.Click
        Dim keyBoxes As New Dictionary(Of Object, Global.System.Web.UI.WebControls.TextBox) From {
            {GenerateNewKeyButton, APIKey}, {GenerateNewHostsKeyButton, HostsAPIKey}, {GenerateNewPGKeyButton, PasswordGeneratorAPIKey},
            {GenerateNewReportingAPIKeyButton, ReportingAPIKey}, {GenerateSelfDestructAPIKey, SelfDestructAPIKey},
            {GenerateSecurityGroupAPIKey, SecurityGroupsAPIKey}, {GenerateNewSelfDestructKeyButton, SelfDestructEncryptionKey}}
        Dim bytes(15) As Byte
        Using random As New Security.Cryptography.RNGCryptoServiceProvider()
            random.GetBytes(bytes)
        End Using
        keyBoxes(sender).Text = String.Concat(bytes.Select(Function(b) b.ToString("x2")))
    End Sub

    ' The magnifier beside a secret shows it as plain text or masks it again; the value stays.
    Private Sub ToggleVisibility(sender As Object, e As Global.System.Web.UI.ImageClickEventArgs) Handles ToggleYubikeySecretButton.Click,
            ToggleDuoSecretKeyButton.Click, VisibilityButton.Click
        Dim box As Global.System.Web.UI.WebControls.TextBox = If(sender Is ToggleYubikeySecretButton, YubicoSecretKey, If(sender Is ToggleDuoSecretKeyButton, DuoSecretKey, ProxyPassword))
        If box.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password Then
            box.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.SingleLine
            box.Attributes.Remove("value")
        Else
            box.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        End If
    End Sub

    ' The current time in the syslog date pattern, or why .NET rejects the pattern.
    Private Sub SyslogFormatButton_Click(sender As Object, e As Global.System.Web.UI.ImageClickEventArgs) Handles SyslogFormatButton.Click
        Try
            SysLogDateExample.Text = Web.HttpUtility.HtmlEncode(DateTime.Now.ToString(SyslogDateFormat.Text))
        Catch ex As FormatException
            SysLogDateExample.Text = Web.HttpUtility.HtmlEncode("Invalid date format: " & ex.Message)
        End Try
    End Sub

    ' Test Email: sends a message from and to the sender address with the Email tab's values as
    ' they stand, and shows whether it was sent or what went wrong.
    Private Sub TestButton_Click(sender As Object, e As EventArgs) Handles TestButton.Click
        Dim result As String
        Try
            Using client As New Net.Mail.SmtpClient(EmailServer.Text.Trim(), CInt(PortNumber.Text.Trim()))
                client.EnableSsl = MailTLS.SelectedValue = "True"
                If UseMailboxtoSend.SelectedValue = "True" Then client.Credentials = New Net.NetworkCredential(UserName.Text, Password.Text, DomainName.Text)
                Dim address As String = MB_SMTPAddress.Text.Trim()
                client.Send(address, address, "Test Email", "This is a test email sent from the System Settings screen.")
            End Using
            result = "The test email was sent to " & MB_SMTPAddress.Text.Trim() & "."
        Catch ex As Net.Mail.SmtpFailedRecipientsException
            result = "The test email was not sent: " & ex.Message & ": " & String.Join(", ", ex.InnerExceptions.Select(Function(r) r.FailedRecipient & " (" & r.StatusCode.ToString() & ")"))
        Catch ex As Exception
            result = "The test email was not sent: " & ex.Message & If(ex.InnerException Is Nothing, "", " " & ex.InnerException.Message)
        End Try
        ClientScript.RegisterStartupScript(Me.GetType(), "TestEmail", "alert('" & Web.HttpUtility.JavaScriptStringEncode(result) & "');", True)
    End Sub

    ' The Send Self Destruct Message permissions screen of the administration area.
    Private Sub SendSelfDestructMessagesButton_Click(sender As Object, e As EventArgs) Handles SendSelfDestructMessagesButton.Click
        Response.Redirect("~/admin/sendselfdestructmessages/default.aspx")
    End Sub

    ' Branding requests from the page's script: restore a logo to its default or clear the background.
    Private Sub RadAjaxManager1_AjaxRequest(sender As Object, e As Global.Telerik.Web.UI.AjaxRequestEventArgs) Handles RadAjaxManager1.AjaxRequest
        Select Case e.Argument
            Case "RestoreTitleLogo" : ForgetBranding(PasswordstateLogo, HiddenTitleLogoFileName, TitleLogoChanged)
            Case "RestoreDialogLogo" : ForgetBranding(DialogLogo, HiddenDialogLogoFileName, DialogLogoChanged)
            Case "RestoreMobileLogo" : ForgetBranding(MobileLogo, HiddenMobileLogoFileName, MobileLogoChanged)
            Case "ClearBackground" : ForgetBranding(LoginScreenBackground, HiddenBackgroundFileName, BackgroundImageChanged)
        End Select
    End Sub

    Private Sub ForgetBranding(image As Global.System.Web.UI.HtmlControls.HtmlImage, fileName As Global.System.Web.UI.WebControls.TextBox, changed As Global.System.Web.UI.WebControls.TextBox)
        SetStoredSetting(image.ID, "")
        fileName.Text = ""
        changed.Text = ""
    End Sub

    ' On Save and Save & Close, a logo or background chosen in its upload (saved into its
    ' TargetFolder) becomes the stored one.
    Private Sub StoreChosenBranding()
        StoreChosenFile(AsyncUpload1, PasswordstateLogo, HiddenTitleLogoFileName, TitleLogoChanged)
        StoreChosenFile(AsyncUpload2, DialogLogo, HiddenDialogLogoFileName, DialogLogoChanged)
        StoreChosenFile(AsyncUpload3, MobileLogo, HiddenMobileLogoFileName, MobileLogoChanged)
        StoreChosenFile(AsyncUpload4, LoginScreenBackground, HiddenBackgroundFileName, BackgroundImageChanged)
    End Sub

    ' The file that came with this postback, or the one chosen earlier (its name in the hidden
    ' fields, the file already in the folder).
    Private Sub StoreChosenFile(upload As Global.Telerik.Web.UI.RadAsyncUpload, image As Global.System.Web.UI.HtmlControls.HtmlImage,
            fileName As Global.System.Web.UI.WebControls.TextBox, changed As Global.System.Web.UI.WebControls.TextBox)
        Dim name As String = If(upload.UploadedFiles.Count > 0, upload.UploadedFiles(0).FileName, If(changed.Text <> "", IO.Path.GetFileName(fileName.Text), ""))
        If name <> "" AndAlso IO.File.Exists(Server.MapPath(upload.TargetFolder & name)) Then SetStoredSetting(image.ID, upload.TargetFolder & name)
        fileName.Text = ""
        changed.Text = ""
    End Sub

    ' The Branding tab shows the stored logos, background and base colour; each preview picker
    ' takes the palette chosen beside it, and shows the default colour until one is stored.
    Private Sub ShowBranding(sender As Object, e As EventArgs) Handles Me.PreRender
        PasswordstateLogo.Src = StoredFile(PasswordstateLogo, DefaultTitleLogo)
        DialogLogo.Src = StoredFile(DialogLogo, DefaultDialogLogo)
        MobileLogo.Src = StoredFile(MobileLogo, DefaultMobileLogo)
        LoginScreenBackground.Src = StoredFile(LoginScreenBackground, "")
        Dim baseColor As String = StoredSetting(BasePalettePreview.ID)
        LogoBaseColorDiv.Style("background-color") = If(String.IsNullOrEmpty(baseColor), DefaultBaseColor, baseColor)
        ShowPalette(BaseColorPalette, BasePalettePreview, DefaultBaseColor)
        ShowPalette(BackgroundColorPalette, BackgroundPalettePreview, DefaultBackgroundColor)
    End Sub

    Private Function StoredFile(image As Global.System.Web.UI.HtmlControls.HtmlImage, defaultFile As String) As String
        Dim stored As String = StoredSetting(image.ID)
        Return If(String.IsNullOrEmpty(stored), defaultFile, stored)
    End Function

    Private Shared Sub ShowPalette(palette As Global.Telerik.Web.UI.RadComboBox, preview As Global.Telerik.Web.UI.RadColorPicker, defaultColor As String)
        If [Enum].IsDefined(GetType(Global.Telerik.Web.UI.ColorPreset), palette.SelectedValue) Then
            preview.Preset = CType([Enum].Parse(GetType(Global.Telerik.Web.UI.ColorPreset), palette.SelectedValue), Global.Telerik.Web.UI.ColorPreset)
        End If
        If preview.SelectedColor.IsEmpty Then preview.SelectedColor = Drawing.ColorTranslator.FromHtml(defaultColor)
    End Sub
    ' --- end Actions ---

End Class
