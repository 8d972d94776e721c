' Stand-in for the sign-in of the larger program, which decides who is signed in. It checks no
' password: /signin.aspx?UserID=... copies the data file's settings row and that user's row into the
' session (column name = session key), gives the session a new AuthToken, sets the AuthToken cookie
' to it and sends the browser to /default.aspx. An unknown UserID gets 404 and no session.
Imports System.Configuration
Imports System.Web
Imports System.Web.SessionState

Namespace SignIn

    Public Class SignInHandler
        Implements IHttpHandler, IRequiresSessionState

        Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
            Get
                Return True
            End Get
        End Property

        Public Sub ProcessRequest(context As HttpContext) Implements IHttpHandler.ProcessRequest
            Dim ds As New DataSet
            ds.ReadXml(context.Server.MapPath(ConfigurationManager.AppSettings("DataFile")), XmlReadMode.ReadSchema)
            Dim userRow As DataRow = Nothing
            For Each dr As DataRow In ds.Tables("Users").Rows
                If dr.Item("UserID").ToString = context.Request.QueryString("UserID") Then userRow = dr
            Next
            If userRow Is Nothing Then
                context.Response.StatusCode = 404
                Return
            End If

            For Each dr As DataRow In New DataRow() {ds.Tables("Settings").Rows(0), userRow}
                For Each column As DataColumn In dr.Table.Columns
                    context.Session(column.ColumnName) = dr.Item(column)
                Next
            Next
            Dim authToken As String = Guid.NewGuid().ToString()
            context.Session("AuthToken") = authToken
            context.Response.Cookies.Add(New HttpCookie("AuthToken", authToken))
            context.Response.Redirect("/default.aspx", False)
        End Sub

    End Class

End Namespace
