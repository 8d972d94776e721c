' Banners and the work done once a session.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

Public Class BannerTests

    <Fact>
    Public Sub MaintenanceModeShowsItsBanner()
        Site.SaveWithUser({"MaintenanceMode", True, "MaintenanceModeUserID", "admin"}, Site.NoValues)
        Assert.Matches("<div id=""MaintenanceModeDiv"" style=""[^""]*display:block;", Browser.SignedIn().Page())

        Site.SaveWithUser({"MaintenanceMode", False, "MaintenanceModeUserID", "admin"}, Site.NoValues)
        Assert.Matches("<div id=""MaintenanceModeDiv"" style=""[^""]*display:none;", Browser.SignedIn().Page())
    End Sub

    <Fact>
    Public Sub PassiveNodeShowsItsMessageAndMailsTheAdministratorsOnceASession()
        Site.SaveWithUser({"PassiveNode", True, "High Availability Site Accessed", True, "SendHAAccessEmail", "1"}, {"FirstName", "Ada"})
        Dim listener As New TcpListener(IPAddress.Loopback, 2525)
        listener.Start()
        Try
            Dim mails As New List(Of String)
            Dim receiving As Task = Task.Run(Sub() mails.Add(ReceiveMail(listener)))
            Dim b As Browser = Browser.SignedIn()
            Assert.Contains("id=""PassiveNodeMessage""", b.Page())
            Assert.True(receiving.Wait(10000))
            Assert.Contains("RCPT TO:<administrators@localhost>", mails(0))
            Assert.Contains("accessed by Ada", mails(0))

            b.Page()
            Assert.False(listener.Pending())
        Finally
            listener.Stop()
        End Try
    End Sub

    ' Answers one SMTP client on the listener and returns what it sent.
    Private Shared Function ReceiveMail(listener As TcpListener) As String
        Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
            Dim reader As New StreamReader(stream)
            Dim writer As New StreamWriter(stream) With {.AutoFlush = True, .NewLine = vbCrLf}
            Dim received As New Text.StringBuilder
            writer.WriteLine("220 localhost")
            Dim line As String = reader.ReadLine()
            Dim inData As Boolean = False
            While line IsNot Nothing
                received.AppendLine(line)
                If inData Then
                    If line = "." Then inData = False : writer.WriteLine("250 OK")
                ElseIf line.StartsWith("DATA") Then
                    inData = True : writer.WriteLine("354 Go on")
                ElseIf line.StartsWith("QUIT") Then
                    writer.WriteLine("221 Bye")
                    Exit While
                Else
                    writer.WriteLine("250 OK")
                End If
                line = reader.ReadLine()
            End While
            Return received.ToString()
        End Using
    End Function

    <Fact>
    Public Sub SupportRenewalLinkIsForAdministrators()
        Site.SaveWithUser({"SupportExpires", "2027-01-31", "InvoiceRegistrationName", "Acme Co", "ExpiresOn", "2027-01-31"}, {"UserIsAdministrator", True})
        Assert.Contains("renewmaintenance.aspx?CustomerName=Acme+Co&SupportExpires=2027-01-31", Browser.SignedIn().Page())

        Site.SaveWithUser({"SupportExpires", "2027-01-31", "InvoiceRegistrationName", "Acme Co"}, {"UserIsAdministrator", False})
        Assert.DoesNotContain("renewmaintenance.aspx", Browser.SignedIn().Page())
    End Sub

    <Theory>
    <InlineData("1", "<style", "var ProposedBuildNo")>
    <InlineData("2", "var ProposedBuildNo", "</head>")>
    <InlineData("3", "</form>", "</body>")>
    Public Sub TrackingCodeStandsAtItsPosition(position As String, after As String, before As String)
        Site.SaveWithUser({"TrackingCodePosition", position, "UsageTrackingCode", "<script>track()</script>"}, Site.NoValues)
        Dim html As String = Browser.SignedIn().Page()
        Dim at As Integer = html.IndexOf("<script>track()</script>")
        Assert.InRange(at, html.IndexOf(after), html.IndexOf(before))
        Assert.Equal(at, html.LastIndexOf("<script>track()</script>"))
    End Sub

    <Fact>
    Public Sub MultipleTabsScriptWhenTabsAreNotAllowed()
        Site.SaveWithUser({"AllowMultipleTabs", "False"}, Site.NoValues)
        Dim b As Browser = Browser.SignedIn()
        Assert.Contains("/App_JScript/multipletabs_8204.min.js", b.Page())

        Site.SaveWithUser({"AllowMultipleTabs", "True"}, Site.NoValues)
        Assert.DoesNotContain("/App_JScript/multipletabs_8204.min.js", Browser.SignedIn().Page())
    End Sub

End Class
