' STAND-IN for the full program's sign-in, which is not part of this project. It does no
' authentication: at the start of each session it sets the values that the sign-in would set
' (Session HoCode, UserCode and OpCounter) from the Web.config settings SignIn.HoCode,
' SignIn.UserCode and SignIn.OpCounter.
Imports System.Configuration

Namespace ASP

    Partial Public Class global_asax

        Protected Sub Session_Start(ByVal sender As Object, ByVal e As EventArgs)
            For Each name As String In {"HoCode", "UserCode", "OpCounter"}
                Session(name) = ConfigurationManager.AppSettings("SignIn." & name)
            Next
        End Sub

    End Class

End Namespace
