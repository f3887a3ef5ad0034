-- The reports' database: each report's definition (its title and the criteria that its form
-- takes, with the queries that fill its lists), the lists themselves, and the reports' schedules.
CREATE TABLE Reports (
    ReportId TEXT PRIMARY KEY,
    Title TEXT NOT NULL,
    HasDateRange INTEGER NOT NULL DEFAULT 0,
    HasPendingOnly INTEGER NOT NULL DEFAULT 0,
    List1Name TEXT, List1Query TEXT,
    TextName TEXT,
    List2Name TEXT, List2Query TEXT,
    Text1Name TEXT,
    Grid1Name TEXT, Grid1Query TEXT,
    Grid2Name TEXT, Grid2Query TEXT
);
CREATE TABLE ReportSchedules (
    ScheduleId INTEGER PRIMARY KEY,
    ReportId TEXT NOT NULL,
    ScheduleTime TEXT NOT NULL,
    RequestUrl TEXT NOT NULL,
    MailTo TEXT NOT NULL,
    MailCc TEXT,
    MailBcc TEXT
);
CREATE TABLE Locations (LocationCode TEXT PRIMARY KEY, LocationName TEXT NOT NULL);
CREATE TABLE Customers (CustomerCode TEXT PRIMARY KEY, CustomerName TEXT NOT NULL);
CREATE TABLE GarmentStatus (StatusCode TEXT PRIMARY KEY, StatusName TEXT NOT NULL);

INSERT INTO Locations VALUES ('L01', 'Main Plant'), ('L02', 'City Centre Store'), ('L03', 'Airport Road Store');
INSERT INTO Customers VALUES ('C001', 'Anna Smith'), ('C002', 'Grand Hotel'), ('C003', 'Ravi Kumar');
INSERT INTO GarmentStatus VALUES ('RCV', 'Received'), ('WSH', 'In Wash'), ('RDY', 'Ready'), ('DLV', 'Delivered');

INSERT INTO Reports (ReportId, Title, HasDateRange, HasPendingOnly, List1Name, List1Query, TextName, List2Name, List2Query)
VALUES ('CollectionReport', 'Collection Report', 1, 1,
    'Location', 'SELECT LocationCode AS valuefield, LocationName AS displayfield FROM Locations ORDER BY LocationName',
    'Booking No',
    'Customer', 'SELECT CustomerCode AS valuefield, CustomerName AS displayfield FROM Customers ORDER BY CustomerName');
INSERT INTO Reports (ReportId, Title, TextName, Text1Name, Grid1Name, Grid1Query, Grid2Name, Grid2Query)
VALUES ('GarmentStatusReport', 'Garment Status Report', 'Customer Name', 'Barcode',
    'Location', 'SELECT LocationCode AS valuefield, LocationName AS displayfield FROM Locations ORDER BY LocationName',
    'Garment Status', 'SELECT StatusCode AS valuefield, StatusName AS displayfield FROM GarmentStatus ORDER BY rowid');
