' The signed-in page, its tabs, its logo and the session values its script reads.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Text.RegularExpressions

Public Class PageTests

    <Fact>
    Public Sub SignedInPageShowsTheUserAndTheShell()
        Site.SaveWithUser({"PageTitle", "Vault", "BackgroundColor", "#abcdef"}, {"FirstName", "Ada", "Surname", "Lovelace", "MenuPinned", "True"})
        Dim html As String = Browser.SignedIn().Page()

        Assert.Matches("<title>\s*Vault\s*</title>", html)
        Assert.Contains(">Ada Lovelace</span>", html)
        Assert.Contains("<span id=""BuildLabel"">V9.0 (Build 9000)</span>", html)
        Assert.Contains("<style type=""text/css"">.BaseColor { background-color: #2b2b2b; }</style>", html)
        Assert.Matches("<iframe id=""shell_frame""[^>]*background-color:#abcdef;", html)
        Assert.Matches("<div id=""VerticalMenu"" style=""width:\s*141px;", html)
        Assert.Contains("src=""/images/white-pinned-16.png""", html)
        ' The default logo is 24 px high: the header is 20 px more, the content 58 px down.
        Assert.Matches("<table id=""headerTable""[^>]*height:44px", html)
        Assert.Matches("<div id=""content""[^>]*top:82px", html)
        Assert.Contains("<li class=""selected"">PASSWORDS</li>", html)
        Assert.DoesNotContain(">HOSTS</li>", html)
        Assert.DoesNotContain(">ADMINISTRATION</li>", html)
        Assert.Contains("id=""RadMenu2""", html)
        Assert.Contains("placeholder=""Search Passwords or Hosts ...""", html)
    End Sub

    <Fact>
    Public Sub UnpinnedMenuIsNarrow()
        Site.SaveWithUser(Site.NoValues, {"MenuPinned", "False"})
        Dim html As String = Browser.SignedIn().Page()
        Assert.Matches("<div id=""VerticalMenu"" style=""width:\s*36px;", html)
        Assert.Contains("src=""/images/white-unpinned-16.png""", html)
    End Sub

    <Fact>
    Public Sub HostsTabNeedsItsFeatureAndAHiddenSelectedHostsTabIsReset()
        Site.SaveWithUser(Site.NoValues, {"SelectedNavTab", "1"})
        Dim html As String = Browser.SignedIn().Page()
        Assert.DoesNotContain(">HOSTS</li>", html)
        Assert.Contains("<li class=""selected"">PASSWORDS</li>", html)
        Assert.Equal("0", Site.Saved().Tables("Users").Select("UserID = 'tester'")(0)("SelectedNavTab"))

        Site.SaveWithUser(Site.NoValues, {"SelectedNavTab", "1"}, "Hosts Tab Permissions")
        html = Browser.SignedIn().Page()
        Assert.Contains("<li class=""selected"" style=""font-size:9pt;"">HOSTS</li>", html)
        Assert.Equal("1", Site.Saved().Tables("Users").Select("UserID = 'tester'")(0)("SelectedNavTab"))
    End Sub

    <Fact>
    Public Sub AdministrationTabIsForAdministratorsAndGoneWhenImpersonating()
        Site.SaveWithUser(Site.NoValues, {"UserIsAdministrator", True})
        Dim html As String = Browser.SignedIn().Page()
        Assert.Contains(">ADMINISTRATION</li>", html)
        Assert.DoesNotContain("id=""ImpersonatingUserDIV""", html)

        Site.SaveWithUser(Site.NoValues, {"UserIsAdministrator", True, "ImpersonatingUser", "True"})
        html = Browser.SignedIn().Page()
        Assert.DoesNotContain(">ADMINISTRATION</li>", html)
        Assert.Contains("id=""ImpersonatingUserDIV""", html)
        Assert.Matches("value=""False""[^>]*id=""AdministrationEnabled""", html)
    End Sub

    <Fact>
    Public Sub CustomLogoSizesTheHeader()
        Using logo As New Bitmap(30, 50)
            logo.Save(Path.Combine(Site.SiteDir, "images/logos/custom-test.png"), ImageFormat.Png)
        End Using
        Site.SaveWithUser(Site.NoValues, {"CustomLogoFileName", "custom-test.png"})
        Dim html As String = Browser.SignedIn().Page()
        Assert.Contains("src=""/images/logos/custom-test.png""", html)
        Assert.Matches("<table id=""headerTable""[^>]*height:70px", html)
        Assert.Matches("<div id=""content""[^>]*top:108px", html)
    End Sub

    <Fact>
    Public Sub PageScriptGetsTheSessionValuesAndClientIDs()
        Site.SaveWithUser({"ProposedBuildNo", "9001"}, {"UserBaseColor", "#123456"})
        Dim html As String = Browser.SignedIn().Page()
        Assert.Contains("var ProposedBuildNo = '9001'", html)
        Assert.Contains("var tabStrip = $find(""RadTabStrip1", html)
        Assert.Contains("var mySearchBox = $find(""Searchbox"");", html)
        Assert.Contains("var UserID = 'tester'", html)
        Assert.Contains("var UserBaseColor = '#123456'", html)
        ' Without the Preferences Menu feature the menu is hidden and the script is told so.
        Assert.Contains("var PreferencesHidden = 'True", html)
    End Sub

End Class
