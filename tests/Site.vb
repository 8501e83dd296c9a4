Imports System.IO
Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports Xunit

''' <summary>
''' The built site as the README starts it, mono-fastcgi-server4 behind nginx (the repository's
''' nginx.conf), serving a copy of src/ whose help-desk data is this folder's HelpDesk.xml.
''' </summary>
Public Class Site
    Implements IDisposable

    ''' <summary>
    ''' Every request of the Browser class is built from this address plus a page path.
    ''' </summary>
    Public Const Address As String = "http://127.0.0.1:8090/"
    ''' <summary>
    ''' A fresh temporary folder per fixture keeps parallel or repeated runs from sharing copied
    ''' files.
    ''' </summary>
    Private ReadOnly root As String = Directory.CreateTempSubdirectory("helpdesk").FullName
    Private ReadOnly servers As New List(Of Process)

    Public Sub New()
        ' AppContext.BaseDirectory is the test build output, such as tests/bin/Debug/<framework>/.
        ' Four levels up from there is the repository root.
        Dim repo As String = Path.GetFullPath(Path.Combine(AppContext.BaseDirectory, "../../../.."))
        Copy(Path.Combine(repo, "src"), Path.Combine(root, "src"))
        Directory.CreateDirectory(Path.Combine(root, "stubs"))
        ' The test data is copied into stubs beside the copied src, inside the temporary folder,
        ' so the repository's own files are never served or changed.
        File.Copy(Path.Combine(repo, "tests/HelpDesk.xml"), Path.Combine(root, "stubs/HelpDesk.xml"))
        Start("fastcgi-mono-server4", "/applications=/:" & Path.Combine(root, "src") & " /socket=tcp:127.0.0.1:9090")
        ' Running nginx with daemon off keeps it in the foreground, so the Process started here is
        ' the one Dispose kills.
        Start("nginx", "-p " & root & " -c " & Path.Combine(repo, "nginx.conf") & " -g ""daemon off;""")
        Using client As New HttpClient()
            ' This polls up to 120 times, 500 ms apart, so it waits about a minute. A non-OK
            ' status, such as an error from nginx while the FastCGI server still starts, counts as
            ' not ready. The page answers 200 even without a session, as the error test expects.
            For attempt As Integer = 1 To 120
                Try
                    If client.GetAsync(Address & "AllRequestStatus.aspx").Result.StatusCode = HttpStatusCode.OK Then Return
                Catch ex As AggregateException
                End Try
                Threading.Thread.Sleep(500)
            Next
        End Using
        ' The constructor throws, so no caller ever gets this object to dispose. The processes and
        ' the folder must be cleaned up here.
        Dispose()
        Throw New TimeoutException("the site did not start")
    End Sub

    Private Shared Sub Copy(ByVal source As String, ByVal target As String)
        Directory.CreateDirectory(target)
        For Each file As String In Directory.GetFiles(source)
            IO.File.Copy(file, Path.Combine(target, Path.GetFileName(file)))
        Next
        For Each folder As String In Directory.GetDirectories(source)
            ' Folders named obj are skipped at every depth. File.Copy does not overwrite, which is
            ' fine only because the target folder is new.
            If Path.GetFileName(folder) <> "obj" Then Copy(folder, Path.Combine(target, Path.GetFileName(folder)))
        Next
    End Sub

    Private Sub Start(ByVal program As String, ByVal arguments As String)
        servers.Add(Process.Start(program, arguments))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each server As Process In servers
            ' Killing the whole process tree also ends child processes, such as nginx workers.
            ' Waiting for the exit lets the folder delete below run on files no process still
            ' uses.
            server.Kill(True)
            server.WaitForExit()
        Next
        Directory.Delete(root, True)
    End Sub

End Class

''' <summary>
''' A customer's browser: it keeps the session cookie and posts the page back as the browser does.
''' </summary>
Public Class Browser

    ''' <summary>
    ''' The cookie container keeps the session cookie set by SignIn.ashx, so every later request
    ''' reaches the same server session. The handler follows redirects, so SignIn ends on the page
    ''' itself.
    ''' </summary>
    Private ReadOnly client As New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer()})
    Public Property Html As String
    ''' <summary>
    ''' Url is the address of the last request after redirects, taken from the response's
    ''' RequestMessage.
    ''' </summary>
    Public Property Url As Uri

    Public Sub Open(ByVal path As String)
        Read(client.GetAsync(Site.Address & path).Result)
    End Sub

    Public Sub SignIn(ByVal userId As Integer)
        Open("SignIn.ashx?userid=" & userId)
    End Sub

    ''' <summary>Chooses an entry of the drop-down by its value.</summary>
    Public Sub Choose(ByVal value As String)
        ' This mirrors an auto-postback of the drop-down: the event target is its name, the
        ' argument is empty, and the new value is posted.
        PostBack("ctl00$CPH_HelpDesk$uxdpRequestId", "", value)
    End Sub

    ''' <summary>Clicks a page number in the pager of the range grid.</summary>
    Public Sub GridPage(ByVal number As Integer)
        ' "Page$" plus a number is the argument a GridView pager posts. Passing Nothing re-sends
        ' the currently selected request.
        PostBack("ctl00$CPH_HelpDesk$grdRangeCheckBook", "Page$" & number, Nothing)
    End Sub

    Private Sub PostBack(ByVal target As String, ByVal argument As String, ByVal selected As String)
        Dim form As New Dictionary(Of String, String)
        ' This picks up hidden fields such as the view state and event validation, but only where
        ' type, name and value come in that order. Values are HTML-decoded because
        ' FormUrlEncodedContent encodes them again.
        For Each field As Match In Regex.Matches(Html, "<input type=""hidden"" name=""([^""]+)""[^>]*value=""([^""]*)""")
            form(field.Groups(1).Value) = WebUtility.HtmlDecode(field.Groups(2).Value)
        Next
        form("__EVENTTARGET") = target
        form("__EVENTARGUMENT") = argument
        ' Without a given value, this uses the option marked selected, which must carry the
        ' selected attribute before value. If no option matches, the failed group yields an empty
        ' string.
        form("ctl00$CPH_HelpDesk$uxdpRequestId") = If(selected, Regex.Match(Html, "<option selected=""selected"" value=""([^""]*)""").Groups(1).Value)
        Read(client.PostAsync(Site.Address & "AllRequestStatus.aspx", New FormUrlEncodedContent(form)).Result)
    End Sub

    Private Sub Read(ByVal answer As HttpResponseMessage)
        ' Every step fails at the first non-200 answer, for instance the 403 an unknown user gets
        ' from SignIn.ashx.
        Assert.Equal(HttpStatusCode.OK, answer.StatusCode)
        Url = answer.RequestMessage.RequestUri
        Html = answer.Content.ReadAsStringAsync().Result
    End Sub

    ''' <summary>The text of the control with this ID, or Nothing where the page does not show it.</summary>
    Public Function Text(ByVal id As String) As String
        ' This matches the control's full client ID, closing quote included, so uxPeriod never
        ' matches a longer ID. It captures text up to the first "<", so nested markup yields only
        ' the text before it.
        Dim found As Match = Regex.Match(Html, "id=""ctl00_CPH_HelpDesk_" & id & """[^>]*>([^<]*)<")
        Return If(found.Success, WebUtility.HtmlDecode(found.Groups(1).Value), Nothing)
    End Function

    Public Function Options() As String()
        ' This returns the inner text of every option on the page in document order, across all
        ' drop-downs.
        Return Regex.Matches(Html, "<option[^>]*>([^<]*)</option>").Select(Function(m) m.Groups(1).Value).ToArray()
    End Function

End Class
