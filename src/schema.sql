-- Tables of the password tree and the settings that the Add Password List form reads, and the rows
-- a fresh install needs. Folders and password lists share one table; a folder has Folder = true.

CREATE TABLE UserSettings (
    UserID text NOT NULL,
    SettingName text NOT NULL,
    SettingValue text NOT NULL,
    PRIMARY KEY (UserID, SettingName)
);

CREATE TABLE FeatureAccess (
    FeatureName text NOT NULL,
    UserID text NOT NULL,
    PRIMARY KEY (FeatureName, UserID)
);

CREATE TABLE SecurityAdministrators (
    UserID text PRIMARY KEY
);

CREATE TABLE PasswordStrengthPolicies (
    PasswordStrengthPolicyID serial PRIMARY KEY,
    PolicyName text NOT NULL,
    PolicyDescription text NOT NULL DEFAULT ''
);

CREATE TABLE PasswordGenerators (
    PasswordGeneratorID serial PRIMARY KEY,
    GeneratorName text NOT NULL,
    GeneratorDescription text NOT NULL DEFAULT ''
);

CREATE TABLE SiteLocations (
    SiteID integer PRIMARY KEY,
    SiteLocation text NOT NULL
);

CREATE TABLE PasswordListTemplates (
    PasswordListTemplateID serial PRIMARY KEY,
    PasswordList text NOT NULL,
    Description text NOT NULL DEFAULT '',
    ImageFileName text NOT NULL DEFAULT '',
    Guide text NOT NULL DEFAULT '',
    AllowExport boolean NOT NULL DEFAULT true,
    TimeBasedAccessRequired boolean NOT NULL DEFAULT false,
    HandshakeApprovalRequired boolean NOT NULL DEFAULT false,
    PasswordStrengthPolicyID integer NOT NULL DEFAULT 1,
    PasswordGeneratorID integer NOT NULL DEFAULT 1,
    CodePage text NOT NULL DEFAULT '',
    PreventPasswordReuse integer NOT NULL DEFAULT 5,
    AuthenticationType integer NOT NULL DEFAULT 0,
    AuthenticationPerSession boolean NOT NULL DEFAULT false,
    AuthenticationPassword text NOT NULL DEFAULT '',
    PreventExpiryDateModification boolean NOT NULL DEFAULT false,
    SetExpiryDate integer NOT NULL DEFAULT 0,
    ResetExpiryDate integer NOT NULL DEFAULT 0,
    PreventDragDrop boolean NOT NULL DEFAULT true,
    PreventBadPasswordUse boolean NOT NULL DEFAULT true,
    ProvideAccessReason boolean NOT NULL DEFAULT false,
    ShowActiveDirectoryActions boolean NOT NULL DEFAULT false,
    EnablePasswordResetSchedule boolean NOT NULL DEFAULT false,
    PasswordResetSchedule text NOT NULL DEFAULT '00:00',
    AddDaysToExpiryDate integer NOT NULL DEFAULT 90,
    PasswordResetEnabled boolean NOT NULL DEFAULT false,
    ForcePasswordGenerator boolean NOT NULL DEFAULT false,
    HidePasswords boolean NOT NULL DEFAULT false,
    ShowGuide boolean NOT NULL DEFAULT false,
    UserName_Settings text NOT NULL DEFAULT 'True;False;;;;;',
    Description_Settings text NOT NULL DEFAULT 'True;False;;;;;',
    AccountType_Settings text NOT NULL DEFAULT 'False;False;;;;;',
    URL_Settings text NOT NULL DEFAULT 'False;False;;;;;',
    Password_Settings text NOT NULL DEFAULT 'True;True;;;;;',
    PasswordStrength_Settings text NOT NULL DEFAULT 'True;False;;;;;',
    ExpiryDate_Settings text NOT NULL DEFAULT 'True;False;;;;;',
    Notes_Settings text NOT NULL DEFAULT 'True;False;;;;;',
    GenericField1_Settings text NOT NULL DEFAULT 'False;False;;1;;;;False',
    GenericField2_Settings text NOT NULL DEFAULT 'False;False;;1;;;;False',
    GenericField3_Settings text NOT NULL DEFAULT 'False;False;;1;;;;False',
    GenericField4_Settings text NOT NULL DEFAULT 'False;False;;1;;;;False',
    GenericField5_Settings text NOT NULL DEFAULT 'False;False;;1;;;;False',
    GenericField6_Settings text NOT NULL DEFAULT 'False;False;;1;;;;False',
    GenericField7_Settings text NOT NULL DEFAULT 'False;False;;1;;;;False',
    GenericField8_Settings text NOT NULL DEFAULT 'False;False;;1;;;;False',
    GenericField9_Settings text NOT NULL DEFAULT 'False;False;;1;;;;False',
    GenericField10_Settings text NOT NULL DEFAULT 'False;False;;1;;;;False'
);

