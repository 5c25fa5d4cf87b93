-- The tables and columns the passwords home page reads and writes.
CREATE TABLE IF NOT EXISTS Users (
    UserID TEXT PRIMARY KEY,
    PassiveNode BOOLEAN NOT NULL DEFAULT 0,
    ShowTour BOOLEAN NOT NULL DEFAULT 0,
    DisableGuidedTour TEXT NOT NULL DEFAULT 'True',
    AutoHidePasswords TEXT NOT NULL DEFAULT '',
    AutoHidePasswordsComplexity TEXT NOT NULL DEFAULT '',
    AutoHidePasswordsLength TEXT NOT NULL DEFAULT '',
    PasswordListID TEXT NOT NULL DEFAULT '',
    ShowAccountTypeLabel BOOLEAN NOT NULL DEFAULT 1,
    Notes_Visible TEXT NOT NULL DEFAULT 'True'
);
CREATE TABLE IF NOT EXISTS PasswordLists (
    PasswordListID INTEGER PRIMARY KEY,
    PasswordList TEXT NOT NULL,
    TreePath TEXT NOT NULL,
    ImageFileName TEXT NOT NULL DEFAULT '',
    HidePasswords BOOLEAN NOT NULL DEFAULT 0,
    RequiresCheckOut BOOLEAN NOT NULL DEFAULT 0,
    ProvideAccessReason BOOLEAN NOT NULL DEFAULT 0,
    MinimumLowerCaseCharacters INTEGER NOT NULL DEFAULT 1,
    MinimumNumericCharacters INTEGER NOT NULL DEFAULT 1,
    MinimumSymbolCharacters INTEGER NOT NULL DEFAULT 1,
    MinimumUpperCaseCharacters INTEGER NOT NULL DEFAULT 1,
    PreferredPasswordLength INTEGER NOT NULL DEFAULT 12,
    RequiresUpperAndLowerCase BOOLEAN NOT NULL DEFAULT 0,
    CalculationWeightings TEXT NOT NULL DEFAULT ''
);
CREATE TABLE IF NOT EXISTS PasswordListACL (
    PasswordListID INTEGER NOT NULL,
    UserID TEXT NOT NULL,
    Permissions TEXT NOT NULL DEFAULT 'V'
);
CREATE TABLE IF NOT EXISTS Passwords (
    PasswordID INTEGER PRIMARY KEY,
    PasswordListID INTEGER NOT NULL,
    Title TEXT NOT NULL,
    UserName TEXT NOT NULL DEFAULT '',
    Description TEXT NOT NULL DEFAULT '',
    AccountType TEXT NOT NULL DEFAULT '',
    ImageFileName TEXT NOT NULL DEFAULT '',
    Password TEXT NOT NULL DEFAULT '',
    URL TEXT NOT NULL DEFAULT '',
    Notes TEXT NOT NULL DEFAULT '',
    ExpiryDate DATETIME,
    LinkID INTEGER,
    CheckOutUserID TEXT,
    CheckOutTime DATETIME
);
CREATE TABLE IF NOT EXISTS PasswordACL (
    PasswordACLID INTEGER PRIMARY KEY,
    PasswordID INTEGER NOT NULL,
    UserID TEXT NOT NULL
);
CREATE TABLE IF NOT EXISTS Documents (
    DocumentID INTEGER PRIMARY KEY,
    PasswordID INTEGER NOT NULL,
    FileName TEXT NOT NULL
);
CREATE TABLE IF NOT EXISTS FavoritePasswords (
    FavoritePasswordID INTEGER PRIMARY KEY,
    UserID TEXT NOT NULL,
    PasswordID INTEGER NOT NULL
);
CREATE TABLE IF NOT EXISTS FavoritePasswordLists (
    FavoritePasswordListID INTEGER PRIMARY KEY,
    UserID TEXT NOT NULL,
    PasswordListID INTEGER NOT NULL
);
CREATE TABLE IF NOT EXISTS Auditing (
    AuditingID INTEGER PRIMARY KEY,
    UserID TEXT NOT NULL,
    PasswordID INTEGER,
    PasswordListID INTEGER,
    Activity TEXT NOT NULL,
    Reason TEXT NOT NULL DEFAULT '',
    AuditDate DATETIME NOT NULL
);
