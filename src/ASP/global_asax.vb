Namespace ASP

    ''' <summary>
    ''' The application class of the site; the page's ApplicationInstance property casts to it.
    ''' </summary>
    Public Class global_asax
        Inherits System.Web.HttpApplication
    End Class

End Namespace
