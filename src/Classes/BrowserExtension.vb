Namespace Passwordstate

    Public Class BrowserExtension

        Public Shared Function QueryIfUserAllowedToUseExtension(ByVal UserID As String) As Boolean
            For Each dr As DataRow In Database.FindRows(Database.Load().Tables("Users"), "UserID", UserID)
                Return dr.Item("AllowBrowserExtension")
            Next
            Return False
        End Function

    End Class

End Namespace
