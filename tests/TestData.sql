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
