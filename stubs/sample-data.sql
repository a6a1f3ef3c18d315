-- Stand-in: sample data that the larger program's other screens (users, lists, add/edit password, permissions)
-- would have created. Loaded by the start command into a new database after src/App_Data/schema.sql.

INSERT INTO Users (UserID, DisplayName, HidePasswords, AutoHidePasswords, ShowAccountTypeLabel, ShowGuide, WebCharts,
        Notes_Visible, RadGrid1PageSize, RadGrid1SortExpression) VALUES
    ('admin', 'Alice Admin', 0, '', 1, 0, 1, 1, 10, ''),
    ('HALO\bob', 'Bob Modify', 1, '', 0, 0, 1, 1, 20, 'Title ASC'),
    ('carol', 'Carol Viewer', 0, '30', 0, 1, 1, 1, 10, ''),
    ('HALO\dave', 'Dave Limited', 0, '', 0, 0, 0, 0, 10, '');

INSERT INTO PasswordLists (PasswordListID, PasswordList, Description, ImageFileName, TreePath, SiteID, SiteLocation,
        PrivatePasswordList, PasswordStrengthPolicyID, APIKey,
        GenericField1_Visible, GenericField1_Label, GenericField1FieldType,
        GenericField2_Visible, GenericField2_Label, GenericField2FieldType,
        GenericField3_Visible, GenericField3_Label, GenericField3FieldType) VALUES
    (1, 'Infrastructure', 'Network devices, servers and service accounts', 'server.png', '\Shared\Infrastructure', 0, 'Internal',
        0, 1, '3f2b9c41d07e4a6b8c15e2d9a07b6f13',
        1, 'Enable Password', 'Password', 1, 'Management URL', 'URL2', 0, 'Field 3', 'Text'),
    (2, 'Web Sites', 'Accounts on external web sites', 'web.png', '\Shared\Web Sites', 0, 'Internal',
        0, 1, '8a61e0c2b5f94d7e93c04b1fa2d85e70',
        1, 'Renewal Date', 'Date', 1, 'Account Number', 'Text', 1, 'Login Page', 'URL1'),
    (3, 'Alice Private', 'Private list of Alice', 'private.png', '\Private\Alice Private', 0, 'Internal',
        1, 2, 'c47d15a9e3b2468f9a0d6e81b3f5c290',
        0, 'Field 1', 'Text', 0, 'Field 2', 'Text', 0, 'Field 3', 'Text');

-- admin (Alice) administers all lists; bob modifies Infrastructure and views Web Sites; carol views both shared lists;
-- dave views Web Sites only (no access to Infrastructure or Alice Private).
INSERT INTO PasswordListPermissions (PasswordListID, UserID, Permission) VALUES
    (1, 'admin', 'A'), (2, 'admin', 'A'), (3, 'admin', 'A'),
    (1, 'HALO\bob', 'M'), (2, 'HALO\bob', 'V'),
    (1, 'carol', 'V'), (2, 'carol', 'V'),
    (2, 'HALO\dave', 'V');

INSERT INTO FavoritePasswordLists (UserID, PasswordListID) VALUES ('admin', 1), ('carol', 2);

INSERT INTO AccountTypes (AccountTypeID, AccountType, ImageFileName) VALUES
    (1, 'Active Directory', 'activedirectory.png'), (2, 'Cisco', 'cisco.png'), (3, 'Linux', 'linux.png'),
    (4, 'Windows', 'windows.png'), (5, 'Web Site', 'website.png'), (6, 'SQL Server', 'sqlserver.png');

