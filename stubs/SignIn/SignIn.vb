' Stand-in for the wider program's sign-in, which is not part of this project: it puts the UserCode
' query value that it is given into Session("UserCode"), as a signed-in user has it.
Public Class SignIn
    Implements System.Web.IHttpHandler, System.Web.SessionState.IRequiresSessionState

    Public ReadOnly Property IsReusable() As Boolean Implements System.Web.IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(ByVal context As System.Web.HttpContext) Implements System.Web.IHttpHandler.ProcessRequest
        context.Session("UserCode") = context.Request.QueryString("UserCode")
        context.Response.Write("Signed in.")
    End Sub

End Class
