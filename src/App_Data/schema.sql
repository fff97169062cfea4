CREATE TABLE Users (UserID INTEGER PRIMARY KEY, FirstName TEXT, Surname TEXT, LastHostsNavTreeNode INTEGER);
CREATE TABLE SystemSettings (BaseColor TEXT);
CREATE TABLE DebugInfo (Category TEXT, Message TEXT, Level TEXT, UserID INTEGER, Logged DATETIME);
CREATE TABLE GridSettings (UserID INTEGER, GridName TEXT, ScreenResolution TEXT, Setting TEXT, PRIMARY KEY (UserID, GridName, ScreenResolution));
CREATE TABLE HostFolders (HostID INTEGER PRIMARY KEY, HostName TEXT, Description TEXT, SiteID INTEGER, PropagatePermissions BOOLEAN,
    HostsFilter BOOLEAN, HostNameMatch TEXT, TagMatch TEXT, HostType TEXT, OperatingSystem TEXT, DatabaseServerType TEXT, Guide TEXT);
CREATE TABLE HostFolderPermissions (HostID INTEGER, UserID INTEGER);
CREATE TABLE HostFolderMembers (HostID INTEGER);
CREATE TABLE SessionRecordings (UserID INTEGER, InProgress BOOLEAN, EndTime DATETIME);
CREATE TABLE SiteLocations (SiteID INTEGER PRIMARY KEY, SiteLocation TEXT);
CREATE TABLE Documents (DocumentID INTEGER PRIMARY KEY, HostID INTEGER, DocumentName TEXT, DocumentDescription TEXT, DocumentContent TEXT,
    Modified DATETIME, ModifiedBy TEXT, FileSize TEXT);
CREATE TABLE ExternalLinks (LinkID INTEGER PRIMARY KEY, HostID INTEGER, URL TEXT, Description TEXT);
CREATE TABLE HostAuditing (Activity TEXT, Description TEXT, ReferenceID1 INTEGER, ReferenceID2 INTEGER, HostID INTEGER, UserID INTEGER, AuditDate DATETIME);
CREATE TABLE FeatureAccess (UserID INTEGER, Feature TEXT);