INSERT INTO Passwords (PasswordID, PasswordListID, Title, DomainOrHost, ADDomainID, UserName, Description,
        GenericField1, GenericField2, GenericField3, AccountTypeID, URL, Password, PasswordStrength,
        LastUpdated, ExpiryDate, Notes) VALUES
    (1, 1, 'Core Switch 01', 'sw-core-01', NULL, 'admin', 'Core switch in rack A3', 'En@ble-7731!', 'https://sw-core-01.halo.local', NULL,
        2, 'https://sw-core-01.halo.local', 'Xk8#mQ2!vR9z', 85,
        datetime('now', 'localtime', '-12 days'), datetime(date('now', 'localtime', '+60 days')), 'Console cable is in the drawer under the rack.'),
    (2, 1, 'Domain Admin', 'halo.local', 1, 'HALO\svc-admin', 'Break-glass domain administrator', NULL, NULL, NULL,
        1, '', 'Tr0ub4dor&3-Horse', 92,
        datetime('now', 'localtime', '-30 days'), datetime(date('now', 'localtime', '+20 days')), ''),
    (3, 1, 'SQL Service Account', 'sql01', NULL, 'svc-sql', 'Runs the SQL Server service', NULL, NULL, NULL,
        6, '', 'Sq1-Serv!ce-2024', 70,
        datetime('now', 'localtime', '-45 days'), NULL, ''),
    (4, 1, 'Edge Firewall', 'fw-edge', NULL, 'root', 'Perimeter firewall', 'fwEnable#55', 'https://fw-edge.halo.local', NULL,
        3, 'https://fw-edge.halo.local', 'F1rew@ll-Edge', 78,
        datetime('now', 'localtime', '-3 days'), datetime(date('now', 'localtime', '+90 days')), ''),
    (5, 1, 'Backup Server root', 'backup01', NULL, 'root', '', NULL, NULL, NULL,
        3, '', 'backup123', 25,
        datetime('now', 'localtime', '-200 days'), datetime(date('now', 'localtime', '-5 days')), 'Expired - rotate soon.'),
    (6, 1, 'Hypervisor Host', 'esx01', NULL, 'root', 'Restricted to administrators and Bob', NULL, NULL, NULL,
        3, 'https://esx01.halo.local/ui', 'Hyp3rv!sor#01', 88,
        datetime('now', 'localtime', '-8 days'), NULL, ''),
    (7, 2, 'Domain Registrar', '', NULL, 'hostmaster@halo.example', 'Registrar for halo.example',
        date('now', 'localtime', '+200 days'), 'ACC-10442', 'https://registrar.example.com/login',
        5, 'https://registrar.example.com', 'Reg!strar-88', 80,
        datetime('now', 'localtime', '-20 days'), datetime(date('now', 'localtime', '+160 days')), 'Auto-renew is on.'),
    (8, 2, 'CDN Portal', '', NULL, 'ops@halo.example', 'Content delivery network console',
        date('now', 'localtime', '+35 days'), 'CDN-7781', 'https://cdn.example.net/signin',
        5, 'https://cdn.example.net', 'cdnPortal2023', 45,
        datetime('now', 'localtime', '-90 days'), NULL, ''),
    (9, 2, 'Mail Provider', '', NULL, 'postmaster@halo.example', '',
        NULL, 'MP-0031', 'https://mail.example.org/admin',
        5, 'https://mail.example.org', 'M@ilB0x-Secure!', 90,
        datetime('now', 'localtime', '-6 days'), datetime(date('now', 'localtime', '+10 days')), ''),
    (10, 2, 'Firewall Web Admin', 'fw-edge', NULL, 'root', 'Linked copy of Edge Firewall', NULL, NULL, 'https://fw-edge.halo.local',
        3, 'https://fw-edge.halo.local', 'F1rew@ll-Edge', 78,
        datetime('now', 'localtime', '-3 days'), datetime(date('now', 'localtime', '+90 days')), ''),
    (11, 3, 'Home Router', '192.168.1.1', NULL, 'admin', '', NULL, NULL, NULL,
        NULL, 'http://192.168.1.1', 'R0uter-Home', 60,
        datetime('now', 'localtime', '-15 days'), NULL, ''),
    (12, 3, 'Personal Email', '', NULL, 'alice@example.com', 'Private mailbox', NULL, NULL, NULL,
        5, 'https://mail.example.com', 'Alice-Mail-2024!', 82,
        datetime('now', 'localtime', '-2 days'), NULL, 'Recovery codes are in the safe.');

-- Domain Admin: managed, heartbeat ok, needs check-out, changes on check-in, two reset dependencies.
UPDATE Passwords SET PasswordResetEnabled = 1, HeartbeatEnabled = 1, HeartbeatStatus = 'Success',
    HeartbeatMessage = 'Heartbeat succeeded', ResetStatus = 'Success', ResetMessage = 'Password reset succeeded',
    RequiresCheckOut = 1, ChangeOnCheckin = 1, Dependencies = 2, HostID = 2, ValidationScriptID = 1 WHERE PasswordID = 2;
-- SQL Service Account: needs check-out and is checked out by bob until two hours from now.
UPDATE Passwords SET RequiresCheckOut = 1, CheckOutUserID = 'HALO\bob',
    CheckInAt = datetime('now', 'localtime', '+2 hours'), HostID = 3 WHERE PasswordID = 3;
-- Edge Firewall: managed, a reset is queued; linked with Firewall Web Admin.
UPDATE Passwords SET PasswordResetEnabled = 1, QueuedAt = datetime('now', 'localtime', '-10 minutes'),
    HeartbeatEnabled = 1, HostID = 4, ValidationScriptID = 3, LinkID = 1 WHERE PasswordID = 4;
