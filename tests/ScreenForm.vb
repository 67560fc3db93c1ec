' Acts as a browser on the settings page at the HTTP level. Open builds an HttpClient with its own
' cookie container and with redirects turned off, so each Open is a new session and a redirect
' comes back as Status and Location. Every response becomes a new ScreenForm: the constructor
' keeps the status, the Location header and the body, then ReadFields fills Fields with what the
' form would post. Tests edit Fields with SetValue or Check and call Post. Post returns the next
' ScreenForm on the same client, and Reload does the same without posting. RestoreShippedStore
' puts the settings file back from git.
Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions

' The System Settings screen as the started site serves it: its HTML and the values its form
' would post, which a test changes and posts back as a browser would.
Public Class ScreenForm
    ''' <summary>
    ''' The SITE_URL environment variable overrides the local default.
    ''' </summary>
    Public Shared ReadOnly BaseUrl As String = If(Environment.GetEnvironmentVariable("SITE_URL"), "http://127.0.0.1:8080")
    Public Const PagePath As String = "/admin/systemsettings/Default.aspx"

    Private ReadOnly client As HttpClient
    Public ReadOnly Property Html As String
    Public ReadOnly Property Status As HttpStatusCode
    Public ReadOnly Property Location As String
    ' Name and value of every field the form posts, in document order.
    Public ReadOnly Fields As New List(Of KeyValuePair(Of String, String))

    Private Sub New(client As HttpClient, response As HttpResponseMessage)
        Me.client = client
        Status = response.StatusCode
        ' OriginalString keeps the header as sent, relative or absolute, so tests compare only its
        ' end.
        Location = If(response.Headers.Location Is Nothing, Nothing, response.Headers.Location.OriginalString)
        Html = response.Content.ReadAsStringAsync().Result
        ReadFields()
    End Sub

    ' Opens the screen in a new browser session.
    Public Shared Function Open() As ScreenForm
        ' With AllowAutoRedirect off, a 302 is returned instead of followed; the new
        ' CookieContainer gives each Open a separate session.
        Dim handler As New HttpClientHandler With {.AllowAutoRedirect = False, .CookieContainer = New CookieContainer()}
        Dim client As New HttpClient(handler) With {.BaseAddress = New Uri(BaseUrl), .Timeout = TimeSpan.FromMinutes(2)}
        Return New ScreenForm(client, client.GetAsync(PagePath).Result)
    End Function

    ' Opens the screen again in the same session (not a postback).
    Public Function Reload() As ScreenForm
        Return New ScreenForm(client, client.GetAsync(PagePath).Result)
    End Function

    Public Function Value(name As String) As String
        ' Returns the first value for the name, or Nothing when the form posts no such field.
        Return Fields.Where(Function(f) f.Key = name).Select(Function(f) f.Value).FirstOrDefault()
    End Function

    ' Sets the one value a text box, list or radio group posts.
    Public Sub SetValue(name As String, newValue As String)
        ' The value keeps the position of the name's first entry, and any other entries are
        ' dropped. Example: [A=1, B=2, B=3] with SetValue("B","x") gives at=1, then [A=1], then
        ' [A=1, B=x]. An absent name is appended.
        Dim at As Integer = Fields.FindIndex(Function(f) f.Key = name)
        Fields.RemoveAll(Function(f) f.Key = name)
        Fields.Insert(If(at < 0, Fields.Count, at), New KeyValuePair(Of String, String)(name, newValue))
    End Sub

    ' Checks or clears a check box (one name per box, or one name with several values).
    Public Sub Check(name As String, checkedValue As String, isChecked As Boolean)
        ' Only this name and value pair is removed, so other boxes sharing the name are kept; a
        ' checked box goes to the end, and checking twice leaves one entry.
        Fields.RemoveAll(Function(f) f.Key = name AndAlso f.Value = checkedValue)
        If isChecked Then Fields.Add(New KeyValuePair(Of String, String)(name, checkedValue))
    End Sub

    ' Posts the form back as __doPostBack(target, argument) does; an image button is clicked
    ' by naming it in imageButton. Files go in a multipart post: field name, file name, bytes.
    Public Function Post(Optional target As String = "", Optional argument As String = "",
                         Optional imageButton As String = Nothing,
                         Optional files As IEnumerable(Of Tuple(Of String, String, Byte())) = Nothing) As ScreenForm
        ' The hidden event fields read from the page are replaced, never duplicated, and the new
        ' ones are sent after the rest.
        Dim posted As New List(Of KeyValuePair(Of String, String))(Fields.Where(Function(f) f.Key <> "__EVENTTARGET" AndAlso f.Key <> "__EVENTARGUMENT"))
        posted.Add(New KeyValuePair(Of String, String)("__EVENTTARGET", target))
        posted.Add(New KeyValuePair(Of String, String)("__EVENTARGUMENT", argument))
        If imageButton IsNot Nothing Then
            ' An image button posts as name.x and name.y click coordinates, which is how the
            ' server knows it was clicked.
            posted.Add(New KeyValuePair(Of String, String)(imageButton & ".x", "5"))
            posted.Add(New KeyValuePair(Of String, String)(imageButton & ".y", "5"))
        End If
        Dim body As New MultipartFormDataContent()
        For Each f In posted
            body.Add(New StringContent(f.Value), f.Key)
        Next
        ' If files is Nothing, the empty sequence adds no parts.
        For Each file In If(files, Enumerable.Empty(Of Tuple(Of String, String, Byte())))
            body.Add(New ByteArrayContent(file.Item3), file.Item1, file.Item2)
        Next
        ' The response is parsed on the same client, so the session cookies carry over to the next
        ' call.
        Return New ScreenForm(client, client.PostAsync(PagePath, body).Result)
    End Function

    ' Writes src/App_Data/SystemSettings.xml back as the last commit holds it (the seed policies only).
    Public Shared Sub RestoreShippedStore()
        ' Climbs from the test binaries' folder to the first ancestor holding the store; without
        ' one, Parent becomes Nothing and the loop throws.
        Dim root As New IO.DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While Not IO.File.Exists(IO.Path.Combine(root.FullName, "src", "App_Data", "SystemSettings.xml"))
            root = root.Parent
        End While
        Dim git As New Diagnostics.ProcessStartInfo("git", "show HEAD:src/App_Data/SystemSettings.xml") With {
            .WorkingDirectory = root.FullName, .UseShellExecute = False, .RedirectStandardOutput = True}
        Using shown = Diagnostics.Process.Start(git), copy As New IO.MemoryStream()
            ' Standard output is read to the end before WaitForExit, so a full pipe cannot leave
            ' git blocked.
            shown.StandardOutput.BaseStream.CopyTo(copy)
            shown.WaitForExit()
            ' A failed git show fails the test before the file is overwritten.
            Assert.Equal(0, shown.ExitCode)
            IO.File.WriteAllBytes(IO.Path.Combine(root.FullName, "src", "App_Data", "SystemSettings.xml"), copy.ToArray())
        End Using
    End Sub

    Private Shared Function Attr(tag As String, name As String) As String
        ' Matches only a double-quoted attribute preceded by whitespace, so data-name= does not
        ' count as name=; a bare attribute with no value returns Nothing.
        Dim m As Match = Regex.Match(tag, "\s" & name & "=""([^""]*)""", RegexOptions.IgnoreCase)
        Return If(m.Success, WebUtility.HtmlDecode(m.Groups(1).Value), Nothing)
    End Function

    Private Sub ReadFields()
        ' The greedy match runs from the first <form to the last </form>; with no form, Fields
        ' stays empty.
        Dim form As Match = Regex.Match(Html, "<form\b.*</form>", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
        If Not form.Success Then Return
        Dim pattern As String = "<input\b[^>]*>|<select\b[^>]*>.*?</select>|<textarea\b[^>]*>.*?</textarea>"
        For Each m As Match In Regex.Matches(form.Value, pattern, RegexOptions.Singleline Or RegexOptions.IgnoreCase)
            ' Only the opening tag is searched for attributes, so option or textarea content
            ' cannot supply name or disabled.
            Dim tag As String = Regex.Match(m.Value, "^<[^>]*>").Value
            Dim name As String = Attr(tag, "name")
            ' Unnamed and disabled controls are skipped, as browsers do not post them.
            If name Is Nothing OrElse Attr(tag, "disabled") IsNot Nothing Then Continue For
            If m.Value.StartsWith("<select", StringComparison.OrdinalIgnoreCase) Then
                Dim options = Regex.Matches(m.Value, "<option\b[^>]*>", RegexOptions.IgnoreCase).Cast(Of Match)().Select(Function(o) o.Value).ToList()
                Dim chosen = options.Where(Function(o) Attr(o, "selected") IsNot Nothing).ToList()
                ' A single select with nothing marked selected posts its first option; a multiple
                ' select with none selected posts nothing.
                If chosen.Count = 0 AndAlso options.Count > 0 AndAlso Attr(tag, "multiple") Is Nothing Then chosen.Add(options(0))
                For Each o In chosen
                    Fields.Add(New KeyValuePair(Of String, String)(name, Attr(o, "value")))
                Next
            ElseIf m.Value.StartsWith("<textarea", StringComparison.OrdinalIgnoreCase) Then
                Dim text As String = Regex.Match(m.Value, "^<[^>]*>(.*)</textarea>$", RegexOptions.Singleline).Groups(1).Value
                ' One leading line break is dropped, as HTML parsers do after <textarea>, before
                ' decoding: "<textarea>\r\n&lt;p&gt;</textarea>" gives "<p>".
                If text.StartsWith(vbCrLf) Then text = text.Substring(2) Else If text.StartsWith(vbLf) Then text = text.Substring(1)
                Fields.Add(New KeyValuePair(Of String, String)(name, WebUtility.HtmlDecode(text)))
            Else
                ' An input without a type is a text box.
                Dim type As String = If(Attr(tag, "type"), "text").ToLowerInvariant()
                If type = "submit" OrElse type = "image" OrElse type = "button" OrElse type = "file" OrElse type = "reset" Then Continue For
                ' Unchecked check boxes and radio buttons post nothing.
                If (type = "checkbox" OrElse type = "radio") AndAlso Attr(tag, "checked") Is Nothing Then Continue For
                ' A checked box or radio without a value attribute posts "on".
                Fields.Add(New KeyValuePair(Of String, String)(name, If(Attr(tag, "value"), If(type = "checkbox" OrElse type = "radio", "on", ""))))
            End If
        Next
    End Sub
End Class
