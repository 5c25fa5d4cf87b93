-- Sample data for trying the page (a stand-in for a real product database): demo\alice is the
-- user signed in by default; demo\bob owns a list that alice can't see. Running it again resets
-- the data. Dates are relative to today.
DELETE FROM Users; DELETE FROM PasswordLists; DELETE FROM PasswordListACL; DELETE FROM Passwords;
DELETE FROM PasswordACL; DELETE FROM Documents; DELETE FROM FavoritePasswords;
DELETE FROM FavoritePasswordLists; DELETE FROM Auditing;

INSERT INTO Users (UserID, AutoHidePasswords) VALUES ('demo\alice', '10');
INSERT INTO Users (UserID) VALUES ('demo\bob');

INSERT INTO PasswordLists (PasswordListID, PasswordList, TreePath, ImageFileName) VALUES (1, 'Web Sites', '\Company\IT', 'world.png');
INSERT INTO PasswordLists (PasswordListID, PasswordList, TreePath, RequiresCheckOut) VALUES (2, 'Servers', '\Company\IT', 1);
INSERT INTO PasswordLists (PasswordListID, PasswordList, TreePath, ProvideAccessReason) VALUES (3, 'Finance', '\Company\Accounts', 1);
INSERT INTO PasswordLists (PasswordListID, PasswordList, TreePath, HidePasswords) VALUES (4, 'Vault', '\Company\Security', 1);
INSERT INTO PasswordLists (PasswordListID, PasswordList, TreePath) VALUES (5, 'Personal', '\Bob');

INSERT INTO PasswordListACL (PasswordListID, UserID, Permissions) VALUES (1, 'demo\alice', 'A'), (2, 'demo\alice', 'M'), (3, 'demo\alice', 'V'), (4, 'demo\alice', 'V'), (2, 'demo\bob', 'A'), (5, 'demo\bob', 'A');

INSERT INTO Passwords (PasswordID, PasswordListID, Title, UserName, Description, AccountType, ImageFileName, Password, URL, Notes, ExpiryDate, LinkID, CheckOutUserID, CheckOutTime) VALUES
    (1, 1, 'Company Web Site', 'webadmin', 'Public web site administrator', 'Web Site', 'web.png', 'W3b!Admin2024', 'https://www.example.com/admin', 'Renew the certificate in May', '2027-06-30', NULL, NULL, NULL),
    (2, 2, 'Database Server', 'sa', 'Main database server', 'SQL Server', 'sql.png', 'Db$erver#99', '', '', '2027-01-31', 7, 'demo\bob', datetime('now', '-1 day')),
    (3, 3, 'Payroll System', 'payroll', 'Monthly payroll', 'Application', '', 'Pay-r0ll!', 'https://payroll.example.com', '', NULL, NULL, NULL, NULL),
    (4, 4, 'Root Certificate Key', 'ca-admin', 'Offline root CA', 'Certificate', '', 'C3rt#Key', '', '', NULL, NULL, NULL, NULL),
    (5, 2, 'Mail Server', 'postmaster', 'Mail relay', 'Linux', '', 'M@il2024srv', '', '', NULL, 7, NULL, NULL),
    (6, 5, 'Bob Bank Account', 'bob', 'Personal banking', 'Web Site', '', 'B0b$ecret', 'https://bank.example.com', '', NULL, NULL, NULL, NULL);

INSERT INTO PasswordACL (PasswordID, UserID) VALUES (1, 'demo\alice');
INSERT INTO Documents (PasswordID, FileName) VALUES (1, 'certificate-renewal.pdf');
INSERT INTO FavoritePasswords (UserID, PasswordID) VALUES ('demo\alice', 1), ('demo\alice', 2), ('demo\bob', 6);
INSERT INTO FavoritePasswordLists (UserID, PasswordListID) VALUES ('demo\alice', 1), ('demo\alice', 2);

-- alice: one record a day for the last 30 days, the newest on Mail Server, then Payroll System.
WITH RECURSIVE days(n) AS (SELECT 0 UNION ALL SELECT n + 1 FROM days WHERE n < 29)
INSERT INTO Auditing (UserID, PasswordID, PasswordListID, Activity, AuditDate)
    SELECT 'demo\alice', 1, 1, 'Password Viewed', datetime('now', '-' || n || ' days', '-1 hour') FROM days;
INSERT INTO Auditing (UserID, PasswordID, PasswordListID, Activity, AuditDate) VALUES
    ('demo\alice', 3, 3, 'Password Viewed', datetime('now', '-30 minutes')),
    ('demo\alice', 5, 2, 'Password Copied', datetime('now', '-10 minutes')),
    ('demo\bob', 6, 5, 'Password Viewed', datetime('now', '-5 minutes'));
