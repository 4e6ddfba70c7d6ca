Partial Public Class passwords_Shared_addpasswordlist
    Inherits System.Web.UI.Page

    Public Sub New()
    End Sub

End Class
