-- Schema of the SQLite database the page reads and writes.
-- Dates are text 'yyyy-MM-dd HH:mm:ss' (local time) in DATETIME columns; flags are 0/1 in BOOLEAN columns
-- (Mono.Data.Sqlite returns them as DateTime and Boolean).

CREATE TABLE Users (
    UserID TEXT PRIMARY KEY,                                -- 'DOMAIN\name' or a plain login
    DisplayName TEXT NOT NULL,
    HidePasswords BOOLEAN NOT NULL DEFAULT 0,
    AutoHidePasswords TEXT NOT NULL DEFAULT '',             -- seconds, '' = off
    AutoHidePasswordsComplexity TEXT NOT NULL DEFAULT '',
    AutoHidePasswordsLength TEXT NOT NULL DEFAULT '',
    ShowGuide BOOLEAN NOT NULL DEFAULT 0,
    ShowTour BOOLEAN NOT NULL DEFAULT 0,
    DisableGuidedTour BOOLEAN NOT NULL DEFAULT 1,
    PassiveNode BOOLEAN NOT NULL DEFAULT 0,
    WebCharts BOOLEAN NOT NULL DEFAULT 1,
    Notes_Visible BOOLEAN NOT NULL DEFAULT 1,
    ShowAccountTypeLabel BOOLEAN NOT NULL DEFAULT 0,
    RecentActivity_Visible BOOLEAN NOT NULL DEFAULT 1,
    NavigatedFromAdministration BOOLEAN NOT NULL DEFAULT 0,
    RadGrid1PageSize INTEGER NOT NULL DEFAULT 10,           -- 0 = all records
    RadGrid1SortExpression TEXT NOT NULL DEFAULT '',        -- e.g. 'Title ASC'
    RadGrid2PageSize INTEGER NOT NULL DEFAULT 10,
    RadGrid2SortExpression TEXT NOT NULL DEFAULT ''
);

-- GenericFieldNFieldType: 'Text', 'Password', 'URL1' (launch icon), 'URL2' (link showing the value) or 'Date';
-- the grid column shown is 'GenericFieldN' for Text, else 'GenericFieldN' || FieldType.
CREATE TABLE PasswordLists (
    PasswordListID INTEGER PRIMARY KEY,
    PasswordList TEXT NOT NULL,
    Description TEXT NOT NULL DEFAULT '',
    ImageFileName TEXT NOT NULL DEFAULT '',
    TreePath TEXT NOT NULL DEFAULT '',
    SiteID INTEGER NOT NULL DEFAULT 0,
    SiteLocation TEXT NOT NULL DEFAULT 'Internal',
    PrivatePasswordList BOOLEAN NOT NULL DEFAULT 0,
    PasswordStrengthPolicyID INTEGER NOT NULL DEFAULT 1,
    APIKey TEXT NOT NULL DEFAULT '',
    PropagatePermissions BOOLEAN NOT NULL DEFAULT 0,
    UserName_Visible BOOLEAN NOT NULL DEFAULT 1,
    Description_Visible BOOLEAN NOT NULL DEFAULT 1,
    GenericField1_Visible BOOLEAN NOT NULL DEFAULT 0, GenericField1_Label TEXT NOT NULL DEFAULT 'Field 1', GenericField1FieldType TEXT NOT NULL DEFAULT 'Text',
    GenericField2_Visible BOOLEAN NOT NULL DEFAULT 0, GenericField2_Label TEXT NOT NULL DEFAULT 'Field 2', GenericField2FieldType TEXT NOT NULL DEFAULT 'Text',
    GenericField3_Visible BOOLEAN NOT NULL DEFAULT 0, GenericField3_Label TEXT NOT NULL DEFAULT 'Field 3', GenericField3FieldType TEXT NOT NULL DEFAULT 'Text',
    GenericField4_Visible BOOLEAN NOT NULL DEFAULT 0, GenericField4_Label TEXT NOT NULL DEFAULT 'Field 4', GenericField4FieldType TEXT NOT NULL DEFAULT 'Text',
    GenericField5_Visible BOOLEAN NOT NULL DEFAULT 0, GenericField5_Label TEXT NOT NULL DEFAULT 'Field 5', GenericField5FieldType TEXT NOT NULL DEFAULT 'Text',
    GenericField6_Visible BOOLEAN NOT NULL DEFAULT 0, GenericField6_Label TEXT NOT NULL DEFAULT 'Field 6', GenericField6FieldType TEXT NOT NULL DEFAULT 'Text',
    GenericField7_Visible BOOLEAN NOT NULL DEFAULT 0, GenericField7_Label TEXT NOT NULL DEFAULT 'Field 7', GenericField7FieldType TEXT NOT NULL DEFAULT 'Text',
    GenericField8_Visible BOOLEAN NOT NULL DEFAULT 0, GenericField8_Label TEXT NOT NULL DEFAULT 'Field 8', GenericField8FieldType TEXT NOT NULL DEFAULT 'Text',
    GenericField9_Visible BOOLEAN NOT NULL DEFAULT 0, GenericField9_Label TEXT NOT NULL DEFAULT 'Field 9', GenericField9FieldType TEXT NOT NULL DEFAULT 'Text',
    GenericField10_Visible BOOLEAN NOT NULL DEFAULT 0, GenericField10_Label TEXT NOT NULL DEFAULT 'Field 10', GenericField10FieldType TEXT NOT NULL DEFAULT 'Text',
    AccountType_Visible BOOLEAN NOT NULL DEFAULT 1,
    URL_Visible BOOLEAN NOT NULL DEFAULT 1,
    Password_Visible BOOLEAN NOT NULL DEFAULT 1,
    PasswordStrength_Visible BOOLEAN NOT NULL DEFAULT 1,
    ExpiryDate_Visible BOOLEAN NOT NULL DEFAULT 1,
    Notes_Visible BOOLEAN NOT NULL DEFAULT 1
);

