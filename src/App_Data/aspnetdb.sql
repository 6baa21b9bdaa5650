-- Membership, role and profile store of the site (Mono's Sqlite providers), applied by the start
-- when the store is new.
CREATE TABLE IF NOT EXISTS Users (
    pId CHAR(36) NOT NULL PRIMARY KEY,
    Username VARCHAR(255) NOT NULL,
    ApplicationName VARCHAR(255) NOT NULL,
    Email VARCHAR(128),
    Comment VARCHAR(128),
    Password VARCHAR(255) NOT NULL,
    PasswordQuestion VARCHAR(255),
    PasswordAnswer VARCHAR(255),
    IsApproved BOOLEAN,
    LastActivityDate DATETIME,
    LastLoginDate DATETIME,
    LastPasswordChangedDate DATETIME,
    CreationDate DATETIME,
    IsOnLine BOOLEAN,
    IsLockedOut BOOLEAN,
    LastLockedOutDate DATETIME,
    FailedPasswordAttemptCount INTEGER,
    FailedPasswordAttemptWindowStart DATETIME,
    FailedPasswordAnswerAttemptCount INTEGER,
    FailedPasswordAnswerAttemptWindowStart DATETIME,
    UNIQUE (Username, ApplicationName)
);
-- the provider reads a user's password answer as text when it resets the password (Users page), so none stays NULL
CREATE TRIGGER IF NOT EXISTS UsersPasswordAnswer AFTER INSERT ON Users WHEN NEW.PasswordAnswer IS NULL
BEGIN
    UPDATE Users SET PasswordAnswer = '' WHERE pId = NEW.pId;
END;
CREATE TABLE IF NOT EXISTS Roles (
    Rolename VARCHAR(255) NOT NULL,
    ApplicationName VARCHAR(255) NOT NULL,
    PRIMARY KEY (Rolename, ApplicationName)
);
CREATE TABLE IF NOT EXISTS UsersInRoles (
    Username VARCHAR(255) NOT NULL,
    Rolename VARCHAR(255) NOT NULL,
    ApplicationName VARCHAR(255) NOT NULL,
    PRIMARY KEY (Username, Rolename, ApplicationName)
);
CREATE TABLE IF NOT EXISTS Profiles (
    pId CHAR(36) NOT NULL PRIMARY KEY,
    Username VARCHAR(255) NOT NULL,
    ApplicationName VARCHAR(255) NOT NULL,
    IsAnonymous BOOLEAN,
    LastActivityDate DATETIME,
    LastUpdatedDate DATETIME,
    UNIQUE (Username, ApplicationName, IsAnonymous)
);
CREATE TABLE IF NOT EXISTS ProfileData (
    pId CHAR(36) NOT NULL PRIMARY KEY,
    Profile CHAR(36) NOT NULL,
    Name VARCHAR(255) NOT NULL,
    ValueString TEXT,
    ValueBinary BLOB
);
INSERT OR IGNORE INTO Roles (Rolename, ApplicationName) VALUES ('Superuser', '/');
INSERT OR IGNORE INTO Roles (Rolename, ApplicationName) VALUES ('Administrator', '/');
INSERT OR IGNORE INTO Roles (Rolename, ApplicationName) VALUES ('Field Engineer', '/');
INSERT OR IGNORE INTO Roles (Rolename, ApplicationName) VALUES ('Engineer Team', '/');
INSERT OR IGNORE INTO Roles (Rolename, ApplicationName) VALUES ('Reseller', '/');
INSERT OR IGNORE INTO Roles (Rolename, ApplicationName) VALUES ('User', '/');
