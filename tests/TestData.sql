-- The tests' own data: an administrator, a user who may modify list 1, a viewer, a user with no permission on list
-- 1 and one who hides passwords; list 1 shows Field 1 as a password and Field 2 as a link; list 2 is private.
INSERT INTO Users (UserID, DisplayName, HidePasswords) VALUES
    ('ann', 'Ann Admin', 0), ('max', 'Max Modify', 0), ('val', 'Val Viewer', 0), ('nob', 'No Body', 0), ('hid', 'Hid Den', 1);
INSERT INTO PasswordLists (PasswordListID, PasswordList, Description, PrivatePasswordList, APIKey,
        GenericField1_Visible, GenericField1_Label, GenericField1FieldType,
        GenericField2_Visible, GenericField2_Label, GenericField2FieldType) VALUES
    (1, 'Test Servers', 'Servers used by the tests', 0, 'testkey1', 1, 'Enable Secret', 'Password', 1, 'Console', 'URL2'),
    (2, 'Private Keys', 'Only Ann', 1, 'testkey2', 0, 'Field 1', 'Text', 0, 'Field 2', 'Text');
INSERT INTO PasswordListPermissions (PasswordListID, UserID, Permission) VALUES
    (1, 'ann', 'A'), (2, 'ann', 'A'), (1, 'max', 'M'), (1, 'val', 'V'), (1, 'hid', 'V'), (2, 'nob', 'V');
INSERT INTO Passwords (PasswordID, PasswordListID, Title, UserName, Description, GenericField1, GenericField2, URL,
        Password, PasswordStrength, Notes) VALUES
    (1, 1, 'Mail Server', 'postmaster', 'Mail relay', 'en-secret-1', 'https://mail.test', 'https://mail.test', 'M@il-Pass-2024!', 90, 'Relay only'),
    (2, 1, 'Web Server', 'www', 'Front end', NULL, NULL, '', 'web123', 20, ''),
    (3, 1, 'Zeta Router', 'admin', 'Core, "quoted", router', NULL, NULL, '', 'Zeta,Router"1', 60, ''),
    (4, 2, 'Ann Key', 'ann', '', NULL, NULL, '', 'ann-key', 50, '');
INSERT INTO Auditing (AuditDate, UserID, PasswordID, PasswordListID, Activity, Description) VALUES
    (datetime('now', 'localtime', '-2 days'), 'max', 1, 1, 'Password Updated', 'Max updated Mail Server'),
    (datetime('now', 'localtime', '-40 days'), 'max', 2, 1, 'Password Updated', 'An old change of Web Server'),
    (datetime('now', 'localtime', '-1 days'), 'ann', 4, 2, 'Password Viewed', 'Ann viewed Ann Key');
-- List 3 has twelve passwords (more than one page of ten, also after one is deleted); list 4 is there to be deleted.
INSERT INTO PasswordLists (PasswordListID, PasswordList) VALUES (3, 'Many'), (4, 'Doomed');
INSERT INTO PasswordListPermissions (PasswordListID, UserID, Permission) VALUES (3, 'ann', 'A'), (4, 'ann', 'A');
INSERT INTO Passwords (PasswordListID, Title, Password) VALUES
    (3, 'Many 01', 'a'), (3, 'Many 02', 'b'), (3, 'Many 03', 'c'), (3, 'Many 04', 'd'), (3, 'Many 05', 'e'), (3, 'Many 06', 'f'),
    (3, 'Many 07', 'g'), (3, 'Many 08', 'h'), (3, 'Many 09', 'i'), (3, 'Many 10', 'j'), (3, 'Many 11', 'k'), (3, 'Many 12', 'l');
-- Export reports: history of a password of list 1 (and one of list 2, not to be exported with list 1); list 60 has a
-- password with individual permissions (Ann administers it, Max may view it, Val does not see it).
INSERT INTO PasswordHistory (PasswordHistoryID, PasswordID, DateChanged, UserID, Title, UserName, Password) VALUES
    (60, 1, '2024-01-05 10:00:00', 'max', 'Mail Relay', 'postmaster', 'Old-Mail-1'),
    (61, 4, '2024-01-06 10:00:00', 'ann', 'Ann Key', 'ann', 'old-ann-key');