-- Permission: 'V' view, 'M' modify, 'A' administrator
CREATE TABLE PasswordListPermissions (
    PasswordListID INTEGER NOT NULL REFERENCES PasswordLists ON DELETE CASCADE,
    UserID TEXT NOT NULL REFERENCES Users ON DELETE CASCADE,
    Permission TEXT NOT NULL CHECK (Permission IN ('V', 'M', 'A')),
    PRIMARY KEY (PasswordListID, UserID)
);

CREATE TABLE FavoritePasswordLists (
    FavoritePasswordListID INTEGER PRIMARY KEY,
    UserID TEXT NOT NULL REFERENCES Users ON DELETE CASCADE,
    PasswordListID INTEGER NOT NULL REFERENCES PasswordLists ON DELETE CASCADE,
    UNIQUE (UserID, PasswordListID)
);

CREATE TABLE AccountTypes (
    AccountTypeID INTEGER PRIMARY KEY,
    AccountType TEXT NOT NULL,
    ImageFileName TEXT NOT NULL                             -- under ~/images/LookupImages/
);

CREATE TABLE Passwords (
    PasswordID INTEGER PRIMARY KEY,
    PasswordListID INTEGER NOT NULL REFERENCES PasswordLists ON DELETE CASCADE,
    Title TEXT NOT NULL,
    DomainOrHost TEXT NOT NULL DEFAULT '',
    ADDomainID INTEGER,                                     -- NULL = host, else Active Directory domain
    UserName TEXT NOT NULL DEFAULT '',
    Description TEXT NOT NULL DEFAULT '',
    GenericField1 TEXT,
    GenericField2 TEXT,
    GenericField3 TEXT,
    GenericField4 TEXT,
    GenericField5 TEXT,
    GenericField6 TEXT,
    GenericField7 TEXT,
    GenericField8 TEXT,
    GenericField9 TEXT,
    GenericField10 TEXT,
    AccountTypeID INTEGER REFERENCES AccountTypes,
    URL TEXT NOT NULL DEFAULT '',
    Password TEXT NOT NULL DEFAULT '',
    PasswordStrength INTEGER NOT NULL DEFAULT 0,            -- 0..100
    LastUpdated DATETIME NOT NULL DEFAULT (datetime('now', 'localtime')),
    ExpiryDate DATETIME,
    Notes TEXT NOT NULL DEFAULT '',
    LinkID INTEGER,                                         -- passwords sharing a LinkID are linked copies
    PasswordResetEnabled BOOLEAN NOT NULL DEFAULT 0,
    QueuedAt DATETIME,                                      -- pending reset queued at; NULL = none
    ResetStatus TEXT NOT NULL DEFAULT '',                   -- '', 'Success', 'Failed'
    ResetMessage TEXT NOT NULL DEFAULT '',
    Dependencies INTEGER NOT NULL DEFAULT 0,                -- number of reset dependencies
    HeartbeatEnabled BOOLEAN NOT NULL DEFAULT 0,
    HeartbeatStatus TEXT NOT NULL DEFAULT '',               -- '', 'Success', 'Failed'
    HeartbeatMessage TEXT NOT NULL DEFAULT '',
    ValidationScriptID INTEGER,
    HostID INTEGER,
    Unmanaged BOOLEAN NOT NULL DEFAULT 0,
    RequiresCheckOut BOOLEAN NOT NULL DEFAULT 0,
    CheckOutUserID TEXT REFERENCES Users ON DELETE SET NULL, -- NULL = not checked out
    CheckInAt DATETIME,
    ChangeOnCheckin BOOLEAN NOT NULL DEFAULT 0
);

