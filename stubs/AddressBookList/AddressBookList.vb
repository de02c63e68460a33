' Stand-in for the address book list of the larger program, mapped at addressbook/default.aspx in
' web.config, where the page returns after Save and Cancel. It reads no database and checks no session:
' it shows the contact type it was given and a link that adds a contact of that type.
Public Class AddressBookList
    Implements IHttpHandler

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(context As HttpContext) Implements IHttpHandler.ProcessRequest
        Dim ContactType As String = context.Request.QueryString("contacttype")
        context.Response.Write("<html><body><h1>Address Book</h1><p>" & HttpUtility.HtmlEncode(ContactType) & "</p>" &
            "<a href=""add.aspx?ContactType=" & HttpUtility.HtmlAttributeEncode(HttpUtility.UrlEncode(ContactType)) & """>Add Address Book Contact</a></body></html>")
    End Sub

End Class
