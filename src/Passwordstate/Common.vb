Namespace Passwordstate

    Public Class PasswordStrengthPolicy

        ''' <summary>RecordIDs(0) names one policy; empty, all of them.</summary>
        Public Shared Function QueryPasswordStrengthPolicy(ByVal RecordIDs() As String) As DataTable
            Return QueryRecords("PasswordStrengthPolicies", "PasswordStrengthPolicyID", RecordIDs)
        End Function

    End Class

    Public Class PasswordGenerator

        ''' <summary>RecordIDs(0) names one generator; empty, all of them.</summary>
        Public Shared Function QueryPasswordGenerators(ByVal RecordIDs() As String) As DataTable
            Return QueryRecords("PasswordGenerators", "PasswordGeneratorID", RecordIDs)
        End Function

    End Class

    Public Class SiteLocation

        ''' <summary>RecordIDs(0) names one site; empty, all of them.</summary>
        Public Shared Function QuerySiteLocations(ByVal RecordIDs() As String) As DataTable
            Return QueryRecords("SiteLocations", "SiteID", RecordIDs)
        End Function

    End Class

    Public Class FeaturePermission

        ''' <summary>True when the user has been given the feature.</summary>
        Public Shared Function QueryFeaturesAccess(ByVal FeatureName As String, ByVal UserID As String) As Boolean
            Return Scalar("SELECT 1 FROM FeatureAccess WHERE FeatureName = @p0 AND UserID = @p1", FeatureName, UserID) IsNot Nothing
        End Function

    End Class

    Public Class SecurityAdmin

        Public Shared Sub AddAdminAccessForSecurityAdmins(ByVal PasswordListID As Integer, ByVal PasswordList As String)
            Execute("INSERT INTO PasswordListPermissions (PasswordListID, UserID, Permissions) SELECT @p0, UserID, 'A' FROM SecurityAdministrators ON CONFLICT (PasswordListID, UserID) DO UPDATE SET Permissions = 'A'", PasswordListID)
        End Sub

    End Class

    Public Class Common

        ''' <summary>Sends a request whose session holds no signed-in user to the session-expired page.</summary>
        Public Shared Sub QuerySessionStatus(ByVal PageName As String)
            If CStr(HttpContext.Current.Session("UserID")) = "" Then HttpContext.Current.Response.Redirect("/error/sessionexpired.aspx?Page=" & HttpUtility.UrlEncode(PageName))
        End Sub

        ''' <summary>The style block for the user's base colour.</summary>
        Public Shared Function ReturnCSSStyling() As String
            Return "<style type=""text/css"">.BaseColor { color: " & HttpUtility.HtmlEncode(HttpContext.Current.Session("BaseColor")) & "; }</style>"
        End Function

        Public Shared Function QueryUserSettings(ByVal UserID As String) As DataTable
            Return Query("SELECT SettingName, SettingValue FROM UserSettings WHERE UserID = @p0", UserID)
        End Function

    End Class

    Public Class Crypto

        ''' <summary>XORs the text with the key, repeated, and writes the result as hexadecimal.</summary>
        Public Shared Function XOREncryption(ByVal Key As String, ByVal Text As String) As String
            Dim result As New System.Text.StringBuilder
            For i As Integer = 0 To Text.Length - 1
                result.Append((AscW(Text(i)) Xor AscW(Key(i Mod Key.Length))).ToString("x2"))
            Next
            Return result.ToString()
        End Function

    End Class

End Namespace
