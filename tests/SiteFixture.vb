''' <summary>
''' Starts the site with ./start on a port of its own, waits until it answers, and drives it over
''' HTTP as a browser does, redirects not followed; ends everything that ./start started afterwards.
''' </summary>
Public Class SiteFixture
    Implements IDisposable

    Private Const Port As Integer = 8097
    Private ReadOnly Site As Process
    Public ReadOnly Client As New HttpClient(New HttpClientHandler With {.AllowAutoRedirect = False}) With {
        .BaseAddress = New Uri("http://127.0.0.1:" & Port & "/")}

    Public Sub New()
        Dim root = Path.GetFullPath(Path.Combine(AppContext.BaseDirectory, "..", "..", "..", ".."))
        Dim info As New ProcessStartInfo(Path.Combine(root, "start")) With {.WorkingDirectory = root}
        info.Environment("PORT") = Port.ToString()
        Site = Process.Start(info)
        Dim deadline = DateTime.Now.AddMinutes(3)
        Do
            If Site.HasExited Then Throw New Exception("./start ended with code " & Site.ExitCode)
            Try
                If Client.GetAsync("").Result.IsSuccessStatusCode Then Exit Do
            Catch ex As AggregateException
            End Try
            If DateTime.Now > deadline Then Throw New TimeoutException("the site did not answer")
            Threading.Thread.Sleep(500)
        Loop
    End Sub

    Public Function [Get](page As String) As HttpResponseMessage
        Return Client.GetAsync(page).Result
    End Function

    ''' <summary>
    ''' Loads the page, then posts its form back: __VIEWSTATE, __EVENTVALIDATION and each list's
    ''' first item, as a browser sends them, then the given fields under their rendered names.
    ''' </summary>
    Public Function PostBack(page As String, fields As IDictionary(Of String, String)) As HttpResponseMessage
        Dim html = Client.GetStringAsync(page).Result
        Dim form As New Dictionary(Of String, String)
        For Each m As Match In Regex.Matches(html, "id=""(__VIEWSTATE|__EVENTVALIDATION)"" value=""([^""]*)""")
            form(m.Groups(1).Value) = m.Groups(2).Value
        Next
        For Each m As Match In Regex.Matches(html, "<select name=""([^""]+)""[^>]*>\s*<option value=""([^""]*)""")
            form(m.Groups(1).Value) = m.Groups(2).Value
        Next
        For Each field In fields
            form(field.Key) = field.Value
        Next
        Return Client.PostAsync(page, New FormUrlEncodedContent(form)).Result
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Site.Kill(True)
        Site.WaitForExit()
        Client.Dispose()
    End Sub
End Class

<CollectionDefinition("site")>
Public Class SiteCollection
    Implements ICollectionFixture(Of SiteFixture)
End Class
