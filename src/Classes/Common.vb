Imports System.Web

Namespace Passwordstate

    Public Class Common

        ' A session with no signed-in user (expired, or never signed in) is sent to the logged-out page.
        Public Shared Sub QuerySessionStatus(ByVal PagePath As String)
            If (HttpContext.Current.Session("UserID") & "" = "") Then
                HttpContext.Current.Response.Redirect("/loggedout.aspx", True)
            End If
        End Sub

        ' The page's style block: the body (class BaseColor) takes the user's colour, else the system's.
        Public Shared Function ReturnCSSStyling() As String
            Dim BaseColor As String = HttpContext.Current.Session("UserBaseColor") & ""
            If (BaseColor = "") Then
                BaseColor = HttpContext.Current.Session("BaseColor") & ""
            End If
            Return "<style type=""text/css"">.BaseColor { background-color: " & HttpUtility.HtmlEncode(BaseColor) & "; }</style>"
        End Function

    End Class

End Namespace