CREATE TABLE PasswordHistory (
    PasswordHistoryID INTEGER PRIMARY KEY,
    PasswordID INTEGER NOT NULL REFERENCES Passwords ON DELETE CASCADE,
    DateChanged DATETIME NOT NULL,
    UserID TEXT NOT NULL,                                   -- who changed it
    Title TEXT NOT NULL,
    UserName TEXT NOT NULL DEFAULT '',
    Password TEXT NOT NULL DEFAULT ''                       -- the old password
);

CREATE TABLE FavoritePasswords (
    FavoritePasswordID INTEGER PRIMARY KEY,
    UserID TEXT NOT NULL REFERENCES Users ON DELETE CASCADE,
    PasswordID INTEGER NOT NULL REFERENCES Passwords ON DELETE CASCADE,
    UNIQUE (UserID, PasswordID)
);

-- Individual permissions: a password with rows here is visible only to the users named, with that permission.
CREATE TABLE PasswordPermissions (
    PasswordACLID INTEGER PRIMARY KEY,
    PasswordID INTEGER NOT NULL REFERENCES Passwords ON DELETE CASCADE,
    UserID TEXT NOT NULL REFERENCES Users ON DELETE CASCADE,
    Permission TEXT NOT NULL CHECK (Permission IN ('V', 'M', 'A')),
    UNIQUE (PasswordID, UserID)
);

CREATE TABLE Documents (
    DocumentID INTEGER PRIMARY KEY,
    PasswordID INTEGER NOT NULL REFERENCES Passwords ON DELETE CASCADE,
    DocumentName TEXT NOT NULL
);

-- No foreign keys: audit rows outlive what they describe.
CREATE TABLE Auditing (
    AuditID INTEGER PRIMARY KEY,
    AuditDate DATETIME NOT NULL DEFAULT (datetime('now', 'localtime')),
    UserID TEXT NOT NULL,
    PasswordID INTEGER,
    PasswordListID INTEGER,
    Activity TEXT NOT NULL,
    Description TEXT NOT NULL DEFAULT ''
);
CREATE INDEX Auditing_PasswordListID ON Auditing (PasswordListID, AuditDate);

-- RadGrid1's row shape: one row per password and user who may see it (Permissions = the user's individual
-- permission where the password has any, else the user's permission on the list).
CREATE VIEW PasswordRows AS
SELECT u.UserID AS ForUserID, p.PasswordID, p.Title, l.PasswordList, p.PasswordListID,
    CASE WHEN acl.PasswordACLID IS NULL THEN lp.Permission ELSE pp.Permission END AS Permissions,
    fp.FavoritePasswordID, acl.PasswordACLID, doc.DocumentID, p.LinkID, p.Notes, p.DomainOrHost, p.ADDomainID,
    p.UserName, p.Description, p.GenericField1, p.GenericField2, p.GenericField3, p.GenericField4, p.GenericField5,
    p.GenericField6, p.GenericField7, p.GenericField8, p.GenericField9, p.GenericField10, a.AccountType,
    a.ImageFileName, p.URL, p.Password, p.PasswordStrength, p.LastUpdated, p.ExpiryDate, p.PasswordResetEnabled,
    p.QueuedAt, p.ResetStatus, p.ResetMessage, p.Dependencies, p.HeartbeatEnabled, p.HeartbeatStatus,
    p.HeartbeatMessage, l.TreePath, p.ValidationScriptID, p.HostID, p.Unmanaged, l.SiteID, l.PropagatePermissions,
    p.RequiresCheckOut, p.CheckOutUserID, cu.DisplayName AS CheckOutUserName, p.CheckInAt, p.ChangeOnCheckin
FROM Users u CROSS JOIN Passwords p
JOIN PasswordLists l ON l.PasswordListID = p.PasswordListID
LEFT JOIN PasswordListPermissions lp ON lp.PasswordListID = p.PasswordListID AND lp.UserID = u.UserID
LEFT JOIN PasswordPermissions pp ON pp.PasswordID = p.PasswordID AND pp.UserID = u.UserID
LEFT JOIN (SELECT PasswordID, MIN(PasswordACLID) AS PasswordACLID FROM PasswordPermissions GROUP BY PasswordID) acl
    ON acl.PasswordID = p.PasswordID
LEFT JOIN (SELECT PasswordID, MIN(DocumentID) AS DocumentID FROM Documents GROUP BY PasswordID) doc
    ON doc.PasswordID = p.PasswordID
LEFT JOIN FavoritePasswords fp ON fp.PasswordID = p.PasswordID AND fp.UserID = u.UserID
LEFT JOIN AccountTypes a ON a.AccountTypeID = p.AccountTypeID
LEFT JOIN Users cu ON cu.UserID = p.CheckOutUserID
WHERE (CASE WHEN acl.PasswordACLID IS NULL THEN lp.Permission ELSE pp.Permission END) IS NOT NULL;
