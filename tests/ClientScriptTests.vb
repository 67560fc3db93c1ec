' Drives the settings screen's own client script in headless Chromium through Selenium's
' ChromeDriver. Under xUnit each test gets a new instance, so the constructor starts a browser
' with a throwaway profile and opens the page, and Dispose quits it and deletes the profile. Tests
' switch tabs with ShowTab before touching a field, then set values and call SaveRefusal.
' SaveRefusal clicks Save, reads and accepts the message box, and confirms that no postback
' started.
Imports OpenQA.Selenium
Imports OpenQA.Selenium.Chrome

' The screen's own script, run in headless Chromium (Debian's chromium and chromedriver; nothing is
' downloaded). No test posts the form.
Public Class ClientScriptTests
    Implements IDisposable

    ''' <summary>
    ''' A random name under the temp directory, passed as --user-data-dir so each instance gets its
    ''' own Chromium profile; Dispose removes it.
    ''' </summary>
    Private ReadOnly profile As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly driver As ChromeDriver

    Public Sub New()
        Dim service As ChromeDriverService = ChromeDriverService.CreateDefaultService("/usr/bin", "chromedriver")
        service.SuppressInitialDiagnosticInformation = True
        Dim options As New ChromeOptions() With {.BinaryLocation = "/usr/bin/chromium"}
        options.AddArguments("--headless", "--no-sandbox", "--disable-gpu", "--disable-quic", "--no-first-run",
                             "--disable-background-networking", "--disable-component-update", "--disable-sync", "--user-data-dir=" & profile)
        ' Browser console entries at every level are kept so TheScreenOpensWithoutScriptErrors can
        ' pick out the Severe ones.
        options.SetLoggingPreference(LogType.Browser, LogLevel.All)
        driver = New ChromeDriver(service, options)
        driver.Navigate().GoToUrl(ScreenForm.BaseUrl & ScreenForm.PagePath)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Quit comes first so Chromium has let go of the profile directory before the recursive
        ' delete.
        driver.Quit()
        IO.Directory.Delete(profile, True)
    End Sub

    Private Sub ShowTab(title As String)
        ' The title goes into the XPath literal as written, so it must hold no single quote; it is
        ' matched against rendered text, so it uses a bare ampersand rather than &amp;.
        driver.FindElement(By.XPath("//ul[@class='rad-tabs']/li[normalize-space()='" & title & "']")).Click()
    End Sub

    ' Clicks Save and returns the message box that stopped it; the form was not posted.
    Private Function SaveRefusal() As String
        driver.FindElement(By.Id("SaveButton")).Click()
        ' Selenium throws here when no alert is open, so a Save that is not refused fails the
        ' test.
        Dim box As IAlert = driver.SwitchTo().Alert()
        Dim message As String = box.Text
        box.Accept()
        ' __doPostBack writes its target into this hidden field before it submits, so an empty
        ' value shows that no postback began.
        Assert.Equal("", driver.FindElement(By.Id("__EVENTTARGET")).GetAttribute("value"))
        Return message
    End Function

    <Fact>
    Public Sub TheScreenOpensWithoutScriptErrors()
        ' Chromium's own request for /favicon.ico (which the site does not have) is not the screen's.
        Dim errors = driver.Manage().Logs.GetLog(LogType.Browser).Where(Function(entry) entry.Level = LogLevel.Severe).
            Select(Function(entry) entry.Message).Where(Function(message) Not message.Contains("/favicon.ico "))
        Assert.Empty(errors)
    End Sub

    <Fact>
    Public Sub ABadValueStopsSaveWithItsValidatorsMessage()
        ' Selenium cannot type into an element on a hidden tab, so the tab is shown first.
        ShowTab("Miscellaneous")
        driver.FindElement(By.Id("InactivityTimeout")).Clear()
        driver.FindElement(By.Id("InactivityTimeout")).SendKeys("ten")
        Assert.Contains("Please enter a positive integer value for the Inactivity Time Out field", SaveRefusal())
        ' Zero is no time step.
        ShowTab("Authentication Options")
        driver.FindElement(By.Id("TOTPDefaultTimeStep")).Clear()
        driver.FindElement(By.Id("TOTPDefaultTimeStep")).SendKeys("0")
        ' The Inactivity box still holds "ten", so this message may name both fields; Contains
        ' checks only for the time step text.
        Assert.Contains("Please enter a positive integer value for the TOTP Time Step setting", SaveRefusal())
    End Sub

    <Fact>
    Public Sub PasswordComplexityShowsItsFieldsAndOnlyTheirValidatorsCheck()
        ShowTab("Password Options")
        ' Neither an empty nor a bad value left in the hidden Set Time box stops Save.
        For Each setTime In {"", "ten"}
            driver.FindElement(By.Id("HidePasswordsRadioButton_0")).Click()
            driver.FindElement(By.Id("AutoHidePasswords")).Clear()
            driver.FindElement(By.Id("AutoHidePasswords")).SendKeys(setTime)
            driver.FindElement(By.Id("HidePasswordsRadioButton_1")).Click()
            Assert.True(driver.FindElement(By.Id("HP_Complexity")).Displayed)
            Assert.False(driver.FindElement(By.Id("HP_SetTime")).Displayed)
            ' An empty Very Poor box makes Save refuse, so there is a message to inspect for any
            ' Set Time text.
            driver.FindElement(By.Id("VeryPoorComplexity")).Clear()
            Dim message As String = SaveRefusal()
            Assert.Contains("Very Poor Password Complexity is a required field", message)
            Assert.DoesNotContain("Set Time", message)
        Next
    End Sub

    <Fact>
    Public Sub UseMailboxToSendNoHidesTheAccountFields()
        ShowTab("Email Alerts & Options")
        ' Yes (item 0) shows the account fields and No (item 1) hides them again.
        driver.FindElement(By.Id("UseMailboxtoSend_0")).Click()
        Assert.True(driver.FindElement(By.Id("UserName")).Displayed)
        driver.FindElement(By.Id("UseMailboxtoSend_1")).Click()
        Assert.False(driver.FindElement(By.Id("UserName")).Displayed)
    End Sub
End Class
