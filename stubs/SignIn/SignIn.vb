' Stand-in for the sign-in service of the larger program, mapped at its sign-in page in web.config.
' It checks no password: given UserID (and GlobalContacts=True or not) in the query string, it stores
' them in Session("UserID") and Session("GlobalContacts") and redirects to ReturnUrl; without a UserID
' it shows a plain form that asks for them.
Public Class SignIn
    Implements IHttpHandler, IRequiresSessionState

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(context As HttpContext) Implements IHttpHandler.ProcessRequest
        Dim Query As NameValueCollection = context.Request.QueryString
        If String.IsNullOrEmpty(Query("UserID")) Then
            context.Response.Write("<html><body><form method=""get"">" &
                "<input type=""hidden"" name=""ReturnUrl"" value=""" & HttpUtility.HtmlAttributeEncode(Query("ReturnUrl")) & """ />" &
                "User ID <input name=""UserID"" /> <label><input type=""checkbox"" name=""GlobalContacts"" value=""True"" /> Global contacts</label> " &
                "<input type=""submit"" value=""Sign in"" /></form></body></html>")
        Else
            context.Session("UserID") = Query("UserID")
            context.Session("GlobalContacts") = (Query("GlobalContacts") = "True").ToString()
            context.Response.Redirect(Query("ReturnUrl"))
        End If
    End Sub

End Class
