Namespace Passwordstate

    ''' <summary>
    ''' Templates hold the same settings as lists. The users named in a template's permissions may
    ''' use it, and are the permissions a new list can copy from it.
    ''' </summary>
    Public Class PasswordListTemplate

        ''' <summary>RecordIDs(0) names one template; empty, all of them.</summary>
        Public Shared Function QueryAllPasswordListTemplates(ByVal RecordIDs() As String) As DataTable
            Return QueryRecords("PasswordListTemplates", "PasswordListTemplateID", RecordIDs)
        End Function

        ''' <summary>The templates that the user in RecordIDs(1) holds a permission on.</summary>
        Public Shared Function QueryPasswordListTemplates(ByVal RecordIDs() As String) As DataTable
            Return Query("SELECT t.* FROM PasswordListTemplates t JOIN PasswordListTemplatePermissions p ON p.PasswordListTemplateID = t.PasswordListTemplateID WHERE p.UserID = @p0 ORDER BY t.PasswordListTemplateID", RecordIDs(1))
        End Function

        Public Shared Function QueryPasswordListTemplateColumnSettings(ByVal PasswordListTemplateID As Integer) As DataTable
            Return Query("SELECT " & PasswordList.ColumnSettings & " FROM PasswordListTemplates WHERE PasswordListTemplateID = @p0", PasswordListTemplateID)
        End Function

        Public Shared Sub CopyTemplatePermissions(ByVal PasswordListTemplateID As Integer, ByVal PasswordListID As Integer, ByVal PasswordList As String)
            Execute("INSERT INTO PasswordListPermissions (PasswordListID, UserID, Permissions) SELECT @p1, UserID, Permissions FROM PasswordListTemplatePermissions WHERE PasswordListTemplateID = @p0 ON CONFLICT (PasswordListID, UserID) DO UPDATE SET Permissions = EXCLUDED.Permissions", PasswordListTemplateID, PasswordListID)
        End Sub

    End Class

End Namespace
