Namespace ASP
    Partial Public Class passwords_shared_addpasswordlist_aspx
        Inherits Global.passwords_Shared_addpasswordlist

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
