Imports System.IO
Imports System.Net
Imports System.Text.RegularExpressions

''' <summary>
''' The Site collection shares one started server across these tests, and each test signs in a fresh
''' user from Site.NewUser so that session values and database rows from different tests never mix.
''' </summary>
<Collection("Site")>
Public Class PageTests

    <Fact>
    Public Sub SignedInUserSeesThePage()
        ' SignIn sets session values through its query string and returns a client whose cookie
        ' keeps that session; GetPage fails the test unless the page answers 200.
        Dim page As String = Site.GetPage(Site.SignIn("UserID=" & Site.NewUser()))
        ' The header: logo link, build label, user name, notifications button and badge, search box.
        Assert.Matches("id=""logoTD""[^>]*>\s*<a href=""/""", page)
        Assert.Contains("<span id=""BuildLabel"">", page)
        Assert.Contains("<span id=""UserName""", page)
        Assert.Contains("<div id=""NotificationsButtonDiv""", page)
        Assert.Contains("<span id=""NotificationCount"" class=""badge"">", page)
        Assert.Matches("<input id=""Searchbox"" title=""Append P or H to specifically search for Passwords or Hosts""[^>]*placeholder=""Search Passwords or Hosts ...""", page)
        ' The five pop-out menus, each item with its caption and its click.
        For Each menu As String In {"RadMenu2", "RadMenu3", "RadMenu5", "RadMenu6", "RadMenu8"}
            Assert.Contains("<div id=""" & menu & """", page)
        Next
        For Each caption As String In {"Add Folder", "Account Discovery", "Auditing Graphs", "Email Notifications", "Whats New"}
            Assert.Matches(">\s*" & caption & "\s*</a>", page)
            ' Captions appear quoted as &#39; entities, and the Replace turns ");return" into ");
            ' return" so either spacing matches.
            Assert.Contains("onclick=""navMenuItemClicked(&#39;" & caption & "&#39;, &#39;V_RadMenu&#39;);", page.Replace(");return", "); return"))
        Next
        ' The tab strip: PASSWORDS selected, ADMINISTRATION left out.
        Assert.Contains("<li class=""selected"">PASSWORDS</li>", page)
        Assert.Contains(">HOSTS</li>", page)
        ' The whole page is searched, so ADMINISTRATION must not appear anywhere, not just in the
        ' tab strip.
        Assert.DoesNotContain("ADMINISTRATION", page)
        ' The notifications panel, the hidden fields and both scripts.
        Assert.Matches("<div id=""NotificationPanel""[\s\S]*<a id=""ClearAllButton""[^>]*>Clear All</a>", page)
        For Each field As String In {"PasswordGeneratorEnabled", "AuditingEnabled", "HostsEnabled", "AdministrationEnabled", "NotificationID"}
            ' These are text inputs hidden by inline style, not type="hidden", so Site.PostBack's
            ' hidden-field pattern does not collect them.
            Assert.Matches("<input type=""text"" name=""" & field & """ id=""" & field & """ style=""display: none;"" />", page)
        Next
        Assert.Contains("<a id=""ProcessClearNotificationsButton""", page)
        ' Scripts uses Single for each marker, so it throws unless exactly one script holds each
        ' marker.
        Assert.Equal(2, Site.Scripts(page).Length)
    End Sub

    <Fact>
    Public Sub BothScriptsParse()
        Dim scripts As String() = Site.Scripts(Site.GetPage(Site.SignIn("UserID=" & Site.NewUser() & "&BuildNo=9000&MenuPinned=True&BaseColor=red&PreferencesHidden=False")))
        For Each script As String In scripts
            ' node --check takes a file path, so each script gets its own uniquely named temp
            ' file, deleted before the assert so a failure leaves no file behind.
            Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".js")
            IO.File.WriteAllText(file, script)
            Dim check As Tuple(Of Integer, String) = Site.Run("node", "--check " & file)
            IO.File.Delete(file)
            ' Item2 is node's standard error, shown as the failure message.
            Assert.True(check.Item1 = 0, check.Item2)
        Next
    End Sub

    <Fact>
    Public Sub SessionValuesReachTheScripts()
        Dim scripts As String() = Site.Scripts(Site.GetPage(Site.SignIn("UserID=" & Site.NewUser() & "&BuildNo=8123&ProposedBuildNo=8100&PassiveNode=True&MenuPinned=True&PolicyAlertOption=Always&UAPAccepted=Yes&PolicyReadForActiveSession=No&AutoClearClipboard=30&HostsTabPermissions=True&InvoiceURL=https://invoices.example/1&BaseColor=red")))
        ' The session value PolicyReadForActiveSession is expected under the script variable
        ' UAPReadForActiveSession.
        For Each assignment As String In {"BuildNo = '8123'", "ProposedBuildNo = '8100'", "PassiveNode = 'True'", "MenuPinned = 'True'", "PolicyAlertOption = 'Always'", "UAPAccepted = 'Yes'", "UAPReadForActiveSession = 'No'", "AutoClearClipboard = '30'", "HostsTabPermissions = 'True'", "InvoiceURL = 'https://invoices.example/1'"}
            Assert.Contains("var " & assignment & ";", scripts(0))
        Next
        ' Only BaseColor is expected in the body script (index 1); every other value is expected
        ' in the head script.
        Assert.Contains("BaseColor = 'red';", scripts(1))
    End Sub

    <Fact>
    Public Sub QueryValuesAreEncodedAndMarkupIsRefused()
        Dim client = Site.SignIn("UserID=" & Site.NewUser())
        ' Each value is URL-escaped so its raw quotes, angle brackets and backslashes reach the
        ' page intact.
        Dim head As String = Site.Scripts(Site.GetPage(client, "?ViewPassword=" & Uri.EscapeDataString("x' ""y"" > < 1\") & "&ViewPasswordList=" & Uri.EscapeDataString(";alert(1)//") & "&HandshakeRequestID=" & Uri.EscapeDataString("1'; alert(""x""); //\")))(0)
        Assert.Matches("var viewPasswordLink = 'x\\u0027 \\""y\\"" \\u003e \\u003c 1\\\\';\s+var viewPasswordListLink = ';alert\(1\)//';", head)
        ' Contains compares literally, so these are the exact escaped characters expected in the
        ' script.
        Assert.Contains("var intHandshakeRequestID = '1\u0027; alert(\""x\""); //\\';", head)
        ' The page validates its input: markup in the query string is refused.
        Assert.Equal(HttpStatusCode.InternalServerError, client.GetAsync(Site.Url("Default.aspx?ViewPassword=%3Cb%3Ex%3C/b%3E")).Result.StatusCode)
    End Sub

    <Fact>
    Public Sub PreferencesHiddenIsWrittenExceptForEmergencyAccess()
        Assert.Contains("var PreferencesHidden = 'True';", Site.Scripts(Site.GetPage(Site.SignIn("UserID=" & Site.NewUser() & "&PreferencesHidden=True")))(1))
        ' The emergency-access user, as the body script's render method names it.
        Dim emergencyAccess As String = Regex.Match(IO.File.ReadAllText(Path.Combine(Site.Root, "src", "ASP", "default_aspx.ControlTree.vb")), "Session\(""UserID""\) <> ""([^""]+)""").Groups(1).Value
        ' Escaped because the value goes into a query string.
        Dim body As String = Site.Scripts(Site.GetPage(Site.SignIn("UserID=" & Uri.EscapeDataString(emergencyAccess) & "&PreferencesHidden=True")))(1)
        Assert.DoesNotContain("PreferencesHidden", body)
    End Sub

    <Fact>
    Public Sub OutstandingHandshakeRequestsAreTheSignedInUsers()
        Dim user As String = Site.NewUser()
        ' Two rows for this user and one for another, so a count of 2 shows that only the
        ' signed-in user's requests are counted.
        Site.Sql($"INSERT INTO HandshakeRequests (UserID) VALUES ('{user}'), ('{user}'), ('{Site.NewUser()}');")
        Assert.Contains("var outstandingHandshakeRequests = '2';", Site.Scripts(Site.GetPage(Site.SignIn("UserID=" & user)))(0))
    End Sub
End Class