INSERT INTO PasswordLists (PasswordListID, PasswordList) VALUES (60, 'Routers: Core/Edge');
INSERT INTO PasswordListPermissions (PasswordListID, UserID, Permission) VALUES (60, 'ann', 'A'), (60, 'max', 'M'), (60, 'val', 'V');
INSERT INTO Passwords (PasswordID, PasswordListID, Title, Password) VALUES (60, 60, 'Core Switch', 'sw'), (61, 60, 'Vault Key', 'vk');
INSERT INTO PasswordPermissions (PasswordID, UserID, Permission) VALUES (61, 'ann', 'A'), (61, 'max', 'V');
-- Row actions (list 70): Ann administers it, Max may modify, Val and Hid may view; Field 1 is a password field.
-- 705's title holds the separator; 705 and 706 have individual permissions (706: Ann only); 707 is queued for a
-- reset; 704 must be checked out first; 709 is checked out by Val.
INSERT INTO PasswordLists (PasswordListID, PasswordList, GenericField1_Visible, GenericField1_Label, GenericField1FieldType) VALUES
    (70, 'Row Actions', 1, 'PIN', 'Password');
INSERT INTO PasswordListPermissions (PasswordListID, UserID, Permission) VALUES (70, 'ann', 'A'), (70, 'max', 'M'), (70, 'val', 'V'), (70, 'hid', 'V');
INSERT INTO Passwords (PasswordID, PasswordListID, Title, UserName, Description, GenericField1, Password, LinkID, QueuedAt, RequiresCheckOut, CheckOutUserID) VALUES
    (701, 70, 'Alpha Host', 'alpha', 'First', 'alpha-pin-701', 'Alpha-Pass-701', NULL, NULL, 0, NULL),
    (702, 70, 'Beta Host', 'beta', '', NULL, 'beta-702', NULL, NULL, 0, NULL),
    (703, 70, 'Gamma Host', 'gamma', '', NULL, 'gamma-703', NULL, NULL, 0, NULL),
    (704, 70, 'Delta Host', 'delta', '', NULL, 'delta-704', NULL, NULL, 1, NULL),
    (705, 70, 'Fish¿Chips', 'fish', '', 'fish-pin-705', 'fish-705', 7, NULL, 0, NULL),
    (706, 70, 'Secret Host', 'secret', '', NULL, 'secret-706', NULL, NULL, 0, NULL),
    (707, 70, 'Queued Host', 'queued', '', NULL, 'queued-707', NULL, datetime('now', 'localtime'), 0, NULL),
    (708, 70, 'Eta Host', 'eta', '', NULL, 'eta-708', NULL, NULL, 0, NULL),
    (709, 70, 'Theta Host', 'theta', '', NULL, 'theta-709', NULL, NULL, 0, 'val'),
    (710, 70, 'Kappa Host', 'kappa', '', NULL, 'kappa-710', NULL, NULL, 0, NULL);
INSERT INTO PasswordPermissions (PasswordID, UserID, Permission) VALUES (705, 'ann', 'A'), (705, 'max', 'M'), (705, 'val', 'V'), (706, 'ann', 'A');
INSERT INTO Documents (PasswordID, DocumentName) VALUES (705, 'Fish manual');
-- Aut has every automatic re-mask setting, so the page writes all of its optional script segments.
INSERT INTO Users (UserID, DisplayName, AutoHidePasswords, AutoHidePasswordsComplexity, AutoHidePasswordsLength) VALUES
    ('aut', 'Aut Hide', '30', 'True', 'True');
INSERT INTO PasswordListPermissions (PasswordListID, UserID, Permission) VALUES (3, 'aut', 'V'), (3, 'val', 'V');
