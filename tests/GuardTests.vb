' Where the page sends a request that may not see it.
Imports System.IO
Imports System.Net

Public Class GuardTests

    <Fact>
    Public Sub NotSignedInIsLoggedOut()
        Site.Save(Site.FreshData())
        Assert.Equal("/loggedout.aspx", New Browser().RedirectedTo())
    End Sub

    <Fact>
    Public Sub UnfinishedSetupGoesToSetup()
        Dim config As String = Path.Combine(Site.SiteDir, "web.config")
        Dim original As String = File.ReadAllText(config)
        Try
            File.WriteAllText(config, original.Replace("value=""Setup Complete""", "value=""Database"""))
            Assert.Equal("/setup/", RedirectOnceRestarted("/setup/"))
        Finally
            File.WriteAllText(config, original)
            RedirectOnceRestarted("/loggedout.aspx")
        End Try
    End Sub

    ' The site restarts when its web.config changes, and fastcgi-mono-server4 drops a request that comes
    ' in meanwhile (nginx answers it 504 after a minute) or answers it 400: where it redirects once it
    ' has restarted.
    Private Shared Function RedirectOnceRestarted(expected As String) As String
        Dim location As String = ""
        For i As Integer = 1 To 40
            Try
                location = New Browser(5).RedirectedTo()
            Catch droppedOrRefused As Exception
            End Try
            If location = expected Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Return location
    End Function

    <Fact>
    Public Sub AuthTokenCookieMustMatchTheSession()
        Site.SaveWithUser(Site.NoValues, Site.NoValues)
        Dim b As Browser = Browser.SignedIn()
        b.Cookies.Add(New Uri(Site.BaseUrl), New Cookie("AuthToken", "someone-else"))
        Assert.Equal("/loggedout.aspx?AuthTokenIssue=True", b.RedirectedTo())
    End Sub

    <Fact>
    Public Sub UnauthenticatedIsLockedOutOnlyAtTheAttemptLimit()
        Site.SaveWithUser({"BruteForceAttempts", 10}, {"Authenticated", "False", "LoginFailureCount", 10})
        Assert.Equal("/error/bruteforcelockout.aspx", Browser.SignedIn().RedirectedTo())

        Site.SaveWithUser({"BruteForceAttempts", 10}, {"Authenticated", "False", "LoginFailureCount", 9})
        Assert.Equal("/loggedout.aspx", Browser.SignedIn().RedirectedTo())
    End Sub

    <Fact>
    Public Sub ForceSSLGoesToHttps()
        Site.SaveWithUser({"ForceSSL", True}, Site.NoValues)
        Dim b As Browser = Browser.SignedIn()
        Assert.Matches("^https://127\.0\.0\.1(:8085)?$", b.RedirectedTo())
        Assert.Matches("^https://127\.0\.0\.1(:8085)?/default\.aspx\?ViewFolder=true$", b.Request("/default.aspx?ViewFolder=true").Headers.Location.OriginalString)
    End Sub

    <Fact>
    Public Sub RemoteSiteUserWithoutAValidLicenceIsLoggedOut()
        ' A key whose payload reads "RemoteSite|2099-12-31" but whose signature is not the key pair's.
        Dim ds As DataSet = Site.SaveWithUser(Site.NoValues, {"UserAccountSiteID", "3"})
        ds.Tables("LicenseKeys").Rows.Add("UmVtb3RlU2l0ZXwyMDk5LTEyLTMx.c2lnbmF0dXJl")
        Site.Save(ds)
        Assert.Equal("/loggedout.aspx", Browser.SignedIn().RedirectedTo())
    End Sub

    <Fact>
    Public Sub UnreadableLogoGoesToTheLogoError()
        File.WriteAllText(Path.Combine(Site.SiteDir, "images/logos/broken-test.png"), "not an image")
        Site.SaveWithUser(Site.NoValues, {"CustomLogoFileName", "broken-test.png"})
        Assert.Equal("/error/logoerror.aspx", Browser.SignedIn().RedirectedTo())
    End Sub

End Class