CREATE TABLE PasswordListTemplatePermissions (
    PasswordListTemplateID integer NOT NULL REFERENCES PasswordListTemplates,
    UserID text NOT NULL,
    Permissions char(1) NOT NULL,
    PRIMARY KEY (PasswordListTemplateID, UserID)
);

-- A list has every setting of a template, and its place in the tree.
CREATE TABLE PasswordLists (
    LIKE PasswordListTemplates INCLUDING DEFAULTS,
    PasswordListID serial PRIMARY KEY,
    TreePath text NOT NULL DEFAULT '\',
    Folder boolean NOT NULL DEFAULT false,
    PropagatePermissions boolean NOT NULL DEFAULT false,
    InheritPermissions boolean NOT NULL DEFAULT false,
    PrivatePasswordList boolean NOT NULL DEFAULT false,
    SiteID integer NOT NULL DEFAULT 0,
    LinkedTemplateID integer,
    APIKey text NOT NULL DEFAULT '',
    APIFeatures text NOT NULL DEFAULT '',
    APIAllowedIPs text NOT NULL DEFAULT ''
);
ALTER TABLE PasswordLists DROP COLUMN PasswordListTemplateID;

CREATE TABLE PasswordListPermissions (
    PasswordListID integer NOT NULL REFERENCES PasswordLists,
    UserID text NOT NULL,
    Permissions char(1) NOT NULL,
    PRIMARY KEY (PasswordListID, UserID)
);

CREATE TABLE TreeViewState (
    PasswordListID integer PRIMARY KEY REFERENCES PasswordLists,
    ParentID integer NOT NULL,
    Expanded boolean NOT NULL DEFAULT false
);

INSERT INTO PasswordStrengthPolicies (PolicyName, PolicyDescription) VALUES ('Default Policy', 'The default password strength policy');
INSERT INTO PasswordGenerators (GeneratorName, GeneratorDescription) VALUES ('Default Generator', 'The default password generator');
INSERT INTO SiteLocations (SiteID, SiteLocation) VALUES (0, 'Internal');

INSERT INTO SecurityAdministrators (UserID) VALUES ('admin');
INSERT INTO FeatureAccess (FeatureName, UserID) VALUES ('Enable Password Reset Option', 'admin'), ('API Permissions', 'admin');

-- The signed-in user's session settings. UserAccountPolicyValues holds 29 fields split by ¿; fields
-- 24 to 28 name the default template, template permissions, link to template, default private
-- template and link private to template, empty when the policy sets none.
INSERT INTO UserSettings (UserID, SettingName, SettingValue) VALUES
    ('admin', 'PasswordListID', '0'),
    ('admin', 'NestedPasswordLists', 'True'),
    ('admin', 'CreateSharedPasswordListsPasswordsHome', 'True'),
    ('admin', 'CreatePrivatePasswordListsPasswordsHome', 'True'),
    ('admin', 'NewPasswordListPermissions', 'A'),
    ('admin', 'AllowADActions', 'True'),
    ('admin', 'FormsBasedAuthentication', 'False'),
    ('admin', 'ExportSharedPasswordLists', 'True'),
    ('admin', 'ExportPrivatePasswordLists', 'True'),
    ('admin', 'UserAccountPolicyValues', repeat('¿', 28)),
    ('admin', 'AutoSelectLinkTemplate', 'False'),
    ('admin', 'AllowUnlinkingTemplate', 'True'),
    ('admin', 'AllowImageChangeLinkingTemplate', 'True'),
    ('admin', 'OverrideNewSharedPasswordListSettings', 'True'),
    ('admin', 'OverrideNewPrivatePasswordListSettings', 'True'),
    ('admin', 'CopyTemplateFields', 'False:False'),
    ('admin', 'ShowAllTemplates', 'False'),
    ('admin', 'APR_Shared_Enabled', 'True'),
    ('admin', 'APR_Private_Enabled', 'True'),
    ('admin', 'CreatePLParentAccess', 'True:True'),
    ('admin', 'PassiveNode', 'False'),
    ('admin', 'PreventPersonalGenerator', 'False'),
    ('admin', 'PreventGeneratorChange', 'False'),
    ('admin', 'DefaultPasswordGenerator', '0'),
    ('admin', 'AutoListAdminAccess', '0'),
    ('admin', 'PasswordsLoadOnDemand', 'False'),
    ('admin', 'BaseColor', '#1f5fa8');
