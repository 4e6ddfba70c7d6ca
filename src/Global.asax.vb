' The application class of the site. Its Session_Start stands in for the sign-in: it loads the
' settings of the user that web.config names into the session, as the sign-in would.

Namespace ASP
    Public Class global_asax
        Inherits HttpApplication

        Protected Sub Session_Start(ByVal sender As Object, ByVal e As EventArgs)
            Dim userID As String = ConfigurationManager.AppSettings("SignedInUser")
            Session("UserID") = userID
            For Each r As DataRow In Passwordstate.Common.QueryUserSettings(userID).Rows
                Session(r("SettingName").ToString()) = r("SettingValue").ToString()
            Next
        End Sub
    End Class
End Namespace
