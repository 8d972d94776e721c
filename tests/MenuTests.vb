' The pop-out menus' items follow the user's features.
Imports System.Text.RegularExpressions

Public Class MenuTests

    Private Shared Function Link(html As String, id As String) As String
        Return Regex.Match(html, "<a id=""[^""]*_" & id & """[^>]*>").Value
    End Function

    <Fact>
    Public Sub ItemWithoutItsFeatureIsDisabledOrHidden()
        Site.SaveWithUser({"DisableMenusWithNoAccess", True}, Site.NoValues, "Add Folder", "Tools Menu")
        Dim html As String = Browser.SignedIn().Page()
        Assert.Contains("class=""vPopOutMenuItem"" onclick=""navMenuItemClicked(&#39;Add Folder&#39;", Link(html, "AddFolderButton2"))
        Dim disabled As String = Link(html, "NewPrivatePasswordListButton2")
        Assert.Contains(" vPopOutMenuItem_Disabled""", disabled)
        Assert.Contains("title=""This feature is not enabled for your account.""", disabled)
        Assert.DoesNotContain("onclick", disabled)
        ' A pop-out menu whose own feature is missing is not shown; the Tools menu is.
        Assert.DoesNotContain("id=""PopOutMenu_Reports""", html)
        Assert.Contains("id=""PopOutMenu_Tools""", html)
        Assert.Contains("<li onclick=""return false""", html)

        Site.SaveWithUser({"DisableMenusWithNoAccess", False}, Site.NoValues, "Add Folder")
        html = Browser.SignedIn().Page()
        Assert.NotEmpty(Link(html, "AddFolderButton2"))
        Assert.Empty(Link(html, "NewPrivatePasswordListButton2"))
    End Sub

    <Fact>
    Public Sub EmergencyAccessGetsOnlyAdministration()
        Site.SaveWithUser(Site.NoValues, {"UserID", "Passwordstate\EmergencyAccess", "UserIsAdministrator", True})
        Dim html As String = Browser.SignedIn("Passwordstate\EmergencyAccess").Page()
        Assert.Contains("<li class=""selected"" style=""font-size:9pt;"">ADMINISTRATION</li>", html)
        Assert.DoesNotContain(">PASSWORDS</li>", html)
        Assert.DoesNotContain("id=""VerticalMenu""", html)
        Assert.DoesNotContain("id=""Searchbox""", html)
        Assert.DoesNotContain("id=""NotificationCount""", html)
        Assert.DoesNotContain("var PreferencesHidden", html)
    End Sub

End Class