UPDATE Passwords SET LinkID = 1 WHERE PasswordID = 10;
-- Backup Server root: host unmanaged, last heartbeat failed.
UPDATE Passwords SET Unmanaged = 1, HeartbeatEnabled = 1, HeartbeatStatus = 'Failed',
    HeartbeatMessage = 'Heartbeat failed: authentication error', HostID = 5 WHERE PasswordID = 5;

-- Hypervisor Host has individual permissions: only admin and bob see it.
INSERT INTO PasswordPermissions (PasswordID, UserID, Permission) VALUES (6, 'admin', 'A'), (6, 'HALO\bob', 'M');

INSERT INTO Documents (PasswordID, DocumentName) VALUES (1, 'sw-core-01-config.txt'), (7, 'registrar-contract.pdf');

INSERT INTO FavoritePasswords (UserID, PasswordID) VALUES ('admin', 1), ('admin', 7), ('HALO\bob', 3);

INSERT INTO PasswordHistory (PasswordID, DateChanged, UserID, Title, UserName, Password) VALUES
    (1, datetime('now', 'localtime', '-40 days'), 'admin', 'Core Switch 01', 'admin', 'Sw1tch-Old-1'),
    (1, datetime('now', 'localtime', '-12 days'), 'HALO\bob', 'Core Switch 01', 'admin', 'Sw1tch-Old-2'),
    (2, datetime('now', 'localtime', '-30 days'), 'admin', 'Domain Admin', 'HALO\svc-admin', 'Old-Domain-Pw'),
    (7, datetime('now', 'localtime', '-20 days'), 'admin', 'Domain Registrar', 'hostmaster@halo.example', 'Registrar-2019');

INSERT INTO Auditing (AuditDate, UserID, PasswordID, PasswordListID, Activity, Description) VALUES
    (datetime('now', 'localtime', '-25 days'), 'admin', NULL, 1, 'Password List Viewed', 'Viewed Password List ''Infrastructure''.'),
    (datetime('now', 'localtime', '-20 days'), 'admin', 7, 2, 'Password Updated', 'Updated the password for ''Domain Registrar''.'),
    (datetime('now', 'localtime', '-15 days'), 'carol', 7, 2, 'Password Viewed', 'Viewed the password for ''Domain Registrar''.'),
    (datetime('now', 'localtime', '-15 days'), 'admin', 11, 3, 'Password Added', 'Added the password ''Home Router''.'),
    (datetime('now', 'localtime', '-12 days'), 'HALO\bob', 1, 1, 'Password Updated', 'Updated the password for ''Core Switch 01''.'),
    (datetime('now', 'localtime', '-9 days'), 'carol', 1, 1, 'Password Copied to Clipboard', 'Copied the password for ''Core Switch 01'' to the clipboard.'),
    (datetime('now', 'localtime', '-8 days'), 'admin', 6, 1, 'Individual Permissions Changed', 'Set individual permissions on ''Hypervisor Host''.'),
    (datetime('now', 'localtime', '-6 days'), 'HALO\dave', 9, 2, 'Password Viewed', 'Viewed the password for ''Mail Provider''.'),
    (datetime('now', 'localtime', '-5 days'), 'HALO\bob', 5, 1, 'Heartbeat Failed', 'Account heartbeat failed for ''Backup Server root''.'),
    (datetime('now', 'localtime', '-3 days'), 'admin', 4, 1, 'Password Updated', 'Updated the password for ''Edge Firewall''.'),
    (datetime('now', 'localtime', '-3 days'), 'admin', 10, 2, 'Password Updated', 'Updated linked password ''Firewall Web Admin''.'),
    (datetime('now', 'localtime', '-2 days'), 'admin', 12, 3, 'Password Viewed', 'Viewed the password for ''Personal Email''.'),
    (datetime('now', 'localtime', '-1 days'), 'HALO\bob', 2, 1, 'Password Viewed', 'Viewed the password for ''Domain Admin''.'),
    (datetime('now', 'localtime', '-2 hours'), 'HALO\bob', 3, 1, 'Password Checked Out', 'Checked out the password for ''SQL Service Account''.'),
    (datetime('now', 'localtime', '-10 minutes'), 'admin', 4, 1, 'Password Reset Queued', 'Queued a password reset for ''Edge Firewall''.'),
    (datetime('now', 'localtime', '-5 minutes'), 'carol', NULL, 1, 'Password List Viewed', 'Viewed Password List ''Infrastructure''.');
