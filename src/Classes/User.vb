Namespace Passwordstate

    Public Class User

        Public Shared Sub UpdateSelectedNavTab(ByVal SelectedNavTab As String, ByVal UserID As String)
            UpdateUserColumn(UserID, "SelectedNavTab", SelectedNavTab)
        End Sub

        Public Shared Sub UpdateUsersAPIKey(ByVal UserID As String, ByVal APIKey As String)
            UpdateUserColumn(UserID, "APIKey", APIKey)
        End Sub

        Private Shared Sub UpdateUserColumn(ByVal UserID As String, ByVal Column As String, ByVal Value As String)
            Database.Update(Sub(ds)
                                For Each dr As DataRow In Database.FindRows(ds.Tables("Users"), "UserID", UserID)
                                    dr.Item(Column) = Value
                                Next
                            End Sub)
        End Sub

    End Class

End Namespace
