<Collection("Site")>
Public Class NotificationTests

    Private Shared ReadOnly ids As New Random()

    ''' <summary>Gives the user two notifications and another user one; the first one's ID.</summary>
    Private Shared Function AddNotifications(user As String, other As String) As Integer
        Dim first As Integer = ids.Next(1, 1000000000)
        ' The user gets IDs first and first + 1, the other user first + 2; the doubled quote
        ' escapes the apostrophe in SQL, and the markup in the first text checks that it reaches
        ' the page unencoded.
        Site.Sql($"INSERT INTO Notifications (NotificationID, UserID, NotificationImage, Notification, NotificationType) VALUES ({first}, '{user}', '/images/first.png', 'Password <b>expires</b> soon', 'Expiring Passwords'), ({first + 1}, '{user}', '/images/second.png', 'Second notification', 'Handshake Request'), ({first + 2}, '{other}', '/images/other.png', 'Another user''s notification', 'Other');")
        Return first
    End Function

    Private Shared Function Dismiss(client As Net.Http.HttpClient, id As String) As String
        ' The page is fetched first so the postback has a form to post; __EVENTTARGET names the
        ' control whose Click handler ASP.NET runs.
        Return Site.PostBack(client, Site.GetPage(client), New Dictionary(Of String, String) From {{"__EVENTTARGET", "ProcessClearNotificationsButton"}, {"NotificationID", id}})
    End Function

    <Fact>
    Public Sub SignedInUserSeesTheirNotifications()
        Dim user As String = Site.NewUser()
        Dim first As Integer = AddNotifications(user, Site.NewUser())
        Dim page As String = Site.GetPage(Site.SignIn("UserID=" & user))
        ' A pattern, since the image's ID is generated by its item container and only contains
        ' NotificationImage.
        Assert.Matches("<img id=""[^""]*NotificationImage[^""]*"" src=""/images/first.png""", page)
        Assert.Contains("Password <b>expires</b> soon", page)
        ' The type appears as &quot; because the onclick attribute's value is HTML-encoded.
        Assert.Contains("onclick=""return processNotificationAction(&quot;Expiring Passwords&quot;); return false;""", page)
        Assert.Contains($"onclick=""dismissNotificationClicked({first}); return false;""", page)
        Assert.Contains("src=""/images/second.png""", page)
        Assert.Contains("processNotificationAction(&quot;Handshake Request&quot;)", page)
        Assert.Contains($"dismissNotificationClicked({first + 1})", page)
        Assert.DoesNotContain("Another user", page)
        ' Exactly 2: the other user's row is left out by its UserID.
        Assert.Contains("<span id=""NotificationCount"" class=""badge"">2</span>", page)
    End Sub

    <Fact>
    Public Sub DismissingOneLeavesTheOther()
        Dim user As String = Site.NewUser()
        Dim first As Integer = AddNotifications(user, Site.NewUser())
        Dim page As String = Dismiss(Site.SignIn("UserID=" & user), first.ToString())
        Assert.DoesNotContain($"dismissNotificationClicked({first})", page)
        Assert.Contains($"dismissNotificationClicked({first + 1})", page)
        Assert.Contains("<span id=""NotificationCount"" class=""badge"">1</span>", page)
    End Sub

    <Fact>
    Public Sub DismissingAllLeavesNoneAndSparesOtherUsers()
        Dim user As String = Site.NewUser()
        Dim other As String = Site.NewUser()
        AddNotifications(user, other)
        ' "0" is the handler's case for deleting all of the signed-in user's notifications.
        Dim page As String = Dismiss(Site.SignIn("UserID=" & user), "0")
        Assert.DoesNotContain("class=""NotificationRow""", page)
        Assert.Contains("<span id=""NotificationCount"" class=""badge"">0</span>", page)
        ' Signing in as the other user shows that their row survived.
        Assert.Contains("Another user", Site.GetPage(Site.SignIn("UserID=" & other)))
    End Sub
End Class
