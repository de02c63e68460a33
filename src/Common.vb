Namespace Passwordstate

    Public Class Common

        ' Sends a visitor whose session holds no signed-in user to the sign-in page, to come back to Path.
        Public Shared Sub QuerySessionStatus(Path As String)
            Dim Context As HttpContext = HttpContext.Current
            If Context.Session("UserID") = "" Then
                Context.Response.Redirect(FormsAuthentication.LoginUrl & "?ReturnUrl=" & HttpUtility.UrlEncode(Path))
            End If
        End Sub

        ' The style element for a page's head, its rules read from the CSSStyling setting.
        Public Shared Function ReturnCSSStyling() As String
            Dim Rules As String = ConfigurationManager.AppSettings("CSSStyling")
            If String.IsNullOrEmpty(Rules) Then Return ""
            Return "<style type=""text/css"">" & Rules & "</style>"
        End Function

    End Class

End Namespace
