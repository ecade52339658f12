Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions

''' <summary>
''' The site, started once for the tests with the README's start command on its own port, and the
''' means to reach it as a user would: sign in through the sign-in stand-in, then ask for pages.
''' </summary>
Public Class Site
    Implements IDisposable

    Public Const Port As Integer = 18080
    Public Shared ReadOnly Root As String = FindRoot()
    Private ReadOnly server As Process

    Public Sub New()
        Dim start As New ProcessStartInfo("bash", Path.Combine(Root, "start.sh")) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        start.EnvironmentVariables("PORT") = Port.ToString()
        server = Process.Start(start)
        server.BeginOutputReadLine()
        Dim deadline As Date = Date.Now.AddMinutes(3)
        Do
            Try
                Using client As New HttpClient()
                    If client.GetAsync(Url("Default.aspx")).Result.StatusCode = HttpStatusCode.OK Then Exit Do
                End Using
            Catch ex As AggregateException
            End Try
            If Date.Now > deadline Then Throw New TimeoutException("The site did not start.")
            Threading.Thread.Sleep(500)
        Loop
    End Sub

    Public Shared Function Url(path As String) As String
        Return "http://127.0.0.1:" & Port & "/" & path
    End Function

    ''' <summary>A client whose cookies keep its session, signed in with the given session values.</summary>
    Public Shared Function SignIn(query As String) As HttpClient
        Dim client As New HttpClient(New HttpClientHandler() With {.CookieContainer = New CookieContainer()})
        client.GetAsync(Url("SignIn.ashx?" & query)).Result.EnsureSuccessStatusCode()
        Return client
    End Function

    Public Shared Function GetPage(client As HttpClient, Optional query As String = "") As String
        Dim response As HttpResponseMessage = client.GetAsync(Url("Default.aspx" & query)).Result
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Return response.Content.ReadAsStringAsync().Result
    End Function

    ''' <summary>
    ''' Posts the page's form back as its script would: its own hidden fields, with the given fields
    ''' set.
    ''' </summary>
    Public Shared Function PostBack(client As HttpClient, page As String, fields As Dictionary(Of String, String)) As String
        Dim form As Dictionary(Of String, String) = Regex.Matches(page, "<input type=""hidden"" name=""([^""]+)"" id=""[^""]+"" value=""([^""]*)"" />").Cast(Of Match)().ToDictionary(Function(m) m.Groups(1).Value, Function(m) WebUtility.HtmlDecode(m.Groups(2).Value))
        For Each field As KeyValuePair(Of String, String) In fields
            form(field.Key) = field.Value
        Next
        Dim response As HttpResponseMessage = client.PostAsync(Url("Default.aspx"), New FormUrlEncodedContent(form)).Result
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Return response.Content.ReadAsStringAsync().Result
    End Function

    ''' <summary>The page's head script (index 0) and body script (index 1).</summary>
    Public Shared Function Scripts(page As String) As String()
        Dim found = Regex.Matches(page, "<script type=""text/javascript"">(.*?)</script>", RegexOptions.Singleline).Cast(Of Match)().Select(Function(m) m.Groups(1).Value)
        Return {found.Single(Function(s) s.Contains("function pageLoad()")), found.Single(Function(s) s.Contains("var BaseColor"))}
    End Function

    ''' <summary>Runs SQL on the site's database.</summary>
    Public Shared Sub Sql(statement As String)
        Run("sqlite3", Path.Combine(Root, "src", "App_Data", "App.db") & " """ & statement.Replace("""", "\""") & """")
    End Sub

    ''' <summary>Runs a program to its end; its exit code and what it wrote on standard error.</summary>
    Public Shared Function Run(program As String, arguments As String) As Tuple(Of Integer, String)
        Dim info As New ProcessStartInfo(program, arguments) With {.UseShellExecute = False, .RedirectStandardError = True}
        Using running As Process = Process.Start(info)
            Dim errors As String = running.StandardError.ReadToEnd()
            running.WaitForExit()
            Return Tuple.Create(running.ExitCode, errors)
        End Using
    End Function

    Public Shared Function NewUser() As String
        Return "user-" & Guid.NewGuid().ToString("N")
    End Function

    Private Shared Function FindRoot() As String
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(folder, "start.sh"))
            folder = Path.GetDirectoryName(folder.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Return folder
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Run("kill", server.Id.ToString())
        server.WaitForExit(30000)
    End Sub
End Class

<CollectionDefinition("Site")>
Public Class SiteCollection
    Implements ICollectionFixture(Of Site)
End Class
