Imports System.Web

Namespace Passwordstate

    Public Class SystemSetting

        ' Application("MaintenanceModeUserID") names who turned maintenance mode on, empty when it is off.
        Public Shared Sub CheckMaintenanceModeStatus(ByVal UpdateApplicationState As Boolean)
            If (UpdateApplicationState) Then
                Dim Settings As DataRow = Database.Settings()
                If (Settings.Item("MaintenanceMode") = True) Then
                    HttpContext.Current.Application("MaintenanceModeUserID") = Settings.Item("MaintenanceModeUserID").ToString
                Else
                    HttpContext.Current.Application("MaintenanceModeUserID") = ""
                End If
            End If
        End Sub

        Public Shared Function QueryUsageTrackingCode() As String
            Return Database.Settings().Item("UsageTrackingCode").ToString
        End Function

    End Class

End Namespace
