Imports System.Net.Mail
Imports System.Web

Namespace Passwordstate

    Public Class Email

        ' Tells the administrators that the high-availability site was accessed, by whom and when. The
        ' server and sender come from web.config's mail settings.
        Public Shared Sub SendHighAvailabilityAccessEmail()
            Dim Session As SessionState.HttpSessionState = HttpContext.Current.Session
            Using Message As New MailMessage()
                Message.To.Add(Database.Settings().Item("AdminEmailAddress").ToString)
                Message.Subject = "High Availability site accessed"
                Message.Body = "The High Availability site was accessed by " & Session("FirstName") & " " & Session("Surname") & " (" & Session("UserID") & ") at " & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & "."
                Using Client As New SmtpClient()
                    Client.Send(Message)
                End Using
            End Using
        End Sub

    End Class

End Namespace
