-- Sample rows that the product's other pages would have made: a user, two folders, documents, links and the styling colour.
INSERT INTO Users (UserID, FirstName, Surname) VALUES (1, 'Sam', 'Admin');
INSERT INTO SystemSettings (BaseColor) VALUES ('#1C5A8E');
INSERT INTO SiteLocations (SiteID, SiteLocation) VALUES (1, 'Branch Office');
INSERT INTO HostFolders (HostID, HostName, Description, SiteID, PropagatePermissions, HostsFilter, HostNameMatch, TagMatch, HostType, OperatingSystem, DatabaseServerType, Guide)
VALUES (1, 'Web Servers', 'Production web farm', 0, 1, 1, 'web', 'production', 'Server', 'Linux,Windows Server', 'MySQL,SQL Server',
    '<h3>Maintenance</h3><p>Patch the servers on the <b>first Sunday</b> of each month, one at a time.</p><ul><li>Drain the node</li><li>Patch and reboot</li></ul>');
INSERT INTO HostFolders (HostID, HostName, Description, SiteID, PropagatePermissions, HostsFilter, Guide)
VALUES (2, 'Branch Servers', 'Servers at the branch office', 1, 0, 0, '');
INSERT INTO HostFolderPermissions (HostID, UserID) VALUES (1, 1), (2, 1);
INSERT INTO FeatureAccess (UserID, Feature) VALUES (1, 'Host Document and External Link Permissions'), (1, 'Hosts Folder Permissions');
INSERT INTO Documents (DocumentID, HostID, DocumentName, DocumentDescription, DocumentContent, Modified, ModifiedBy, FileSize)
VALUES (1, 1, 'Restart procedure.txt', 'How to restart the web farm', 'Restart the nodes one at a time and check the load balancer between each.', '2024-03-01 09:30:00', 'Sam Admin', '1 KB'),
    (2, 1, 'Network layout.html', 'Addresses and ports', '<h1>Network layout</h1><p>Web nodes listen on port 443.</p><script>alert(1)</script>', '2024-03-02 14:00:00', 'Sam Admin', '1 KB');
INSERT INTO ExternalLinks (LinkID, HostID, URL, Description)
VALUES (1, 1, 'https://example.com/status', 'Status page'), (2, 1, 'https://example.com/runbook', 'Runbook');
