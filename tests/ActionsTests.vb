' Each test opens the screen through ScreenForm, fills fields with SetValue, posts a button, an
' image button, an upload or an event target with an argument, and then asserts on the returned
' markup, values, status or redirect. Post returns the next page, so every step reassigns screen.
' xUnit disposes the instance it creates for each test, so ScreenForm.RestoreShippedStore runs
' after every test. The email tests start a loopback SmtpListener before posting and then wait on
' its Received task.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text.RegularExpressions
Imports System.Threading.Tasks

' The screen's actions: key generators, visibility toggles, syslog example, test email,
' branding, palettes and the permissions link.
Public Class ActionsTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ScreenForm.RestoreShippedStore()
    End Sub

    ''' <summary>
    ''' Returns the whole opening tag of the element whose id is exactly id, or an empty string when
    ''' none matches; id enters the pattern unescaped, so callers pass plain identifiers.
    ''' </summary>
    Private Shared Function Tag(screen As ScreenForm, id As String) As String
        Return Regex.Match(screen.Html, "<[a-z]+\b[^>]*\bid=""" & id & """[^>]*>").Value
    End Function

    <Fact>
    Public Sub EachGenerateButtonPutsANewKeyInItsOwnBox()
        Dim screen As ScreenForm = ScreenForm.Open()
        ' Each entry is "button box": the first word is the control posted, and the second is the
        ' box whose new value must be 32 lowercase hex characters and must differ from its old
        ' value.
        Dim pairs = {"GenerateNewKeyButton APIKey", "GenerateNewHostsKeyButton HostsAPIKey", "GenerateNewPGKeyButton PasswordGeneratorAPIKey",
                     "GenerateNewReportingAPIKeyButton ReportingAPIKey", "GenerateSelfDestructAPIKey SelfDestructAPIKey",
                     "GenerateSecurityGroupAPIKey SecurityGroupsAPIKey", "GenerateNewSelfDestructKeyButton SelfDestructEncryptionKey"}
        For Each pair In pairs.Select(Function(p) p.Split(" "c))
            Dim before As String = screen.Value(pair(1))
            screen = screen.Post(pair(0))
            Assert.Matches("^[0-9a-f]{32}$", screen.Value(pair(1)))
            Assert.NotEqual(before, screen.Value(pair(1)))
        Next
    End Sub

    <Fact>
    Public Sub TheProxyPasswordIsShownThenMaskedAgainKeepingItsValue()
        Dim screen As ScreenForm = ScreenForm.Open()
        screen.SetValue("ProxyPassword", "s3cret!")
        ' Posting the same image button twice switches the input to text and back to password, and
        ' the typed value must survive both round trips.
        screen = screen.Post(imageButton:="VisibilityButton")
        Assert.Contains("type=""text""", Tag(screen, "ProxyPassword"))
        Assert.Equal("s3cret!", screen.Value("ProxyPassword"))
        screen = screen.Post(imageButton:="VisibilityButton")
        Assert.Contains("type=""password""", Tag(screen, "ProxyPassword"))
        Assert.Equal("s3cret!", screen.Value("ProxyPassword"))
    End Sub

    <Fact>
    Public Sub TheSyslogExampleShowsNowInThePattern()
        Dim screen As ScreenForm = ScreenForm.Open()
        screen.SetValue("SyslogDateFormat", "yyyy-MM-dd")
        screen = screen.Post(imageButton:="SyslogFormatButton")
        ' The example span must hold only the current date formatted with the pattern just
        ' entered.
        Assert.Contains(">" & DateTime.Now.ToString("yyyy-MM-dd") & "</span>", screen.Html)
    End Sub

    <Fact>
    Public Sub ARejectedSyslogPatternIsReported()
        Dim screen As ScreenForm = ScreenForm.Open()
        ' The screen rejects a bare %, and the regex only needs some nonempty message after the
        ' prefix, up to the span's end.
        screen.SetValue("SyslogDateFormat", "%")
        screen = screen.Post(imageButton:="SyslogFormatButton")
        Assert.Matches("id=""SysLogDateExample"">Invalid date format: [^<]+</span>", screen.Html)
    End Sub

    ' A one-connection SMTP server on 127.0.0.1 that answers rcptReply to RCPT TO and records
    ' the commands and message it received.
    Private Class SmtpListener
        ''' <summary>
        ''' Port 0 lets the system pick a free loopback port, and Port reads the one actually bound.
        ''' </summary>
        Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 0)
        ''' <summary>
        ''' This task completes with the logged conversation once Serve returns.
        ''' </summary>
        Public ReadOnly Received As Task(Of String)

        Public Sub New(rcptReply As String)
            ' The listener is started before Serve runs, so the port is bound and an early
            ' connection waits in the backlog for AcceptTcpClient.
            listener.Start()
            Received = Task.Run(Function() Serve(rcptReply))
        End Sub

        Public ReadOnly Property Port As Integer
            Get
                Return CType(listener.LocalEndpoint, IPEndPoint).Port
            End Get
        End Property

        Private Function Serve(rcptReply As String) As String
            Dim log As New Text.StringBuilder()
            Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream(),
                    reader As New StreamReader(stream), writer As New StreamWriter(stream) With {.AutoFlush = True, .NewLine = vbCrLf}
                writer.WriteLine("220 localhost ready")
                Dim inData As Boolean = False
                Do
                    Dim line As String = reader.ReadLine()
                    ' A closed connection also ends the loop, so Received completes even without
                    ' QUIT.
                    If line Is Nothing Then Exit Do
                    log.AppendLine(line)
                    ' Between DATA and the lone "." line every line is message text: it is logged,
                    ' and only the terminator gets a reply.
                    If inData Then
                        If line = "." Then inData = False : writer.WriteLine("250 queued")
                        Continue Do
                    End If
                    Dim command As String = line.ToUpperInvariant()
                    If command.StartsWith("EHLO") Then
                        ' This multi-line reply advertises AUTH LOGIN and PLAIN but no STARTTLS,
                        ' so a client without TLS can authenticate in plain text.
                        writer.WriteLine("250-localhost") : writer.WriteLine("250 AUTH LOGIN PLAIN")
                    ElseIf command.StartsWith("AUTH PLAIN") Then
                        writer.WriteLine("235 ok")
                    ElseIf command.StartsWith("AUTH LOGIN") Then
                        ' AUTH LOGIN gets two 334 prompts, and the client's two answers, the
                        ' base64 user name and then the password, are logged.
                        writer.WriteLine("334 VXNlcm5hbWU6")
                        log.AppendLine(reader.ReadLine())
                        writer.WriteLine("334 UGFzc3dvcmQ6")
                        log.AppendLine(reader.ReadLine())
                        writer.WriteLine("235 ok")
                    ElseIf command.StartsWith("RCPT") Then
                        ' This is the one reply the test chooses: "250 ok" accepts the recipient,
                        ' while a 5xx code refuses it.
                        writer.WriteLine(rcptReply)
                    ElseIf command = "DATA" Then
                        inData = True : writer.WriteLine("354 go ahead")
                    ElseIf command = "QUIT" Then
                        writer.WriteLine("221 bye") : Exit Do
                    Else
                        writer.WriteLine("250 ok")
                    End If
                Loop
            End Using
            listener.Stop()
            Return log.ToString()
        End Function
    End Class

    ''' <summary>
    ''' Fills the email fields so the screen speaks plain SMTP to the listener; the Booleans post as
    ''' "True" or "False" from Boolean.ToString, and nothing is posted here.
    ''' </summary>
    Private Shared Function EmailTab(port As Integer, useMailbox As Boolean) As ScreenForm
        Dim screen As ScreenForm = ScreenForm.Open()
        screen.SetValue("EmailServer", "127.0.0.1")
        screen.SetValue("PortNumber", port.ToString())
        screen.SetValue("MB_SMTPAddress", "alerts@example.com")
        screen.SetValue("MailTLS", "False")
        screen.SetValue("UseMailboxtoSend", useMailbox.ToString())
        screen.SetValue("UserName", "mailer")
        screen.SetValue("Password", "pw")
        Return screen
    End Function

    <Fact>
    Public Sub TestEmailIsSentWithTheMailboxAccountAndReported()
        Dim server As New SmtpListener("250 ok")
        Dim screen As ScreenForm = EmailTab(server.Port, True).Post("TestButton")
        ' Waits up to 30 seconds; False means the conversation never ended.
        Assert.True(server.Received.Wait(TimeSpan.FromSeconds(30)))
        Dim received As String = server.Received.Result
        Assert.Contains("MAIL FROM:<alerts@example.com>", received)
        Assert.Contains("RCPT TO:<alerts@example.com>", received)
        ' Either login style passes: AUTH PLAIN sends base64 of NUL, mailer, NUL, pw on one line,
        ' while AUTH LOGIN logs the base64 user name on its own line; the log is the failure
        ' message.
        Assert.True(received.Contains("AUTH PLAIN " & Convert.ToBase64String(Text.Encoding.ASCII.GetBytes(vbNullChar & "mailer" & vbNullChar & "pw"))) OrElse
                    received.Contains(Convert.ToBase64String(Text.Encoding.ASCII.GetBytes("mailer"))), received)
        Assert.Contains("Subject: Test Email", received)
        Assert.Contains("alert('The test email was sent to alerts@example.com.');", screen.Html)
    End Sub

    <Fact>
    Public Sub TestEmailReportsTheServersRefusalAndSendsNoAccountWithoutMailbox()
        ' The recipient is refused with 550, which the alert must name as MailboxUnavailable next
        ' to the address.
        Dim server As New SmtpListener("550 no such mailbox here")
        Dim screen As ScreenForm = EmailTab(server.Port, False).Post("TestButton")
        Assert.True(server.Received.Wait(TimeSpan.FromSeconds(30)))
        ' With useMailbox False no AUTH may appear, even though a user name and password are
        ' filled.
        Assert.DoesNotContain("AUTH", server.Received.Result)
        Assert.Matches("alert\('The test email was not sent: [^']*alerts@example.com \(MailboxUnavailable\)'\);", screen.Html)
    End Sub

    <Fact>
    Public Sub AnUploadedTitleLogoIsStoredOnSaveAndRestoredToTheDefault()
        Dim logo As Byte() = Convert.FromBase64String("iVBORw0KGgoAAAANSUhEUgAAAAEAAAABCAYAAAAfFcSJAAAADUlEQVR42mNk+M9QDwADhgGAWjR9awAAAABJRU5ErkJggg==")
        ' Each file tuple holds the form field, the file name and the bytes, and the upload
        ' travels with the Save post.
        Dim screen As ScreenForm = ScreenForm.Open().Post("SaveButton", files:={Tuple.Create("AsyncUpload1$file", "actions-test-logo.png", logo)})
        Assert.Contains("images/logos/actions-test-logo.png""", Tag(screen, "PasswordstateLogo"))
        Assert.Contains("images/logos/actions-test-logo.png""", Tag(screen.Reload(), "PasswordstateLogo"))
        ' Posts with RadAjaxManager1 as the event target and RestoreTitleLogo as its argument.
        screen = screen.Post("RadAjaxManager1", "RestoreTitleLogo")
        Assert.Contains("images/logos/default-title-logo.png""", Tag(screen, "PasswordstateLogo"))
    End Sub

    <Fact>
    Public Sub ABackgroundChosenBeforeAnotherPostbackIsStoredOnSaveThenCleared()
        Dim picture As Byte() = Convert.FromBase64String("R0lGODlhAQABAAAAACw=")
        Dim screen As ScreenForm = ScreenForm.Open()
        ' These fields are set as the browser would set them after a background is chosen; the
        ' file then rides on the palette's postback, and the later Save, sent without a file, must
        ' still store it.
        screen.SetValue("HiddenBackgroundFileName", "actions-test-background.gif")
        screen.SetValue("BackgroundImageChanged", "true")
        screen = screen.Post("BaseColorPalette", files:={Tuple.Create("AsyncUpload4$file", "actions-test-background.gif", picture)})
        screen = screen.Post("SaveButton")
        Assert.Contains("images/logos/actions-test-background.gif""", Tag(screen, "LoginScreenBackground"))
        screen = screen.Post("RadAjaxManager1", "ClearBackground")
        Assert.DoesNotContain("src=", Tag(screen, "LoginScreenBackground"))
    End Sub

    <Fact>
    Public Sub APaletteBecomesThePreviewsPresetAndTheSavedBaseColourShowsBehindTheLogo()
        Dim screen As ScreenForm = ScreenForm.Open()
        screen.SetValue("BaseColorPalette", "Civic")
        ' Posting the palette copies its choice into the preview picker's data-preset attribute.
        screen = screen.Post("BaseColorPalette")
        Assert.Contains("data-preset=""Civic""", Tag(screen, "BasePalettePreview"))
        ' The value is seven characters beginning with #, which is the only form the colour
        ' picker's LoadPostData accepts.
        screen.SetValue("BasePalettePreview", "#123456")
        screen = screen.Post("SaveButton")
        Assert.Contains("background-color:#123456", Tag(screen, "LogoBaseColorDiv"))
        screen.SetValue("BasePalettePreview", "#0080af")
        screen.Post("SaveButton")
    End Sub

    <Fact>
    Public Sub SendSelfDestructPermissionsLeavesForThatScreen()
        Dim screen As ScreenForm = ScreenForm.Open().Post("SendSelfDestructMessagesButton")
        Assert.Equal(HttpStatusCode.Found, screen.Status)
        Assert.EndsWith("/admin/sendselfdestructmessages/default.aspx", screen.Location)
    End Sub
End Class
