-- Schema of the CCSites database. This SQLite file stands in for the program's original database.
-- The configuration grid cannot add rows and SAVE reads row 0, so the database starts with one
-- configuration row.
CREATE TABLE [Configuration] (
    [ID] INTEGER PRIMARY KEY,
    [RALRIRO Server] TEXT,
    [scan_delay] INTEGER,
    [SiteLink PHP File] TEXT
);
INSERT INTO [Configuration] DEFAULT VALUES;
CREATE TABLE [Management Software vs PHP File] (
    [Management Software] TEXT PRIMARY KEY NOT NULL,
    [Interface File] TEXT,
    [PHP File] TEXT
);
