Namespace Passwordstate

    Public Class Authenticate

        ' The user's API key, "" when there is none.
        Public Shared Function QueryUsersAPIKey(ByVal UserID As String) As String
            For Each dr As DataRow In Database.FindRows(Database.Load().Tables("Users"), "UserID", UserID)
                Return dr.Item("APIKey").ToString
            Next
            Return ""
        End Function

    End Class

End Namespace
