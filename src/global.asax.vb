Namespace ASP

    ''' <summary>The site's application class (bin/global.asax.compiled registers it).</summary>
    Partial Public Class global_asax
        Inherits System.Web.HttpApplication
    End Class

End Namespace
