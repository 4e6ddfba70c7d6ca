Option Strict On
Option Explicit On


Partial Public Class passwords_Shared_addpasswordlist
    Inherits System.Web.UI.Page

End Class
