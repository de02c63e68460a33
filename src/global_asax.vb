Namespace ASP

    ' The application class that ASP.NET generates from Global.asax; the page's ApplicationInstance is of this type.
    Public Class global_asax
        Inherits System.Web.HttpApplication
    End Class

End Namespace
