Imports System.Web

Namespace Passwordstate

    Public Class FeaturePermission

        Public Shared Function QueryFeaturesAccess(ByVal Feature As String, ByVal UserID As String) As Boolean
            For Each dr As DataRow In Database.FindRows(Database.Load().Tables("FeaturePermissions"), "UserID", UserID)
                If (dr.Item("Feature") = Feature) Then
                    Return True
                End If
            Next
            Return False
        End Function

        ' The signed-in user's features, one row each in column Feature.
        Public Shared Function QueryAllFeaturesAccess() As DataTable
            Dim Features As New DataTable
            Features.Columns.Add("Feature", GetType(String))
            For Each dr As DataRow In Database.FindRows(Database.Load().Tables("FeaturePermissions"), "UserID", HttpContext.Current.Session("UserID") & "")
                Features.Rows.Add(dr.Item("Feature"))
            Next
            Return Features
        End Function

    End Class

End Namespace
