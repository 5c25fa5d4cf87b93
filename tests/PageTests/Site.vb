Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Http
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' The site as run.sh serves it, started on a free local port for the tests and stopped after them.
''' </summary>
Public Class Site
    Implements IDisposable

    Public Shared ReadOnly Root As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../.."))
    Private Shared port As Integer

    Public Sub New()
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Run("bash", "run.sh start")
    End Sub

    Public Shared ReadOnly Property Url As String
        Get
            Return "http://127.0.0.1:" & port & "/passwords/shared/default.aspx"
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        Run("bash", "run.sh stop")
        Reset()
    End Sub

    ''' <summary>Puts the sample data back.</summary>
    Public Shared Sub Reset()
        Run("bash", "run.sh reset")
    End Sub

    ''' <summary>Restarts the site with the sign-in stand-in signing that user in.</summary>
    Public Shared Sub SignInUser(ByVal userID As String)
        Dim config As String = Path.Combine(Root, "src/web.config")
        File.WriteAllText(config, Regex.Replace(File.ReadAllText(config), "(key=""SignInUserID"" value="")[^""]*", "${1}" & userID))
        Run("bash", "run.sh start")
    End Sub

    ''' <summary>Runs SQL on the site's database and returns what it prints.</summary>
    Public Shared Function Sql(ByVal statement As String) As String
        Return Run("sqlite3", "src/App_Data/PasswordManager.db """ & statement.Replace("""", "\""") & """").Trim()
    End Function

    Private Shared Function Run(ByVal program As String, ByVal arguments As String) As String
        Dim info As New ProcessStartInfo(program, arguments) With {.WorkingDirectory = Root, .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        info.EnvironmentVariables("PORT") = CStr(port)
        Using process As Process = Process.Start(info)
            Dim output As String = process.StandardOutput.ReadToEnd()
            Dim errors As String = process.StandardError.ReadToEnd()
            process.WaitForExit()
            If process.ExitCode <> 0 Then Throw New InvalidOperationException(program & " " & arguments & ": " & output & errors)
            Return output
        End Using
    End Function
End Class

<CollectionDefinition("Site")>
Public Class SiteCollection
    Implements ICollectionFixture(Of Site)
End Class

''' <summary>
''' A signed-in visitor of the page over HTTP: keeps its session cookie and posts the page's form
''' back as the browser would.
''' </summary>
Public Class Visitor
    Private ReadOnly client As New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer()})
    Public Property Html As String

    Public Function Open() As String
        Dim response As HttpResponseMessage = client.GetAsync(Site.Url).Result
        Html = response.Content.ReadAsStringAsync().Result
        Assert.True(response.StatusCode = HttpStatusCode.OK, Html)
        Return Html
    End Function

    ''' <summary>Posts the form back with its inputs as they are, the event and the given name, value pairs.</summary>
    Public Function PostBack(ByVal target As String, ByVal argument As String, ByVal ParamArray fields As String()) As String
        Dim form As New Dictionary(Of String, String)
        For Each input As Match In Regex.Matches(Html, "<input\b[^>]*>")
            Dim name As String = Attribute(input.Value, "name"), type As String = Attribute(input.Value, "type")
            If name IsNot Nothing AndAlso type <> "image" AndAlso type <> "submit" Then form(name) = If(Attribute(input.Value, "value"), "")
        Next
        form("__EVENTTARGET") = target
        form("__EVENTARGUMENT") = argument
        For i As Integer = 0 To fields.Length - 1 Step 2
            form(fields(i)) = fields(i + 1)
        Next
        Dim body As String = String.Join("&", form.Select(Function(f) WebUtility.UrlEncode(f.Key) & "=" & WebUtility.UrlEncode(f.Value)))
        Dim response As HttpResponseMessage = client.PostAsync(Site.Url, New StringContent(body, Encoding.UTF8, "application/x-www-form-urlencoded")).Result
        Html = response.Content.ReadAsStringAsync().Result
        Assert.True(response.StatusCode = HttpStatusCode.OK, Html)
        Return Html
    End Function

    ''' <summary>Clicks an item of the row menu in the grid's row of the password (or list) with that title.</summary>
    Public Function ClickMenuItem(ByVal grid As String, ByVal title As String, ByVal item As String) As String
        Dim click As Match = Regex.Match(Row(grid, title), "RadMenu_Click\(this, &#39;\w*&#39;, &#39;([^&]+)&#39;, &#39;([\d:]+)&#39;, true\);""><img[^>]*/><span class=""rmText"">" & Regex.Escape(WebUtility.HtmlEncode(item)) & "<")
        Assert.True(click.Success, item)
        Return PostBack(click.Groups(1).Value, click.Groups(2).Value)
    End Function

    ''' <summary>The grid's row whose text holds the title, or Nothing.</summary>
    Public Function Row(ByVal grid As String, ByVal title As String) As String
        Return Rows(grid).FirstOrDefault(Function(r) r.Contains(">" & title & "<"))
    End Function

    Public Function Rows(ByVal grid As String) As List(Of String)
        Return Regex.Matches(Html, "<tr id=""" & grid & "_i\d+"".*?</tr>", RegexOptions.Singleline).Cast(Of Match)().Select(Function(m) m.Value).ToList()
    End Function

    ''' <summary>The titles of the grid's password rows, in order.</summary>
    Public Function Titles(ByVal grid As String) As List(Of String)
        Return Rows(grid).Select(Function(r) Regex.Match(r, "_LinkButton1_\d+""[^>]*>([^<]*)<").Groups(1).Value).ToList()
    End Function

    ''' <summary>The value of the page's input of that name, or Nothing where it has none.</summary>
    Public Function InputValue(ByVal name As String) As String
        Return Attribute(Regex.Match(Html, "<input\b[^>]* name=""" & name & """[^>]*>").Value, "value")
    End Function

    Private Shared Function Attribute(ByVal tag As String, ByVal name As String) As String
        Dim found As Match = Regex.Match(tag, "\b" & name & "=""([^""]*)""")
        Return If(found.Success, WebUtility.HtmlDecode(found.Groups(1).Value), Nothing)
    End Function
End Class
