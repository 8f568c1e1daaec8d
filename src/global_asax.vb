' The application class that ASP.NET would make of a Global.asax; nothing here handles application events.
Namespace Global.ASP
    Public Class global_asax
        Inherits System.Web.HttpApplication
    End Class
End Namespace
