' The user's notifications, and dismissing one or all of them.
Public Class NotificationTests

    ' Saves a user "tester" (with the settings given) holding notifications 11 and 12, and one of another user's.
    Private Shared Sub SaveNotifications(settings As Object(), user As Object())
        Dim ds As DataSet = Site.SaveWithUser(settings, user)
        Dim notifications As DataTable = ds.Tables("Notifications")
        notifications.Rows.Add(11, "tester", "Password expires", "ExpiringPassword", "/images/n-expiry.png")
        notifications.Rows.Add(12, "tester", "Access granted", "AccessRequest", "/images/n-access.png")
        notifications.Rows.Add(13, "admin", "Someone else's", "Other", "/images/n-other.png")
        Site.Save(ds)
    End Sub

    Private Shared Function SavedIDs() As List(Of Integer)
        Return (From row As DataRow In Site.Saved().Tables("Notifications").Rows Select CInt(row("NotificationID"))).ToList()
    End Function

    <Fact>
    Public Sub NotificationsShowTheirCountAndList()
        SaveNotifications(Site.NoValues, Site.NoValues)
        Dim html As String = Browser.SignedIn().Page()
        Assert.Matches("<span id=""NotificationCount""[^>]*>2</span>", html)
        Assert.Contains("background-image:url(/images/white-notifications-fill-16.png)", html)
        Assert.Contains("src=""/images/n-expiry.png""", html)
        Assert.Contains("Password expires", html)
        Assert.Contains("onclick=""return processNotificationAction(&quot;AccessRequest&quot;); return false;""", html)
        Assert.Contains("onclick=""dismissNotificationClicked(12); return false;""", html)
        Assert.DoesNotContain("Someone else's", html)
    End Sub

    <Fact>
    Public Sub NoNotificationsOrImpersonatingShowNoCount()
        Site.SaveWithUser(Site.NoValues, Site.NoValues)
        Dim html As String = Browser.SignedIn().Page()
        Assert.DoesNotContain("id=""NotificationCount""", html)
        Assert.Contains("background-image:url(/images/white-notifications-16.png)", html)

        SaveNotifications(Site.NoValues, {"ImpersonatingUser", "True"})
        html = Browser.SignedIn().Page()
        Assert.DoesNotContain("id=""NotificationCount""", html)
        Assert.DoesNotContain("Password expires", html)
    End Sub

    <Fact>
    Public Sub DismissOneOrAllButNothingOnAPassiveNode()
        SaveNotifications(Site.NoValues, Site.NoValues)
        Dim b As Browser = Browser.SignedIn()
        Dim html As String = b.ClearNotifications(b.Page(), "11")
        Assert.Equal({12, 13}, SavedIDs())
        Assert.Matches("<span id=""NotificationCount""[^>]*>1</span>", html)
        Assert.DoesNotContain("Password expires", html)
        ' The postback redraws the tabs and menus as before.
        Assert.Contains("<li class=""selected"">PASSWORDS</li>", html)
        Assert.Contains(" vPopOutMenuItem_Disabled""", html)

        html = b.ClearNotifications(html, "0")
        Assert.Equal({13}, SavedIDs())
        Assert.DoesNotContain("id=""NotificationCount""", html)

        SaveNotifications({"PassiveNode", True}, Site.NoValues)
        b = Browser.SignedIn()
        b.ClearNotifications(b.Page(), "0")
        Assert.Equal({11, 12, 13}, SavedIDs())
    End Sub

End Class
