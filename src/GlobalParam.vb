Namespace ASP
    ' The site's application class; Global.asax registers it with the host.
    Public Class GlobalParam
        Inherits System.Web.HttpApplication
    End Class
End Namespace
