' Opening the System Settings screen.
Public Class ScreenTests
    ''' <summary>
    ''' The titles hold &amp;amp; because they are matched against the raw HTML, not rendered text.
    ''' </summary>
    Private Shared ReadOnly TabTitles As String() = {
        "Active Directory Options", "Allowed IP Ranges", "API", "Auditing Data", "Authentication Options",
        "Branding", "Check for Updates", "Email Alerts &amp; Options", "Folder Options", "High Availability Options",
        "Hosts", "Miscellaneous", "Mobile Access Options", "Password List Options", "Password Options",
        "Password Reset Options", "Proxy &amp; Syslog Servers", "Self Destruct Messages", "Usage Tracking",
        "User Acceptance Policy"}

    <Fact>
    Public Sub TheScreenShowsEveryTabAndBothSaveLinks()
        Dim screen As ScreenForm = ScreenForm.Open()
        Assert.Equal(Net.HttpStatusCode.OK, screen.Status)
        For Each title In TabTitles
            ' Wrapping the title in > and < requires it to be an element's whole text, so
            ' "Password Options" is not satisfied by a longer title that contains it.
            Assert.Contains(">" & title & "<", screen.Html)
        Next
        ' The ids are looked for in the raw markup, so these controls must be rendered, not only
        ' declared.
        Assert.Contains("id=""SaveButton""", screen.Html)
        Assert.Contains("id=""SaveCloseButton""", screen.Html)
        Assert.Contains("id=""HideInbuiltTemplates""", screen.Html)
        Assert.Contains("id=""RestrictUserSearchToCommonGroups""", screen.Html)
    End Sub
End Class
