' The user's API key and the browser-extension URL built from it.
Imports System.Text
Imports System.Text.RegularExpressions

Public Class ApiKeyTests

    Private Shared Function SavedKey() As String
        Return CStr(Site.Saved().Tables("Users").Select("UserID = 'tester'")(0)("APIKey"))
    End Function

    Private Shared Function ExtensionUrl(html As String) As String
        Return Regex.Match(html, "<input type=""text"" value=""([^""]*)"" name=""PasswordstateBrowserExtensionURL""").Groups(1).Value
    End Function

    ' Each byte of the text XOR-ed with the key repeated, in hexadecimal.
    Private Shared Function XorHex(key As String, text As String) As String
        Dim result As New StringBuilder
        For i As Integer = 0 To text.Length - 1
            result.Append((AscW(text(i)) Xor AscW(key(i Mod key.Length))).ToString("x2"))
        Next
        Return result.ToString()
    End Function

    <Fact>
    Public Sub KeyIsMadeOnceAndKeptButNotOnAPassiveNode()
        Site.SaveWithUser(Site.NoValues, Site.NoValues)
        Browser.SignedIn().Page()
        Dim key As String = SavedKey()
        Assert.Matches("^[0-9a-f]{32}$", key)
        Browser.SignedIn().Page()
        Assert.Equal(key, SavedKey())

        Site.SaveWithUser({"PassiveNode", True}, Site.NoValues)
        Browser.SignedIn().Page()
        Assert.Equal("", SavedKey())
    End Sub

    <Fact>
    Public Sub ExtensionUrlOnlyForUsersAllowedTheExtension()
        Site.SaveWithUser(Site.NoValues, {"AllowBrowserExtension", True, "APIKey", "0123456789abcdef0123456789abcdef"})
        Dim html As String = Browser.SignedIn().Page()
        Assert.Equal(Site.BaseUrl & "/" & XorHex("9119", "tester") & ":" & XorHex("9119", "0123456789abcdef0123456789abcdef"), ExtensionUrl(html))

        Site.SaveWithUser(Site.NoValues, {"AllowBrowserExtension", False, "APIKey", "0123456789abcdef0123456789abcdef"})
        html = Browser.SignedIn().Page()
        Assert.Contains("name=""PasswordstateBrowserExtensionURL""", html)
        Assert.Equal("", ExtensionUrl(html))
    End Sub

End Class
