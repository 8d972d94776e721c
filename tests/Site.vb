' Test helpers: the site that run.sh serves on 127.0.0.1:8085 from RUN_DIR, the data copy it works
' on, and a browser with its own cookies (so its own session) that signs in through the stand-in.
Imports System.IO
Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions

Public Class Site

    Public Const BaseUrl As String = "http://127.0.0.1:8085"
    Public Shared ReadOnly SiteDir As String = Path.Combine(Environment.GetEnvironmentVariable("RUN_DIR"), "site")
    Private Shared ReadOnly TrackedData As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../src/App_Data/data.xml")
    Private Shared ReadOnly DataCopy As String = Path.Combine(SiteDir, "App_Data/data.xml")

    ' A fresh copy of the shipped data, to change and Save.
    Public Shared Function FreshData() As DataSet
        Dim ds As New DataSet
        ds.ReadXml(TrackedData, XmlReadMode.ReadSchema)
        Return ds
    End Function

    Public Shared Sub Save(ds As DataSet)
        ds.WriteXml(DataCopy, XmlWriteMode.WriteSchema)
    End Sub

    ' What the site has written to its data copy.
    Public Shared Function Saved() As DataSet
        Dim ds As New DataSet
        ds.ReadXml(DataCopy, XmlReadMode.ReadSchema)
        Return ds
    End Function

    ' Saves the shipped data with the settings and a user "tester" of the given values (name, value, ...),
    ' holding the given features.
    Public Shared Function SaveWithUser(settings As Object(), user As Object(), ParamArray features As String()) As DataSet
        Dim ds As DataSet = FreshData()
        For i As Integer = 0 To settings.Length - 1 Step 2
            ds.Tables("Settings").Rows(0)(CStr(settings(i))) = settings(i + 1)
        Next
        Dim row As DataRow = ds.Tables("Users").NewRow()
        row("UserID") = "tester"
        For i As Integer = 0 To user.Length - 1 Step 2
            row(CStr(user(i))) = user(i + 1)
        Next
        ds.Tables("Users").Rows.Add(row)
        For Each feature As String In features
            ds.Tables("FeaturePermissions").Rows.Add(row("UserID"), feature)
        Next
        Save(ds)
        Return ds
    End Function

    Public Shared Function NoValues() As Object()
        Return New Object() {}
    End Function

End Class

Public Class Browser

    Public ReadOnly Cookies As New CookieContainer
    Private ReadOnly Client As HttpClient

    Public Sub New(Optional timeoutSeconds As Integer = 100)
        Client = New HttpClient(New HttpClientHandler With {.CookieContainer = Cookies, .AllowAutoRedirect = False}) With {
            .Timeout = TimeSpan.FromSeconds(timeoutSeconds)}
    End Sub

    Public Shared Function SignedIn(Optional userID As String = "tester") As Browser
        Dim b As New Browser
        Dim response As HttpResponseMessage = b.Request("/signin.aspx?UserID=" & Uri.EscapeDataString(userID))
        Assert.Equal("/default.aspx", response.Headers.Location.OriginalString)
        Return b
    End Function

    Public Function Request(path As String, Optional form As Dictionary(Of String, String) = Nothing) As HttpResponseMessage
        If form Is Nothing Then Return Client.GetAsync(Site.BaseUrl & path).Result
        Return Client.PostAsync(Site.BaseUrl & path, New FormUrlEncodedContent(form)).Result
    End Function

    ' Where /default.aspx sends this browser.
    Public Function RedirectedTo() As String
        Dim response As HttpResponseMessage = Request("/default.aspx")
        Assert.Equal(HttpStatusCode.Found, response.StatusCode)
        Return response.Headers.Location.OriginalString
    End Function

    ' The page's HTML, which must come with 200.
    Public Function Page(Optional form As Dictionary(Of String, String) = Nothing) As String
        Dim response As HttpResponseMessage = Request("/default.aspx", form)
        Dim html As String = response.Content.ReadAsStringAsync().Result
        Assert.True(response.StatusCode = HttpStatusCode.OK, html)
        Return html
    End Function

    ' Posts the page back as its script does to dismiss a notification (NotificationID "0" for all).
    Public Function ClearNotifications(html As String, notificationID As String) As String
        Dim form As New Dictionary(Of String, String) From {
            {"__EVENTTARGET", "ProcessClearNotificationsButton"}, {"__EVENTARGUMENT", ""}, {"NotificationID", notificationID}}
        For Each name As String In {"__VIEWSTATE", "__EVENTVALIDATION"}
            Dim m As Match = Regex.Match(html, "id=""" & name & """ value=""([^""]*)""")
            If m.Success Then form(name) = WebUtility.HtmlDecode(m.Groups(1).Value)
        Next
        Return Page(form)
    End Function

End Class
