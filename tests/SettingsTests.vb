' Saves and reads back settings over HTTP with ScreenForm against the running site's single store.
' The constructor and Dispose both restore the committed store, and xUnit builds a new instance
' per test. Every test opens a new session, edits Fields and posts with a control's name as the
' event target. A later Open in a fresh session shows what was stored. Options reads the value of
' each option offered in a list straight from the page's HTML.
Imports System.Text.RegularExpressions

' The tests post Save against one store on the started site: they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Viewing and saving the settings. Each test starts and ends with the store as shipped (never saved).
Public Class SettingsTests
    Implements IDisposable

    Public Sub New()
        ScreenForm.RestoreShippedStore()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ScreenForm.RestoreShippedStore()
    End Sub

    Private Shared Function Options(screen As ScreenForm, name As String) As List(Of String)
        ' Takes the first select whose opening tag has this name and runs to its closing tag; when
        ' none is found the list comes back empty.
        Dim list As String = Regex.Match(screen.Html, "<select[^>]*name=""" & Regex.Escape(name) & """.*?</select>", RegexOptions.Singleline).Value
        ' Only options whose value is their first attribute are read, in document order.
        Return Regex.Matches(list, "<option value=""([^""]*)""").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToList()
    End Function

    <Fact>
    Public Sub ASettingOfEachKindSurvivesSaveAndAFreshOpen()
        ' One setting of each control kind is changed: text, secret, list, check box list,
        ' multi-value check boxes, editor, hidden field and combo box.
        Dim screen As ScreenForm = ScreenForm.Open()
        screen.SetValue("PageTitle", "Our Vault")
        screen.SetValue("YubicoSecretKey", "s3cret")
        screen.SetValue("AllowImageChangeLinkingTemplate", "False")
        screen.Check("CopyTemplateFields$1", "True", True)
        ' Index 1 takes the second value the list offers, so the list needs at least two options.
        screen.SetValue("SAMLCertType", Options(screen, "SAMLCertType")(1))
        screen.Check("HideAuthenticationOptions$checked", Options(screen, "HideAuthenticationOptions$checked")(2), True)
        screen.SetValue("RadEditor1", "<p>Be nice</p>")
        screen.SetValue("HiddenUsageTrackingCode", "track();")
        screen.SetValue("TrackingCodePosition", "2")
        screen.SetValue("BasePalettePreview", "#12ab34")
        screen.SetValue("LocaleComboBox", "en-AU")
        ' Naming SaveButton as the event target posts as that button's click.
        Dim saved As ScreenForm = screen.Post("SaveButton")
        Assert.Contains("Settings Saved", saved.Html)

        ' A new session, so these values can only come from the store.
        Dim opened As ScreenForm = ScreenForm.Open()
        Assert.Equal("Our Vault", opened.Value("PageTitle"))
        Assert.Equal("s3cret", opened.Value("YubicoSecretKey"))
        Assert.Equal("False", opened.Value("AllowImageChangeLinkingTemplate"))
        Assert.Null(opened.Value("CopyTemplateFields$0"))
        Assert.Equal("True", opened.Value("CopyTemplateFields$1"))
        ' The expected value is read from the original screen's options, not retyped.
        Assert.Equal(Options(screen, "SAMLCertType")(1), opened.Value("SAMLCertType"))
        ' Exactly one value must be posted under this name, the one checked before the save.
        Assert.Equal({Options(screen, "HideAuthenticationOptions$checked")(2)}, opened.Fields.Where(Function(f) f.Key = "HideAuthenticationOptions$checked").Select(Function(f) f.Value).ToArray())
        Assert.Equal("<p>Be nice</p>", opened.Value("RadEditor1"))
        Assert.Equal("track();", opened.Value("HiddenUsageTrackingCode"))
        Assert.Equal("2", opened.Value("TrackingCodePosition"))
        Assert.Equal("#12ab34", opened.Value("BasePalettePreview"))
        Assert.Equal("en-AU", opened.Value("LocaleComboBox"))
    End Sub

    <Fact>
    Public Sub SaveAndCloseStoresAndLeavesForTheAdministrationArea()
        Dim screen As ScreenForm = ScreenForm.Open()
        screen.SetValue("PageTitle", "Closed Vault")
        Dim left As ScreenForm = screen.Post("SaveCloseButton")
        ' Found is a 302; since redirects are not followed, its target can be checked.
        Assert.Equal(Net.HttpStatusCode.Found, left.Status)
        Assert.EndsWith("/admin/", left.Location)
        ' The title is stored even though the response leaves the screen.
        Assert.Equal("Closed Vault", ScreenForm.Open().Value("PageTitle"))
    End Sub

    <Fact>
    Public Sub TheMarkupDefaultsShowBeforeAnySave()
        Dim screen As ScreenForm = ScreenForm.Open()
        ' Nothing has been saved since the store was restored, so these values come from the
        ' page's own defaults.
        Assert.Equal("4", screen.Value("ScramblePadMinPinLength"))
        Assert.Equal("False", screen.Value("OverrideNewSharedPasswordListSettings"))
    End Sub

    <Fact>
    Public Sub TheGeneratorListOffersThePersonalPolicyOnlyWhileUsersMayUseIt()
        Dim screen As ScreenForm = ScreenForm.Open()
        screen.SetValue("PreventPersonalGenerator", "True")
        ' Posting with the box as event target runs its postback, and the returned page's
        ' generator list is checked.
        Dim prevented As ScreenForm = screen.Post("PreventPersonalGenerator")
        Assert.Equal({"1", "2"}, Options(prevented, "DefaultPasswordGenerator"))
        prevented.SetValue("PreventPersonalGenerator", "False")
        ' The second post starts from the page the first one returned, so it carries that page's
        ' state.
        Assert.Equal({"Personal", "1", "2"}, Options(prevented.Post("PreventPersonalGenerator"), "DefaultPasswordGenerator"))
    End Sub
End Class
