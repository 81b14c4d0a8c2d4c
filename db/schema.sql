-- Schema of the auditing page's database, with a small sample. ./start loads it anew.
DROP DATABASE IF EXISTS auditing;
CREATE DATABASE auditing;
USE auditing;

CREATE TABLE Sites (SiteID INT PRIMARY KEY, SiteLocation VARCHAR(100) NOT NULL);

CREATE TABLE PasswordLists (
    PasswordListID INT PRIMARY KEY,
    PasswordList VARCHAR(100) NOT NULL,
    SiteID INT NOT NULL
);

-- Platform: 0 Web, 1 Mobile, 2 API, 3 Windows Service, 4 Browser Extension.
CREATE TABLE Auditing (
    AuditID INT AUTO_INCREMENT PRIMARY KEY,
    AuditDate DATETIME NOT NULL,
    Platform INT NOT NULL,
    UserID VARCHAR(100) NOT NULL,
    FirstName VARCHAR(100) NOT NULL,
    Surname VARCHAR(100) NOT NULL,
    IPAddress VARCHAR(45) NOT NULL,
    HAInstance BOOLEAN NOT NULL DEFAULT FALSE,
    Activity VARCHAR(100) NOT NULL,
    TreePath VARCHAR(500) NOT NULL DEFAULT '',
    Description TEXT NOT NULL,
    PasswordID INT NULL,
    PasswordListID INT NULL,
    SiteID INT NULL
);

CREATE TABLE AuditingArchive LIKE Auditing;

-- The page size and sort that "Save Grid Layout" stores for a page; PageSize 0 means all records.
CREATE TABLE GridLayouts (PageName VARCHAR(200) PRIMARY KEY, PageSize INT NOT NULL, SortExpression VARCHAR(200) NOT NULL);

INSERT INTO Sites VALUES (1, 'Head Office'), (2, 'Branch Office');
INSERT INTO PasswordLists VALUES (10, 'Network Devices', 1), (11, 'Web Servers', 1), (20, 'Branch Desktops', 2);

INSERT INTO Auditing (AuditDate, Platform, UserID, FirstName, Surname, IPAddress, HAInstance, Activity, TreePath, Description, PasswordID, PasswordListID, SiteID) VALUES
('2026-01-05 09:00:00', 0, 'alice', 'Alice', 'Archer', '10.0.0.5', FALSE, 'Activity Type 1', '\\Network Devices', 'Password retrieved for core switch', 101, 10, 1),
('2026-01-06 10:30:00', 1, 'bob', 'Bob', 'Baker', '10.0.0.6', TRUE, 'Activity Type 2', '\\Web Servers', 'Password updated on web01', 102, 11, 1),
('2026-01-07 11:15:00', 2, 'carol', 'Carol', 'Cooper', '10.0.1.7', FALSE, 'Activity Type 1', '\\Branch Desktops', 'API read of desk12 password', 201, 20, 2),
('2026-01-08 14:45:00', 3, 'svc', 'Service', 'Account', '127.0.0.1', FALSE, 'Activity Type 3', '', 'Nightly backup finished', NULL, NULL, NULL),
('2026-01-09 16:20:00', 4, 'alice', 'Alice', 'Archer', '10.0.0.5', TRUE, 'Activity Type 2', '\\Network Devices', 'Error copying router password', 101, 10, 1);

INSERT INTO AuditingArchive (AuditDate, Platform, UserID, FirstName, Surname, IPAddress, HAInstance, Activity, TreePath, Description, PasswordID, PasswordListID, SiteID) VALUES
('2024-03-01 08:00:00', 0, 'dave', 'Dave', 'Dyer', '10.0.2.8', FALSE, 'Activity Type 1', '\\Web Servers', 'Archived login record', 103, 11, 1);

CREATE USER IF NOT EXISTS 'auditing'@'localhost' IDENTIFIED BY 'auditing';
GRANT ALL ON auditing.* TO 'auditing'@'localhost';
