Imports System.Web

Namespace Passwordstate

    Public Class Notification

        ' The signed-in user's notifications.
        Public Shared Function QueryNotifications() As DataTable
            Dim Notifications As DataTable = Database.Load().Tables("Notifications")
            Dim UserNotifications As DataTable = Notifications.Clone()
            For Each dr As DataRow In Database.FindRows(Notifications, "UserID", HttpContext.Current.Session("UserID") & "")
                UserNotifications.ImportRow(dr)
            Next
            Return UserNotifications
        End Function

        Public Shared Sub DeleteNotification(ByVal NotificationID As Integer)
            DeleteRows("NotificationID", NotificationID)
        End Sub

        Public Shared Sub DeleteAllNotificationsForuser(ByVal UserID As String)
            DeleteRows("UserID", UserID)
        End Sub

        Private Shared Sub DeleteRows(ByVal Column As String, ByVal Value As Object)
            Database.Update(Sub(ds)
                                For Each dr As DataRow In Database.FindRows(ds.Tables("Notifications"), Column, Value)
                                    dr.Delete()
                                Next
                            End Sub)
        End Sub

    End Class

End Namespace
