Public Class ErrorForm
    Inherits System.Web.UI.Page

    ' Shows the message that the page is given; Page_Load is wired automatically (AutoEventWireup).
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Response.Write(Server.HtmlEncode(Request("Message")))
    End Sub

End Class
