Namespace Passwordstate

    ''' <summary>
    ''' Password lists and folders, which share one table: a folder is a row whose Folder is true. The
    ''' tree itself is kept in TreeViewState, one record per node naming its parent (0 for the root).
    ''' </summary>
    Public Class PasswordList

        Public Shared Function CheckIfFolder(ByVal PasswordListID As Integer) As Boolean
            ' Scalar returns Nothing when no row has this ID and DBNull when Folder is NULL. CBool
            ' of DBNull throws InvalidCastException.
            Dim folder As Object = Scalar("SELECT Folder FROM PasswordLists WHERE PasswordListID = @p0", PasswordListID)
            ' ID 0 has no row of its own, so it is the only missing ID that counts as a folder.
            ' Any other unknown ID returns False.
            If folder Is Nothing Then Return PasswordListID = 0 ' the root of the tree holds lists as a folder does
            Return CBool(folder)
        End Function

        Public Shared Function QueryParentFolderPropagatingPermissions(ByVal PasswordListID As Integer, ByVal IsFolder As Boolean) As DataTable
            ' The AND Folder test means a list ID gives an empty table and a folder ID gives its
            ' single row. Callers tell the two cases apart by the row count.
            Return Query("SELECT PasswordListID, PropagatePermissions FROM PasswordLists WHERE PasswordListID = @p0 AND Folder", PasswordListID)
        End Function

        ''' <summary>True when the signed-in user holds any permission on the node.</summary>
        Public Shared Function CheckPasswordListRights(ByVal PasswordListID As Integer) As Boolean
            ' Any row counts, so a guest (G), who only reaches the node through the tree, also
            ' passes this check.
            Return CheckPasswordListFolderPermission(PasswordListID).Rows.Count > 0
        End Function

        Public Shared Function QueryParentFolderSiteID(ByVal PasswordListID As Integer, ByVal IsFolder As Boolean) As String
            ' A missing row gives Nothing, which If turns into 0, so the result is "0". A NULL
            ' SiteID comes back as DBNull, which If passes through unchanged, and its ToString is
            ' returned.
            Return If(Scalar("SELECT SiteID FROM PasswordLists WHERE PasswordListID = @p0", PasswordListID), 0).ToString()
        End Function

        ''' <summary>The signed-in user's permission on the folder: V, M, A, or G for a guest.</summary>
        Public Shared Function CheckPasswordListFolderPermission(ByVal PasswordListID As Integer) As DataTable
            ' The ON CONFLICT (PasswordListID, UserID) clauses in this class need those two
            ' columns to be unique, so this returns at most one row. The user is the one the
            ' session names.
            Return Query("SELECT Permissions FROM PasswordListPermissions WHERE PasswordListID = @p0 AND UserID = @p1", PasswordListID, UserID)
        End Function

        Public Shared Function GetBasicPasswordListInformation() As DataTable
            ' Lists and folders come back together with no permission filter; callers tell them
            ' apart by the Folder column.
            Return Query("SELECT PasswordListID, PasswordList, Description, TreePath, ImageFileName, Folder FROM PasswordLists ORDER BY PasswordListID")
        End Function

        ''' <summary>RecordIDs(0) names one list; empty, all of them.</summary>
        Public Shared Function QueryPasswordLists(ByVal RecordIDs() As String) As DataTable
            Return QueryRecords("PasswordLists", "PasswordListID", RecordIDs)
        End Function

        Public Shared Function QueryPasswordListColumnSettings(ByVal PasswordListID As Integer) As DataTable
            ' The column list comes from ColumnSettings, so the returned columns are the same 18
            ' that the template query returns and that ApplyPasswordListColumnSettings reads by
            ' name.
            Return Query("SELECT " & ColumnSettings & " FROM PasswordLists WHERE PasswordListID = @p0", PasswordListID)
        End Function

        ''' <summary>
        ''' These 18 names are shared by the list and template queries. A new setting column has to
        ''' be added here, in UpdatePasswordListColumnsSettings and in the form that reads the
        ''' columns.
        ''' </summary>
        Friend Const ColumnSettings As String = "UserName_Settings, Description_Settings, AccountType_Settings, URL_Settings, Password_Settings, PasswordStrength_Settings, ExpiryDate_Settings, Notes_Settings, GenericField1_Settings, GenericField2_Settings, GenericField3_Settings, GenericField4_Settings, GenericField5_Settings, GenericField6_Settings, GenericField7_Settings, GenericField8_Settings, GenericField9_Settings, GenericField10_Settings"

        ''' <summary>
        ''' Stores a new list and gives the signed-in user the permission the session names for new
        ''' lists, or Administrator on a private list. Returns the new list's ID.
        ''' </summary>
        Public Shared Function AddPasswordList(ByVal PasswordList As String, ByVal Description As String, ByVal ImageFileName As String, ByVal Guide As String, ByVal AllowExport As Boolean, ByVal TimeBasedAccessRequired As Boolean, ByVal HandshakeApprovalRequired As Boolean, ByVal PrivatePasswordList As Boolean, ByVal PasswordStrengthPolicyID As Integer, ByVal PasswordGeneratorID As Integer, ByVal CodePage As String, ByVal PreventPasswordReuse As Integer, ByVal AuthenticationType As Integer, ByVal AuthenticationPerSession As Boolean, ByVal AuthenticationPassword As String, ByVal PreventExpiryDateModification As Boolean, ByVal SetExpiryDate As Integer, ByVal ResetExpiryDate As Integer, ByVal PreventDragDrop As Boolean, ByVal PreventBadPasswordUse As Boolean, ByVal ProvideAccessReason As Boolean, ByVal ShowActiveDirectoryActions As Boolean, ByVal EnablePasswordResetSchedule As Boolean, ByVal PasswordResetSchedule As String, ByVal AddDaysToExpiryDate As Integer, ByVal APIKey As String, ByVal APIFeatures As String, ByVal PasswordResetEnabled As Boolean, ByVal ForcePasswordGenerator As Boolean, ByVal HidePasswords As Boolean, ByVal ShowGuide As Boolean, ByVal APIAllowedIPs As String, ByVal SiteID As Integer) As Integer
            ' RETURNING makes the INSERT yield the new ID as a scalar. The 33 arguments bind to
            ' @p0 to @p32 purely by position, so a column added to the list has to be added at the
            ' same position in the argument list.
            Dim PasswordListID As Integer = CInt(Scalar("INSERT INTO PasswordLists (PasswordList, Description, ImageFileName, Guide, AllowExport, TimeBasedAccessRequired, HandshakeApprovalRequired, PrivatePasswordList, PasswordStrengthPolicyID, PasswordGeneratorID, CodePage, PreventPasswordReuse, AuthenticationType, AuthenticationPerSession, AuthenticationPassword, PreventExpiryDateModification, SetExpiryDate, ResetExpiryDate, PreventDragDrop, PreventBadPasswordUse, ProvideAccessReason, ShowActiveDirectoryActions, EnablePasswordResetSchedule, PasswordResetSchedule, AddDaysToExpiryDate, APIKey, APIFeatures, PasswordResetEnabled, ForcePasswordGenerator, HidePasswords, ShowGuide, APIAllowedIPs, SiteID) " &
                "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25, @p26, @p27, @p28, @p29, @p30, @p31, @p32) RETURNING PasswordListID",
                PasswordList, Description, ImageFileName, Guide, AllowExport, TimeBasedAccessRequired, HandshakeApprovalRequired, PrivatePasswordList, PasswordStrengthPolicyID, PasswordGeneratorID, CodePage, PreventPasswordReuse, AuthenticationType, AuthenticationPerSession, AuthenticationPassword, PreventExpiryDateModification, SetExpiryDate, ResetExpiryDate, PreventDragDrop, PreventBadPasswordUse, ProvideAccessReason, ShowActiveDirectoryActions, EnablePasswordResetSchedule, PasswordResetSchedule, AddDaysToExpiryDate, APIKey, APIFeatures, PasswordResetEnabled, ForcePasswordGenerator, HidePasswords, ShowGuide, APIAllowedIPs, SiteID))
            ' A private list always gives its creator Administrator. Otherwise the value comes
            ' from the session setting that Session_Start loaded from UserSettings. If that
            ' setting is missing, the value is Nothing and NULL is stored.
            Dim Permissions As String = If(PrivatePasswordList, "A", CStr(HttpContext.Current.Session("NewPasswordListPermissions")))
            ' This runs on its own connection after the list row is already committed, so a
            ' failure here leaves the new list stored without this permission row.
            Execute("INSERT INTO PasswordListPermissions (PasswordListID, UserID, Permissions) VALUES (@p0, @p1, @p2)", PasswordListID, UserID, Permissions)
            Return PasswordListID
        End Function

        Public Shared Sub UpdatePasswordListColumnsSettings(ByVal PasswordListID As Integer, ByVal UserName_Settings As String, ByVal Description_Settings As String, ByVal AccountType_Settings As String, ByVal URL_Settings As String, ByVal Password_Settings As String, ByVal PasswordStrength_Settings As String, ByVal ExpiryDate_Settings As String, ByVal Notes_Settings As String, ByVal GenericField1_Settings As String, ByVal GenericField2_Settings As String, ByVal GenericField3_Settings As String, ByVal GenericField4_Settings As String, ByVal GenericField5_Settings As String, ByVal GenericField6_Settings As String, ByVal GenericField7_Settings As String, ByVal GenericField8_Settings As String, ByVal GenericField9_Settings As String, ByVal GenericField10_Settings As String)
            ' The SQL names PasswordListID last, but it is bound as @p0, so it comes first among
            ' the arguments. Every other setting goes to @p1 to @p18 in the order of the
            ' parameters.
            Execute("UPDATE PasswordLists SET UserName_Settings = @p1, Description_Settings = @p2, AccountType_Settings = @p3, URL_Settings = @p4, Password_Settings = @p5, PasswordStrength_Settings = @p6, ExpiryDate_Settings = @p7, Notes_Settings = @p8, GenericField1_Settings = @p9, GenericField2_Settings = @p10, GenericField3_Settings = @p11, GenericField4_Settings = @p12, GenericField5_Settings = @p13, GenericField6_Settings = @p14, GenericField7_Settings = @p15, GenericField8_Settings = @p16, GenericField9_Settings = @p17, GenericField10_Settings = @p18 WHERE PasswordListID = @p0",
                PasswordListID, UserName_Settings, Description_Settings, AccountType_Settings, URL_Settings, Password_Settings, PasswordStrength_Settings, ExpiryDate_Settings, Notes_Settings, GenericField1_Settings, GenericField2_Settings, GenericField3_Settings, GenericField4_Settings, GenericField5_Settings, GenericField6_Settings, GenericField7_Settings, GenericField8_Settings, GenericField9_Settings, GenericField10_Settings)
        End Sub

        Public Shared Sub LinkPasswordListToTemplate(ByVal PasswordListTemplateID As Integer, ByVal PasswordListID As Integer, ByVal PasswordList As String, ByVal Linked As Boolean, ByVal PrivatePasswordList As Boolean)
            ' CObj makes both branches of If Object. Without it, If(Linked, Integer, Nothing)
            ' would be typed Integer and Nothing would become 0. With it, an unlinked list gets
            ' NULL. Example: Linked False stores NULL.
            Execute("UPDATE PasswordLists SET LinkedTemplateID = @p0 WHERE PasswordListID = @p1", If(Linked, CObj(PasswordListTemplateID), Nothing), PasswordListID)
        End Sub

        ''' <summary>Gives every user of one list the same permission on another.</summary>
        Public Shared Sub CopyPermissions(ByVal FromPasswordListID As Integer, ByVal PasswordListID As Integer, ByVal PasswordList As String)
            ' Source users are upserted onto the target: existing target rows take the source
            ' permission, and target users not in the source stay as they are. Example: source u1
            ' V and u2 A, target u2 M and u3 V, give the target u1 V, u2 A and u3 V.
            Execute("INSERT INTO PasswordListPermissions (PasswordListID, UserID, Permissions) SELECT @p1, UserID, Permissions FROM PasswordListPermissions WHERE PasswordListID = @p0 ON CONFLICT (PasswordListID, UserID) DO UPDATE SET Permissions = EXCLUDED.Permissions", FromPasswordListID, PasswordListID)
        End Sub

        Public Shared Sub SetPasswordListInheritPermissions(ByVal PasswordListID As Integer)
            ' Only the flag is set here. Any permissions that come with it are copied by
            ' CloneFolderPermissions.
            Execute("UPDATE PasswordLists SET InheritPermissions = true WHERE PasswordListID = @p0", PasswordListID)
        End Sub

        Public Shared Sub CloneFolderPermissions(ByVal FolderID As Integer, ByVal PasswordList As String, ByVal PasswordListID As Integer, ByVal IsPasswordList As Boolean)
            ' The folder acts as the source list, so its users are upserted onto the new list
            ' exactly as CopyPermissions describes.
            CopyPermissions(FolderID, PasswordListID, PasswordList)
        End Sub

        Public Shared Sub AddTreeViewStateRecord(ByVal PasswordListID As Integer, ByVal ParentID As Integer)
            ' ParentID 0 places the node at the root. SynchronizeFolderAccess and UpdateTreePath
            ' read this record, so it has to exist before they run for the node.
            Execute("INSERT INTO TreeViewState (PasswordListID, ParentID) VALUES (@p0, @p1)", PasswordListID, ParentID)
        End Sub

        ''' <summary>
        ''' Users of the list who hold no permission on a folder above it become guests (G) of that
        ''' folder, so that they can reach the list through the tree.
        ''' </summary>
        Public Shared Sub SynchronizeFolderAccess(ByVal PasswordListID As Integer)
            ' The recursive part climbs from the node's parent to that folder's parent, and so on,
            ' until it finds no TreeViewState row. UNION drops repeats, which also ends the walk
            ' if a parent appears twice. Example: list 12 in folder 5, and folder 5 in folder 3 at
            ' the root, gives ancestors 5, 3 and 0. Each user of list 12 then gets G on folders 5
            ' and 3. DO NOTHING keeps any row a user already has there, so a higher permission is
            ' never lowered to G.
            Execute("WITH RECURSIVE Ancestors AS (SELECT ParentID FROM TreeViewState WHERE PasswordListID = @p0 UNION SELECT t.ParentID FROM TreeViewState t JOIN Ancestors a ON t.PasswordListID = a.ParentID) " &
                "INSERT INTO PasswordListPermissions (PasswordListID, UserID, Permissions) SELECT a.ParentID, p.UserID, 'G' FROM Ancestors a CROSS JOIN PasswordListPermissions p WHERE p.PasswordListID = @p0 AND a.ParentID <> 0 ON CONFLICT (PasswordListID, UserID) DO NOTHING", PasswordListID)
        End Sub

        ''' <summary>The path of the folder the list is in: \ at the root, \IT\Servers further down.</summary>
        Public Shared Sub UpdateTreePath(ByVal PasswordListID As Integer)
            ' The path is the parent's TreePath joined to the parent's name. Example: parent
            ' "Servers" with TreePath "\IT" gives "\IT\Servers", and parent "IT" with TreePath "\"
            ' gives "\IT". A root node, whose parent 0 has no row, or a node with no TreeViewState
            ' record, gets "\" from COALESCE. Only this node is updated; its descendants keep
            ' their old paths.
            Execute("UPDATE PasswordLists l SET TreePath = COALESCE((SELECT CASE WHEN f.TreePath = '\' THEN '\' ELSE f.TreePath || '\' END || f.PasswordList FROM TreeViewState t JOIN PasswordLists f ON f.PasswordListID = t.ParentID WHERE t.PasswordListID = l.PasswordListID), '\') WHERE l.PasswordListID = @p0", PasswordListID)
        End Sub

        Public Shared Sub UpdateTreeViewExpandStatus(ByVal PasswordListID As Integer, ByVal Expanded As Boolean)
            ' This changes only the row of this node; the parent and child rows are untouched.
            Execute("UPDATE TreeViewState SET Expanded = @p1 WHERE PasswordListID = @p0", PasswordListID, Expanded)
        End Sub

    End Class

End Namespace
