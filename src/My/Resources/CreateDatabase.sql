-- Version 1
-- Schema of the LorriLix database (SQL Server, database JalroBex).
-- Line 1 carries the version that ConfigWizard.CheckDatabaseVersion reads (from the 11th character
-- to the end of the line); dbo.GetDatabaseVersion, the first procedure below, returns the same
-- number, so change both together. Batches are separated by GO lines; the first-run wizard runs
-- them in order against an existing, empty database.
-- Analysts. User 1 is the administrator. ShowStart is read with CBool(ToString), so it is never NULL.
CREATE TABLE dbo.Users (
    User_ID numeric(18,0) IDENTITY(1,1) PRIMARY KEY,
    User_Name varchar(50),
    Password varchar(50),
    Group_ID numeric(18,0) NOT NULL DEFAULT 1,
    First_Name varchar(50),
    Last_Name varchar(50),
    Email varchar(300),
    Connected bit NOT NULL DEFAULT 0,
    MachineName nvarchar(50),
    LastSeen datetime,
    ShowStart bit NOT NULL DEFAULT 1,
    Registered bit,
    ShowFeedback bit,
    Default1 numeric(18,0),
    Default2 numeric(18,0),
    Default3 numeric(18,0),
    Default4 numeric(18,0),
    Default5 numeric(18,0),
    Default6 numeric(18,0),
    Default7 numeric(18,0),
    Default8 numeric(18,0),
    Default9 numeric(18,0),
    Default10 numeric(18,0)
)
GO
-- Analyst groups. Group 1 is the administrator's.
CREATE TABLE dbo.Groups (
    Group_Id numeric(18,0) IDENTITY(1,1) PRIMARY KEY,
    Group_Name varchar(50)
)
GO
-- Severities; ColourID 1-8 picks the colour that tints the call rows.
CREATE TABLE dbo.SEVERITIES (
    Severity_ID numeric(18,0) IDENTITY(1,1) PRIMARY KEY,
    Severity_Name varchar(50),
    ColourID int,
    Colour varchar(50),
    Time_Length numeric(18,0),
    Notes varchar(500)
)
GO
-- One row per SLA and severity: the hours a call of that severity may stay open.
CREATE TABLE dbo.SLACONFIG (
    SLA_ID int NOT NULL,
    SLA_Name varchar(50),
    [Date] datetime,
    [Time] datetime,
    Description varchar(max),
    SeverityID int NOT NULL,
    Hours int
)
GO
-- Call statuses: 0 is closed, every other status is open.
CREATE TABLE dbo.Status (
    StatusID int IDENTITY(0,1) PRIMARY KEY,
    StatusName varchar(50) NOT NULL
)
GO
CREATE TABLE dbo.IssueGroups (
    IssueGroupID int IDENTITY(1,1) PRIMARY KEY,
    IssueGroupName varchar(100) NOT NULL
)
GO
CREATE TABLE dbo.Issues (
    IssueID int IDENTITY(1,1) PRIMARY KEY,
    IssueGroupID int NOT NULL,
    IssueName varchar(100) NOT NULL
)
GO
CREATE TABLE dbo.Calls (
    CallID int IDENTITY(1,1) PRIMARY KEY,
    CustomerID int NOT NULL,
    ContactID int NOT NULL,
    SeverityID int,
    StatusID int,
    CallHeading varchar(200),
    CallDesc varchar(2000),
    CallLoggedDate datetime,
    CallLoggedAnalystID int,
    CallLoggedGroupID int,
    CallAnalystID int,
    CallGroupID int,
    CallTime datetime,
    WorkTime datetime,
    TotalTime datetime,
    Cat1ID int,
    Cat2ID int,
    Custom1 varchar(200),
    Custom2 varchar(200),
    Custom3 varchar(200),
    Custom4 varchar(200),
    Custom5 varchar(200),
    Custom6 varchar(200),
    IssueGroupID int,
    IssueID int,
    SLAHours int,
    CallClosureDate datetime,
    CallClosureAnalystID int,
    CallClosureGroupID int,
    CallClosureNotes nvarchar(400),
    SLABreached nvarchar(50)
)
GO
CREATE TABLE dbo.Call_Notes (
    CallNoteID int IDENTITY(1,1) PRIMARY KEY,
    Call_ID int NOT NULL,
    NoteHeading varchar(50),
    NoteDescription varchar(max),
    CallNoteDate datetime,
    CallNoteTime datetime,
    AmendDate datetime,
    AmendTime datetime,
    LoggingAnalystID int,
    LoggingAnalystName varchar(50),
    AmendAnalystID int,
    AmendAnalystName varchar(50),
    Cat1 varchar(50),
    Cat2 varchar(50),
    LinkID int
)
GO
-- Customers. PaddedCustID is CustID as six digits, written by the procedures that add customers.
-- DeleteMarked 1 marks a customer as deleted.
CREATE TABLE dbo.Customers (
    CustID numeric(18,0) IDENTITY(1,1) PRIMARY KEY,
    PaddedCustID varchar(10),
    CustomerName nvarchar(100),
    Manager nvarchar(50),
    Phone nvarchar(50),
    Mobile nvarchar(50),
    Email nvarchar(50),
    Fax nvarchar(50),
    Web nvarchar(100),
    Address1 nvarchar(60),
    Address2 nvarchar(50),
    Address3 nvarchar(50),
    Address4 nvarchar(50),
    Address5 nvarchar(50),
    Custom1 nvarchar(50),
    Custom2 nvarchar(50),
    Custom3 nvarchar(50),
    Custom4 nvarchar(50),
    Custom5 nvarchar(50),
    Custom6 nvarchar(50),
    Custom7 nvarchar(50),
    Custom8 nvarchar(50),
    Custom9 nvarchar(50),
    Custom10 nvarchar(50),
    Custom11 nvarchar(50),
    Custom12 nvarchar(50),
    Custom13 nvarchar(50),
    Custom14 nvarchar(50),
    Custom15 nvarchar(50),
    Custom16 nvarchar(50),
    Custom17 nvarchar(50),
    Custom18 nvarchar(50),
    Custom19 nvarchar(50),
    Custom20 nvarchar(50),
    SLA_ID int,
    GroupID int,
    Notes nvarchar(2000),
    DeleteMarked int
)
GO
CREATE TABLE dbo.Contacts (
    ContactID int IDENTITY(1,1) PRIMARY KEY,
    ContactName nvarchar(max),
    CustId numeric(18,0),
    Phone nvarchar(max),
    Mobile nvarchar(max),
    Notes nvarchar(max),
    WorkNo nvarchar(10),
    Email nvarchar(max)
)
GO
-- Customer groups. Group 1 is the default one.
CREATE TABLE dbo.CustGroups (
    GroupID int IDENTITY(1,1) PRIMARY KEY,
    GroupName nvarchar(50),
    Notes nvarchar(500)
)
GO
CREATE TABLE dbo.ProdGroups (
    ProdGroupID int IDENTITY(1,1) PRIMARY KEY,
    ProdGroupName varchar(50),
    Notes varchar(50)
)
GO
-- frmProdDetails reports a duplicate product name (error 2627).
CREATE TABLE dbo.ProdDetails (
    ProdDetailID int IDENTITY(1,1) PRIMARY KEY,
    ProdGroupID int,
    ProdDetailName varchar(50) UNIQUE,
    Notes varchar(500)
)
GO
-- The products of a customer; ProductID is a ProdDetailID.
CREATE TABLE dbo.CustProducts (
    CustProdID int IDENTITY(1,1) PRIMARY KEY,
    ProductID int NOT NULL,
    CustID int,
    Notes varchar(500)
)
GO
-- Links from a call, customer or article (CallID, CustID or KBID; 0 for the other two) to the
-- call, customer or article ID of type Type ('CALL', 'CUST' or 'KB').
CREATE TABLE dbo.Links (
    LinkID int IDENTITY(1,1) PRIMARY KEY,
    CustID int,
    CallID int,
    KBID int,
    Type nvarchar(50),
    ID int,
    Description nvarchar(150)
)
GO
-- Files attached to a call, customer or article; AttachName is the file's path.
CREATE TABLE dbo.Attachments (
    AttachID int IDENTITY(1,1) PRIMARY KEY,
    AttachName nvarchar(500),
    CallID int,
    CustID int,
    KBID int,
    [Date] datetime
)
GO
-- Knowledge-base articles.
CREATE TABLE dbo.Kbase (
    KB_ID numeric(18,0) IDENTITY(1,1) PRIMARY KEY,
    Heading nvarchar(100),
    Description nvarchar(4000),
    Score int,
    Notes nvarchar(50),
    CreatedBy nvarchar(50),
    CreatedOn datetime,
    AmendedBy nvarchar(50),
    AmendedOn datetime
)
GO
-- E-mails sent to customers.
CREATE TABLE dbo.EmailHistory (
    EmailID int IDENTITY(1,1) PRIMARY KEY,
    CustID int,
    EmailTo nvarchar(200),
    EmailFrom nvarchar(200),
    Subject nvarchar(100),
    Body nvarchar(max),
    Attachments nvarchar(500),
    Datesent datetime
)
GO
-- SMTP settings; the program reads and writes row 1.
CREATE TABLE dbo.EmailSettings (
    ID int PRIMARY KEY,
    UseEmail bit,
    SmtpOutgoing varchar(300),
    Port varchar(50),
    Username varchar(300),
    Password varchar(300),
    UseCred bit,
    ReplyTo varchar(300)
)
GO
-- Base key and licence key (encrypted), row 1 only. Empty keys: the program runs as Lite.
CREATE TABLE dbo.licencekey (
    TableIndex int NOT NULL DEFAULT 1 PRIMARY KEY,
    BaseKey varchar(100),
    LicenceKey varchar(100)
)
GO
-- Custom fields of the customer and call screens (FormName 'ContCustomer' or 'ContCall');
-- DataField names the Custom1-20 column they show, Type 1 is a drop-down of DropDownValues.
CREATE TABLE dbo.CustomFields (
    Field_ID numeric(18,0) IDENTITY(1,1) PRIMARY KEY,
    FormName nchar(20) NOT NULL,
    FieldNumber int NOT NULL,
    Text nvarchar(25) NOT NULL,
    Type int NOT NULL,
    DataField nvarchar(50),
    DropDown_ID numeric(18,0),
    Enabled bit
)
GO
CREATE TABLE dbo.DropDownValues (
    ID numeric(18,0) IDENTITY(1,1) PRIMARY KEY,
    DropDown_ID numeric(18,0) NOT NULL,
    Text varchar(50) NOT NULL,
    Value varchar(50) NOT NULL
)
GO
-- Layout of the custom call form (frmCustomForm): its controls and their drop-down items.
CREATE TABLE dbo.CustomMain (
    Name int PRIMARY KEY,
    Type varchar(10),
    Xpos int,
    Ypos int,
    Text varchar(50),
    Height int,
    Width int
)
GO
CREATE TABLE dbo.CustomDetail (
    Name int NOT NULL,
    Text varchar(50),
    Position int
)
GO
-- The report catalogue. Row order matters: the report builder gives rows 0-7 the call filters and
-- row 8 the customer filters; ReportRealName is the report file in the Reports folder.
CREATE TABLE dbo.Reports (
    ReportID int IDENTITY(1,1) PRIMARY KEY,
    ReportName nvarchar(100),
    ReportDesc nvarchar(500),
    ReportRealName nvarchar(100)
)
GO
-- Returns the schema version; must equal the number on line 1 of this script.
CREATE PROCEDURE dbo.GetDatabaseVersion
AS
SELECT 1 AS DatabaseVersion
GO
-- Open calls (status other than 0) for the calls list.
CREATE PROCEDURE dbo.get_calls
AS
SELECT c.CallID, c.CustomerID, cu.CustomerName, c.ContactID, co.ContactName, c.StatusID, s.StatusName,
    c.CallHeading, c.CallDesc, c.CallLoggedDate, c.CallLoggedAnalystID, la.User_Name AS CallLoggedAnalystName,
    c.CallAnalystID, ca.User_Name AS CallAnalystName, c.CallGroupID, c.CallTime, c.WorkTime, c.TotalTime,
    c.Cat1ID, c.Cat2ID, c.Custom1, c.Custom2, c.Custom3, c.Custom4, c.Custom5, c.Custom6,
    g.Group_Name AS CallGroupName, c.IssueGroupID, c.IssueID, c.SeverityID, sv.Severity_Name AS SeverityName,
    c.SLAHours, RIGHT(CAST(1000000 + c.CallID AS varchar(7)), 6) AS PaddedCallID
FROM Calls c
    LEFT JOIN Customers cu ON cu.CustID = c.CustomerID
    LEFT JOIN Contacts co ON co.ContactID = c.ContactID
    LEFT JOIN Status s ON s.StatusID = c.StatusID
    LEFT JOIN Users la ON la.User_ID = c.CallLoggedAnalystID
    LEFT JOIN Users ca ON ca.User_ID = c.CallAnalystID
    LEFT JOIN Groups g ON g.Group_Id = c.CallGroupID
    LEFT JOIN SEVERITIES sv ON sv.Severity_ID = c.SeverityID
WHERE c.StatusID <> 0
ORDER BY c.CallID
GO
-- The number of open calls.
CREATE PROCEDURE dbo.count_Calls
AS
SELECT COUNT(*) FROM Calls WHERE StatusID <> 0
GO
-- One call with the names of everyone and everything it refers to.
CREATE PROCEDURE dbo.Get_Call
    @CallID int
AS
SELECT c.CallID, c.CustomerID, cu.CustomerName, c.ContactID, co.ContactName, c.StatusID,
    ISNULL(s.StatusName, '') AS StatusName, c.CallHeading, c.CallDesc, c.CallLoggedDate,
    c.CallAnalystID, ca.User_Name AS CallAnalystName, c.CallGroupID, c.CallTime, c.WorkTime, c.TotalTime,
    c.Cat1ID, c.Cat2ID, c.Custom1, c.Custom2, c.Custom3, c.Custom4, c.Custom5, c.Custom6,
    c.CallLoggedAnalystID, c.IssueGroupID, c.IssueID, c.SLAHours, c.SeverityID, sv.Severity_Name AS SeverityName,
    la.User_Name AS LoggingAnalystName, g.Group_Name AS GroupName, ISNULL(g.Group_Name, '') AS CallGroupName,
    RIGHT(CAST(1000000 + c.CallID AS varchar(7)), 6) AS PaddedCallID,
    c.CallClosureDate, c.CallClosureAnalystID, c.CallClosureGroupID, c.CallClosureNotes,
    xa.User_Name AS CallClosureAnalystName, xg.Group_Name AS CallClosureGroupName, c.SLABreached,
    c.CallLoggedGroupID, lg.Group_Name AS CallLoggingGroupName
FROM Calls c
    LEFT JOIN Customers cu ON cu.CustID = c.CustomerID
    LEFT JOIN Contacts co ON co.ContactID = c.ContactID
    LEFT JOIN Status s ON s.StatusID = c.StatusID
    LEFT JOIN Users la ON la.User_ID = c.CallLoggedAnalystID
    LEFT JOIN Users ca ON ca.User_ID = c.CallAnalystID
    LEFT JOIN Users xa ON xa.User_ID = c.CallClosureAnalystID
    LEFT JOIN Groups g ON g.Group_Id = c.CallGroupID
    LEFT JOIN Groups lg ON lg.Group_Id = c.CallLoggedGroupID
    LEFT JOIN Groups xg ON xg.Group_Id = c.CallClosureGroupID
    LEFT JOIN SEVERITIES sv ON sv.Severity_ID = c.SeverityID
WHERE c.CallID = @CallID
GO
-- Logs a new call, assigned to the logging analyst and the group given, and returns its CallID.
-- frmMain.New_call sends all eleven parameters; the calls adapter's Insert sends the seven
-- without a default.
CREATE PROCEDURE dbo.NewCall
    @CustomerID int,
    @ContactID int,
    @SeverityID int,
    @SLAHours int = 0,
    @CallLoggedAnalystID int,
    @CallLoggedGroupID int = NULL,
    @StatusID int,
    @CallGroupID int,
    @CallLoggedDate datetime,
    @IssueGroupID int = 1,
    @IssueID int = 1
AS
INSERT INTO Calls (CustomerID, ContactID, SeverityID, StatusID, CallLoggedDate, CallLoggedAnalystID,
    CallLoggedGroupID, CallAnalystID, CallGroupID, IssueGroupID, IssueID, SLAHours)
VALUES (@CustomerID, @ContactID, @SeverityID, @StatusID, @CallLoggedDate, @CallLoggedAnalystID,
    @CallLoggedGroupID, @CallLoggedAnalystID, @CallGroupID, @IssueGroupID, @IssueID, @SLAHours)
SELECT CAST(SCOPE_IDENTITY() AS int) AS CallID
GO
-- Saves a call; the row must still hold the values it was read with (optimistic concurrency).
CREATE PROCEDURE dbo.UpdateCall
    @CustomerID int,
    @ContactID int,
    @SeverityID int,
    @StatusID int,
    @CallHeading varchar(200),
    @CallDesc varchar(2000),
    @CallAnalystID int,
    @CallGroupID int,
    @Cat1ID int,
    @Cat2ID int,
    @Custom1 varchar(200),
    @Custom2 varchar(200),
    @Custom3 varchar(200),
    @Custom4 varchar(200),
    @Custom5 varchar(200),
    @Custom6 varchar(200),
    @IssueGroupID int,
    @IssueID int,
    @SLAHours int,
    @CallClosureDate datetime,
    @CallClosureAnalystID int,
    @CallClosureGroupID int,
    @CallClosureNotes nvarchar(400),
    @SLABreached nvarchar(50),
    @Original_CallID int,
    @Original_CustomerID int,
    @Original_ContactID int,
    @IsNull_SeverityID int,
    @Original_SeverityID int,
    @IsNull_StatusID int,
    @Original_StatusID int,
    @IsNull_CallHeading int,
    @Original_CallHeading varchar(200),
    @IsNull_CallAnalystID int,
    @Original_CallAnalystID int,
    @IsNull_CallGroupID int,
    @Original_CallGroupID int,
    @IsNull_Cat1ID int,
    @Original_Cat1ID int,
    @IsNull_Cat2ID int,
    @Original_Cat2ID int,
    @IsNull_Custom1 int,
    @Original_Custom1 varchar(200),
    @IsNull_Custom2 int,
    @Original_Custom2 varchar(200),
    @IsNull_Custom3 int,
    @Original_Custom3 varchar(200),
    @IsNull_Custom4 int,
    @Original_Custom4 varchar(200),
    @IsNull_Custom5 int,
    @Original_Custom5 varchar(200),
    @IsNull_Custom6 int,
    @Original_Custom6 varchar(200),
    @IsNull_IssueGroupID int,
    @Original_IssueGroupID int,
    @IsNull_IssueID int,
    @Original_IssueID int,
    @IsNull_SLAHours int,
    @Original_SLAHours int,
    @IsNull_CallClosureDate int,
    @Original_CallClosureDate datetime,
    @IsNull_CallClosureAnalystID int,
    @Original_CallClosureAnalystID int,
    @IsNull_CallClosureGroupID int,
    @Original_CallClosureGroupID int,
    @IsNull_CallClosureNotes int,
    @Original_CallClosureNotes nvarchar(400),
    @IsNull_SLABreached int,
    @Original_SLABreached nvarchar(50),
    @IsNull_CallDesc int,
    @Original_CallDesc varchar(2000),
    @CallID int
AS
UPDATE Calls SET CustomerID = @CustomerID, ContactID = @ContactID, SeverityID = @SeverityID,
    StatusID = @StatusID, CallHeading = @CallHeading, CallDesc = @CallDesc, CallAnalystID = @CallAnalystID,
    CallGroupID = @CallGroupID, Cat1ID = @Cat1ID, Cat2ID = @Cat2ID, Custom1 = @Custom1, Custom2 = @Custom2,
    Custom3 = @Custom3, Custom4 = @Custom4, Custom5 = @Custom5, Custom6 = @Custom6,
    IssueGroupID = @IssueGroupID, IssueID = @IssueID, SLAHours = @SLAHours,
    CallClosureDate = @CallClosureDate, CallClosureAnalystID = @CallClosureAnalystID,
    CallClosureGroupID = @CallClosureGroupID, CallClosureNotes = @CallClosureNotes, SLABreached = @SLABreached
WHERE CallID = @Original_CallID AND CustomerID = @Original_CustomerID AND ContactID = @Original_ContactID
    AND ((@IsNull_SeverityID = 1 AND SeverityID IS NULL) OR (SeverityID = @Original_SeverityID))
    AND ((@IsNull_StatusID = 1 AND StatusID IS NULL) OR (StatusID = @Original_StatusID))
    AND ((@IsNull_CallHeading = 1 AND CallHeading IS NULL) OR (CallHeading = @Original_CallHeading))
    AND ((@IsNull_CallAnalystID = 1 AND CallAnalystID IS NULL) OR (CallAnalystID = @Original_CallAnalystID))
    AND ((@IsNull_CallGroupID = 1 AND CallGroupID IS NULL) OR (CallGroupID = @Original_CallGroupID))
    AND ((@IsNull_Cat1ID = 1 AND Cat1ID IS NULL) OR (Cat1ID = @Original_Cat1ID))
    AND ((@IsNull_Cat2ID = 1 AND Cat2ID IS NULL) OR (Cat2ID = @Original_Cat2ID))
    AND ((@IsNull_Custom1 = 1 AND Custom1 IS NULL) OR (Custom1 = @Original_Custom1))
    AND ((@IsNull_Custom2 = 1 AND Custom2 IS NULL) OR (Custom2 = @Original_Custom2))
    AND ((@IsNull_Custom3 = 1 AND Custom3 IS NULL) OR (Custom3 = @Original_Custom3))
    AND ((@IsNull_Custom4 = 1 AND Custom4 IS NULL) OR (Custom4 = @Original_Custom4))
    AND ((@IsNull_Custom5 = 1 AND Custom5 IS NULL) OR (Custom5 = @Original_Custom5))
    AND ((@IsNull_Custom6 = 1 AND Custom6 IS NULL) OR (Custom6 = @Original_Custom6))
    AND ((@IsNull_IssueGroupID = 1 AND IssueGroupID IS NULL) OR (IssueGroupID = @Original_IssueGroupID))
    AND ((@IsNull_IssueID = 1 AND IssueID IS NULL) OR (IssueID = @Original_IssueID))
    AND ((@IsNull_SLAHours = 1 AND SLAHours IS NULL) OR (SLAHours = @Original_SLAHours))
    AND ((@IsNull_CallClosureDate = 1 AND CallClosureDate IS NULL) OR (CallClosureDate = @Original_CallClosureDate))
    AND ((@IsNull_CallClosureAnalystID = 1 AND CallClosureAnalystID IS NULL) OR (CallClosureAnalystID = @Original_CallClosureAnalystID))
    AND ((@IsNull_CallClosureGroupID = 1 AND CallClosureGroupID IS NULL) OR (CallClosureGroupID = @Original_CallClosureGroupID))
    AND ((@IsNull_CallClosureNotes = 1 AND CallClosureNotes IS NULL) OR (CallClosureNotes = @Original_CallClosureNotes))
    AND ((@IsNull_SLABreached = 1 AND SLABreached IS NULL) OR (SLABreached = @Original_SLABreached))
    AND ((@IsNull_CallDesc = 1 AND CallDesc IS NULL) OR (CallDesc = @Original_CallDesc))
GO
-- Discards a call and its notes.
CREATE PROCEDURE dbo.Delete_Call
    @CallID int
AS
DELETE FROM Call_Notes WHERE Call_ID = @CallID
DELETE FROM Calls WHERE CallID = @CallID
GO
-- Closes a call from the calls list.
CREATE PROCEDURE dbo.CloseCall
    @CallID int
AS
UPDATE Calls SET StatusID = 0, CallClosureDate = GETDATE() WHERE CallID = @CallID
GO
-- Assigns a call to another group and analyst.
CREATE PROCEDURE dbo.ReassignCall
    @CallGroupID int,
    @CallAnalystID int,
    @CallID int
AS
UPDATE Calls SET CallGroupID = @CallGroupID, CallAnalystID = @CallAnalystID WHERE CallID = @CallID
GO
-- The notes of a call, oldest first.
CREATE PROCEDURE dbo.Get_Call_Notes
    @CallID int
AS
SELECT CallNoteID, Call_ID, NoteHeading, NoteDescription, CallNoteDate, CallNoteTime, AmendDate, AmendTime,
    LoggingAnalystID, LoggingAnalystName, AmendAnalystID, AmendAnalystName, Cat1, Cat2, LinkID
FROM Call_Notes
WHERE Call_ID = @CallID
ORDER BY CallNoteID
GO
CREATE PROCEDURE dbo.NewCallNote
    @CallID int,
    @NoteHeading varchar(50),
    @NoteDescription varchar(max),
    @NoteDate datetime,
    @LoggingAnalystID int,
    @LoggingAnalystName varchar(50),
    @AmendAnalystID int,
    @AmendAnalystName varchar(50),
    @Cat1 varchar(50),
    @Cat2 varchar(50),
    @LinkID int,
    @AmendDate datetime,
    @AmendTime datetime,
    @CallNoteTime datetime
AS
INSERT INTO Call_Notes (Call_ID, NoteHeading, NoteDescription, CallNoteDate, CallNoteTime, AmendDate, AmendTime,
    LoggingAnalystID, LoggingAnalystName, AmendAnalystID, AmendAnalystName, Cat1, Cat2, LinkID)
VALUES (@CallID, @NoteHeading, @NoteDescription, @NoteDate, @CallNoteTime, @AmendDate, @AmendTime,
    @LoggingAnalystID, @LoggingAnalystName, @AmendAnalystID, @AmendAnalystName, @Cat1, @Cat2, @LinkID)
GO
-- Saves an amended note (optimistic concurrency as in UpdateCall).
CREATE PROCEDURE dbo.UpdateCallNote
    @NoteHeading varchar(50),
    @NoteDescription varchar(2000),
    @AmendAnalystID int,
    @AmendAnalystName varchar(50),
    @Cat1 varchar(50),
    @Cat2 varchar(50),
    @LinkID int,
    @AmendDate datetime,
    @AmendTime datetime,
    @Original_CallNoteID int,
    @IsNull_NoteHeading int,
    @Original_NoteHeading varchar(50),
    @IsNull_AmendAnalystID int,
    @Original_AmendAnalystID int,
    @IsNull_AmendAnalystName int,
    @Original_AmendAnalystName varchar(50),
    @IsNull_Cat1 int,
    @Original_Cat1 varchar(50),
    @IsNull_Cat2 int,
    @Original_Cat2 varchar(50),
    @IsNull_LinkID int,
    @Original_LinkID int,
    @IsNull_AmendDate int,
    @Original_AmendDate datetime,
    @IsNull_AmendTime int,
    @Original_AmendTime datetime,
    @IsNull_NoteDescription int,
    @Original_NoteDescription varchar(2000),
    @CallNoteID int
AS
UPDATE Call_Notes SET NoteHeading = @NoteHeading, NoteDescription = @NoteDescription,
    AmendAnalystID = @AmendAnalystID, AmendAnalystName = @AmendAnalystName, Cat1 = @Cat1, Cat2 = @Cat2,
    LinkID = @LinkID, AmendDate = @AmendDate, AmendTime = @AmendTime
WHERE CallNoteID = @Original_CallNoteID
    AND ((@IsNull_NoteHeading = 1 AND NoteHeading IS NULL) OR (NoteHeading = @Original_NoteHeading))
    AND ((@IsNull_AmendAnalystID = 1 AND AmendAnalystID IS NULL) OR (AmendAnalystID = @Original_AmendAnalystID))
    AND ((@IsNull_AmendAnalystName = 1 AND AmendAnalystName IS NULL) OR (AmendAnalystName = @Original_AmendAnalystName))
    AND ((@IsNull_Cat1 = 1 AND Cat1 IS NULL) OR (Cat1 = @Original_Cat1))
    AND ((@IsNull_Cat2 = 1 AND Cat2 IS NULL) OR (Cat2 = @Original_Cat2))
    AND ((@IsNull_LinkID = 1 AND LinkID IS NULL) OR (LinkID = @Original_LinkID))
    AND ((@IsNull_AmendDate = 1 AND AmendDate IS NULL) OR (AmendDate = @Original_AmendDate))
    AND ((@IsNull_AmendTime = 1 AND AmendTime IS NULL) OR (AmendTime = @Original_AmendTime))
    AND ((@IsNull_NoteDescription = 1 AND NoteDescription IS NULL) OR (NoteDescription = @Original_NoteDescription))
GO
-- Analysts with their default settings.
CREATE PROCEDURE dbo.get_users
AS
SELECT User_ID, User_Name, Group_ID, Default1, Default2, Default3, Default4, Default5, Default6, Default7,
    Default8, Default9, Default10, Email, Connected
FROM Users
ORDER BY User_ID
GO
CREATE PROCEDURE dbo.Get_Users_by_Group
    @GroupID int
AS
SELECT User_ID, User_Name, Group_ID, Default1, Default2, Default3, Default4, Default5, Default6, Default7,
    Default8, Default9, Default10, Email, Connected
FROM Users
WHERE Group_ID = @GroupID
ORDER BY User_ID
GO
CREATE PROCEDURE dbo.get_groups
AS
SELECT Group_Id, Group_Name FROM Groups ORDER BY Group_Id
GO
-- One customer, deleted or not (the customer tab can undelete).
CREATE PROCEDURE dbo.GetCustomer
    @CustID int
AS
SELECT CustID, CustomerName, Phone, Mobile, Email, Address1, Address2, Address3, Address4, Address5,
    Custom1, Custom2, Custom3, Custom4, Custom5, SLA_ID, PaddedCustID, GroupID, Custom6, Custom7, Custom8,
    Custom9, Custom10, Custom11, Custom12, Custom13, Custom14, Custom15, Custom16, Custom17, Custom18,
    Custom19, Custom20, Notes, Manager, Fax, Web, DeleteMarked
FROM Customers
WHERE CustID = @CustID
GO
-- Adds a blank customer in the default group and SLA and returns its CustID.
CREATE PROCEDURE dbo.NewCustomer
AS
INSERT INTO Customers (CustomerName, GroupID, SLA_ID, DeleteMarked) VALUES ('', 1, 1, 0)
UPDATE Customers SET PaddedCustID = RIGHT(CAST(1000000 + CustID AS varchar(7)), 6) WHERE CustID = SCOPE_IDENTITY()
SELECT CAST(SCOPE_IDENTITY() AS int) AS CustID
GO
-- Adds a customer with all its fields (the customer import) and returns its CustID.
CREATE PROCEDURE dbo.InsertCus
    @CustomerName nvarchar(100),
    @Manager nvarchar(50),
    @Phone nvarchar(50),
    @Mobile nvarchar(50),
    @Email nvarchar(50),
    @Fax nvarchar(50),
    @Web nvarchar(100),
    @GroupID int,
    @SLA_ID int,
    @Notes nvarchar(2000),
    @Address1 nvarchar(60),
    @Address2 nvarchar(50),
    @Address3 nvarchar(50),
    @Address4 nvarchar(50),
    @Address5 nvarchar(50),
    @Custom1 nvarchar(50),
    @Custom2 nvarchar(50),
    @Custom3 nvarchar(50),
    @Custom4 nvarchar(50),
    @Custom5 nvarchar(50),
    @Custom6 nvarchar(50),
    @Custom7 nvarchar(50),
    @Custom8 nvarchar(50),
    @Custom9 nvarchar(50),
    @Custom10 nvarchar(50),
    @Custom11 nvarchar(50),
    @Custom12 nvarchar(50),
    @Custom13 nvarchar(50),
    @Custom14 nvarchar(50),
    @Custom15 nvarchar(50),
    @Custom16 nvarchar(50),
    @Custom17 nvarchar(50),
    @Custom18 nvarchar(50),
    @Custom19 nvarchar(50),
    @Custom20 nvarchar(50),
    @DeleteMarked int
AS
INSERT INTO Customers (CustomerName, Manager, Phone, Mobile, Email, Fax, Web, GroupID, SLA_ID, Notes,
    Address1, Address2, Address3, Address4, Address5, Custom1, Custom2, Custom3, Custom4, Custom5, Custom6,
    Custom7, Custom8, Custom9, Custom10, Custom11, Custom12, Custom13, Custom14, Custom15, Custom16, Custom17,
    Custom18, Custom19, Custom20, DeleteMarked)
VALUES (@CustomerName, @Manager, @Phone, @Mobile, @Email, @Fax, @Web, @GroupID, @SLA_ID, @Notes,
    @Address1, @Address2, @Address3, @Address4, @Address5, @Custom1, @Custom2, @Custom3, @Custom4, @Custom5, @Custom6,
    @Custom7, @Custom8, @Custom9, @Custom10, @Custom11, @Custom12, @Custom13, @Custom14, @Custom15, @Custom16, @Custom17,
    @Custom18, @Custom19, @Custom20, @DeleteMarked)
UPDATE Customers SET PaddedCustID = RIGHT(CAST(1000000 + CustID AS varchar(7)), 6) WHERE CustID = SCOPE_IDENTITY()
SELECT CAST(SCOPE_IDENTITY() AS int) AS CustID
GO
-- Saves a customer (optimistic concurrency as in UpdateCall).
CREATE PROCEDURE dbo.UpdateCustomer
    @CustomerName nvarchar(100),
    @Manager nvarchar(50),
    @Phone nvarchar(50),
    @Mobile nvarchar(50),
    @Email nvarchar(50),
    @Fax nvarchar(50),
    @Web nvarchar(100),
    @Address1 nvarchar(60),
    @Address2 nvarchar(50),
    @Address4 nvarchar(50),
    @Address5 nvarchar(50),
    @Address3 nvarchar(50),
    @Custom1 nvarchar(50),
    @Custom2 nvarchar(50),
    @Custom3 nvarchar(50),
    @Custom6 nvarchar(50),
    @Custom4 nvarchar(50),
    @Custom5 nvarchar(50),
    @Custom7 nvarchar(50),
    @Custom8 nvarchar(50),
    @Custom9 nvarchar(50),
    @Custom10 nvarchar(50),
    @Custom11 nvarchar(50),
    @Custom12 nvarchar(50),
    @Custom13 nvarchar(50),
    @Custom14 nvarchar(50),
    @Custom15 nvarchar(50),
    @Custom16 nvarchar(50),
    @Custom17 nvarchar(50),
    @Custom18 nvarchar(50),
    @Custom19 nvarchar(50),
    @Custom20 nvarchar(50),
    @SLA_ID int,
    @GroupID int,
    @Notes nvarchar(2000),
    @Original_CustID int,
    @IsNull_CustomerName int,
    @Original_CustomerName nvarchar(100),
    @IsNull_Manager int,
    @Original_Manager nvarchar(50),
    @IsNull_Phone int,
    @Original_Phone nvarchar(50),
    @IsNull_Mobile int,
    @Original_Mobile nvarchar(50),
    @IsNull_Email int,
    @Original_Email nvarchar(50),
    @IsNull_Fax int,
    @Original_Fax nvarchar(50),
    @IsNull_Web int,
    @Original_Web nvarchar(100),
    @IsNull_Address1 int,
    @Original_Address1 nvarchar(60),
    @IsNull_Address2 int,
    @Original_Address2 nvarchar(50),
    @IsNull_Address4 int,
    @Original_Address4 nvarchar(50),
    @IsNull_Address5 int,
    @Original_Address5 nvarchar(50),
    @IsNull_Address3 int,
    @Original_Address3 nvarchar(50),
    @IsNull_Custom1 int,
    @Original_Custom1 nvarchar(50),
    @IsNull_Custom2 int,
    @Original_Custom2 nvarchar(50),
    @IsNull_Custom3 int,
    @Original_Custom3 nvarchar(50),
    @IsNull_Custom6 int,
    @Original_Custom6 nvarchar(50),
    @IsNull_Custom4 int,
    @Original_Custom4 nvarchar(50),
    @IsNull_Custom5 int,
    @Original_Custom5 nvarchar(50),
    @IsNull_Custom7 int,
    @Original_Custom7 nvarchar(50),
    @IsNull_Custom8 int,
    @Original_Custom8 nvarchar(50),
    @IsNull_Custom9 int,
    @Original_Custom9 nvarchar(50),
    @IsNull_Custom10 int,
    @Original_Custom10 nvarchar(50),
    @IsNull_Custom11 int,
    @Original_Custom11 nvarchar(50),
    @IsNull_Custom12 int,
    @Original_Custom12 nvarchar(50),
    @IsNull_Custom13 int,
    @Original_Custom13 nvarchar(50),
    @IsNull_Custom14 int,
    @Original_Custom14 nvarchar(50),
    @IsNull_Custom15 int,
    @Original_Custom15 nvarchar(50),
    @IsNull_Custom16 int,
    @Original_Custom16 nvarchar(50),
    @IsNull_Custom17 int,
    @Original_Custom17 nvarchar(50),
    @IsNull_Custom18 int,
    @Original_Custom18 nvarchar(50),
    @IsNull_Custom19 int,
    @Original_Custom19 nvarchar(50),
    @IsNull_Custom20 int,
    @Original_Custom20 nvarchar(50),
    @IsNull_SLA_ID int,
    @Original_SLA_ID int,
    @IsNull_GroupID int,
    @Original_GroupID int,
    @IsNull_Notes int,
    @Original_Notes nvarchar(2000),
    @CustID int
AS
UPDATE Customers SET CustomerName = @CustomerName, Manager = @Manager, Phone = @Phone, Mobile = @Mobile,
    Email = @Email, Fax = @Fax, Web = @Web, Address1 = @Address1, Address2 = @Address2, Address3 = @Address3,
    Address4 = @Address4, Address5 = @Address5, Custom1 = @Custom1, Custom2 = @Custom2, Custom3 = @Custom3,
    Custom4 = @Custom4, Custom5 = @Custom5, Custom6 = @Custom6, Custom7 = @Custom7, Custom8 = @Custom8,
    Custom9 = @Custom9, Custom10 = @Custom10, Custom11 = @Custom11, Custom12 = @Custom12, Custom13 = @Custom13,
    Custom14 = @Custom14, Custom15 = @Custom15, Custom16 = @Custom16, Custom17 = @Custom17, Custom18 = @Custom18,
    Custom19 = @Custom19, Custom20 = @Custom20, SLA_ID = @SLA_ID, GroupID = @GroupID, Notes = @Notes
WHERE CustID = @Original_CustID
    AND ((@IsNull_CustomerName = 1 AND CustomerName IS NULL) OR (CustomerName = @Original_CustomerName))
    AND ((@IsNull_Manager = 1 AND Manager IS NULL) OR (Manager = @Original_Manager))
    AND ((@IsNull_Phone = 1 AND Phone IS NULL) OR (Phone = @Original_Phone))
    AND ((@IsNull_Mobile = 1 AND Mobile IS NULL) OR (Mobile = @Original_Mobile))
    AND ((@IsNull_Email = 1 AND Email IS NULL) OR (Email = @Original_Email))
    AND ((@IsNull_Fax = 1 AND Fax IS NULL) OR (Fax = @Original_Fax))
    AND ((@IsNull_Web = 1 AND Web IS NULL) OR (Web = @Original_Web))
    AND ((@IsNull_Address1 = 1 AND Address1 IS NULL) OR (Address1 = @Original_Address1))
    AND ((@IsNull_Address2 = 1 AND Address2 IS NULL) OR (Address2 = @Original_Address2))
    AND ((@IsNull_Address4 = 1 AND Address4 IS NULL) OR (Address4 = @Original_Address4))
    AND ((@IsNull_Address5 = 1 AND Address5 IS NULL) OR (Address5 = @Original_Address5))
    AND ((@IsNull_Address3 = 1 AND Address3 IS NULL) OR (Address3 = @Original_Address3))
    AND ((@IsNull_Custom1 = 1 AND Custom1 IS NULL) OR (Custom1 = @Original_Custom1))
    AND ((@IsNull_Custom2 = 1 AND Custom2 IS NULL) OR (Custom2 = @Original_Custom2))
    AND ((@IsNull_Custom3 = 1 AND Custom3 IS NULL) OR (Custom3 = @Original_Custom3))
    AND ((@IsNull_Custom6 = 1 AND Custom6 IS NULL) OR (Custom6 = @Original_Custom6))
    AND ((@IsNull_Custom4 = 1 AND Custom4 IS NULL) OR (Custom4 = @Original_Custom4))
    AND ((@IsNull_Custom5 = 1 AND Custom5 IS NULL) OR (Custom5 = @Original_Custom5))
    AND ((@IsNull_Custom7 = 1 AND Custom7 IS NULL) OR (Custom7 = @Original_Custom7))
    AND ((@IsNull_Custom8 = 1 AND Custom8 IS NULL) OR (Custom8 = @Original_Custom8))
    AND ((@IsNull_Custom9 = 1 AND Custom9 IS NULL) OR (Custom9 = @Original_Custom9))
    AND ((@IsNull_Custom10 = 1 AND Custom10 IS NULL) OR (Custom10 = @Original_Custom10))
    AND ((@IsNull_Custom11 = 1 AND Custom11 IS NULL) OR (Custom11 = @Original_Custom11))
    AND ((@IsNull_Custom12 = 1 AND Custom12 IS NULL) OR (Custom12 = @Original_Custom12))
    AND ((@IsNull_Custom13 = 1 AND Custom13 IS NULL) OR (Custom13 = @Original_Custom13))
    AND ((@IsNull_Custom14 = 1 AND Custom14 IS NULL) OR (Custom14 = @Original_Custom14))
    AND ((@IsNull_Custom15 = 1 AND Custom15 IS NULL) OR (Custom15 = @Original_Custom15))
    AND ((@IsNull_Custom16 = 1 AND Custom16 IS NULL) OR (Custom16 = @Original_Custom16))
    AND ((@IsNull_Custom17 = 1 AND Custom17 IS NULL) OR (Custom17 = @Original_Custom17))
    AND ((@IsNull_Custom18 = 1 AND Custom18 IS NULL) OR (Custom18 = @Original_Custom18))
    AND ((@IsNull_Custom19 = 1 AND Custom19 IS NULL) OR (Custom19 = @Original_Custom19))
    AND ((@IsNull_Custom20 = 1 AND Custom20 IS NULL) OR (Custom20 = @Original_Custom20))
    AND ((@IsNull_SLA_ID = 1 AND SLA_ID IS NULL) OR (SLA_ID = @Original_SLA_ID))
    AND ((@IsNull_GroupID = 1 AND GroupID IS NULL) OR (GroupID = @Original_GroupID))
    AND ((@IsNull_Notes = 1 AND Notes IS NULL) OR (Notes = @Original_Notes))
GO
-- Removes a new customer that was never saved.
CREATE PROCEDURE dbo.DeleteCustomer
    @CustID int
AS
DELETE FROM Customers WHERE CustID = @CustID
GO
-- Marks a customer deleted (1) or not (0).
CREATE PROCEDURE dbo.Update_CustDelete
    @CustID int,
    @DeleteMarked int
AS
UPDATE Customers SET DeleteMarked = @DeleteMarked WHERE CustID = @CustID
GO
CREATE PROCEDURE dbo.spGetCustomFields
AS
SELECT FormName, FieldNumber, Text, Type, Field_ID, DataField, DropDown_ID, Enabled
FROM CustomFields
ORDER BY FormName, FieldNumber
GO
-- Adds a custom field and returns its row, with the new Field_ID.
CREATE PROCEDURE dbo.spInsertCustomField
    @FormName nchar(20),
    @FieldNumber int,
    @Text nvarchar(25),
    @Type int,
    @DataField nvarchar(50),
    @DropDown_ID numeric(18,0),
    @Enabled bit
AS
INSERT INTO CustomFields (FormName, FieldNumber, Text, Type, DataField, DropDown_ID, Enabled)
VALUES (@FormName, @FieldNumber, @Text, @Type, @DataField, @DropDown_ID, @Enabled)
SELECT FormName, FieldNumber, Text, Type, Field_ID, DataField, DropDown_ID, Enabled
FROM CustomFields WHERE Field_ID = SCOPE_IDENTITY()
GO
-- Saves a custom field if it still holds the values it was read with, and returns its row.
CREATE PROCEDURE dbo.spUpdateCustomField
    @FormName nchar(20),
    @FieldNumber int,
    @Text nvarchar(25),
    @Type int,
    @DataField nvarchar(50),
    @DropDown_ID numeric(18,0),
    @Enabled bit,
    @Original_FormName nchar(20),
    @Original_FieldNumber int,
    @Original_Text nvarchar(25),
    @Original_Type int,
    @Original_Field_ID numeric(18,0),
    @IsNull_DataField int,
    @Original_DataField nvarchar(50),
    @IsNull_DropDown_ID int,
    @Original_DropDown_ID numeric(18,0),
    @IsNull_Enabled int,
    @Original_Enabled bit,
    @Field_ID numeric(18,0)
AS
UPDATE CustomFields SET FormName = @FormName, FieldNumber = @FieldNumber, Text = @Text, Type = @Type,
    DataField = @DataField, DropDown_ID = @DropDown_ID, Enabled = @Enabled
WHERE Field_ID = @Original_Field_ID AND FormName = @Original_FormName AND FieldNumber = @Original_FieldNumber
    AND Text = @Original_Text AND Type = @Original_Type
    AND ((@IsNull_DataField = 1 AND DataField IS NULL) OR (DataField = @Original_DataField))
    AND ((@IsNull_DropDown_ID = 1 AND DropDown_ID IS NULL) OR (DropDown_ID = @Original_DropDown_ID))
    AND ((@IsNull_Enabled = 1 AND Enabled IS NULL) OR (Enabled = @Original_Enabled))
SELECT FormName, FieldNumber, Text, Type, Field_ID, DataField, DropDown_ID, Enabled
FROM CustomFields WHERE Field_ID = @Field_ID
GO
-- Deletes a custom field if it still holds the values it was read with.
CREATE PROCEDURE dbo.spDeleteCustomField
    @Original_FormName nchar(20),
    @Original_FieldNumber int,
    @Original_Text nvarchar(25),
    @Original_Type int,
    @Original_Field_ID numeric(18,0),
    @IsNull_DataField int,
    @Original_DataField nvarchar(50),
    @IsNull_DropDown_ID int,
    @Original_DropDown_ID numeric(18,0),
    @IsNull_Enabled int,
    @Original_Enabled bit
AS
DELETE FROM CustomFields
WHERE Field_ID = @Original_Field_ID AND FormName = @Original_FormName AND FieldNumber = @Original_FieldNumber
    AND Text = @Original_Text AND Type = @Original_Type
    AND ((@IsNull_DataField = 1 AND DataField IS NULL) OR (DataField = @Original_DataField))
    AND ((@IsNull_DropDown_ID = 1 AND DropDown_ID IS NULL) OR (DropDown_ID = @Original_DropDown_ID))
    AND ((@IsNull_Enabled = 1 AND Enabled IS NULL) OR (Enabled = @Original_Enabled))
GO
-- Knowledge base and e-mail history (KBase and DSEmails adapters).
-- Adds a knowledge-base article and returns its KB_ID.
CREATE PROCEDURE dbo.Insert_Kbase
    @Heading nvarchar(100),
    @Description nvarchar(4000),
    @Notes nvarchar(50),
    @CreatedBy nvarchar(50),
    @CreatedOn datetime,
    @AmendedBy nvarchar(50),
    @AmendedOn datetime
AS
INSERT INTO Kbase (Heading, Description, Notes, CreatedBy, CreatedOn, AmendedBy, AmendedOn)
VALUES (@Heading, @Description, @Notes, @CreatedBy, @CreatedOn, @AmendedBy, @AmendedOn)
SELECT CAST(SCOPE_IDENTITY() AS int) AS KB_ID
GO
-- Saves an article; its Score stays as it is.
CREATE PROCEDURE dbo.Update_Kbase
    @KB_ID numeric(18,0),
    @Heading nvarchar(100),
    @Description nvarchar(4000),
    @Notes nvarchar(50),
    @CreatedBy nvarchar(50),
    @CreatedOn datetime,
    @AmendedBy nvarchar(50),
    @AmendedOn datetime
AS
UPDATE Kbase SET Heading = @Heading, Description = @Description, Notes = @Notes, CreatedBy = @CreatedBy,
    CreatedOn = @CreatedOn, AmendedBy = @AmendedBy, AmendedOn = @AmendedOn
WHERE KB_ID = @KB_ID
GO
CREATE PROCEDURE dbo.Delete_Kbase
    @KB_ID numeric(18,0)
AS
DELETE FROM Kbase WHERE KB_ID = @KB_ID
GO
-- The e-mails of a customer.
CREATE PROCEDURE dbo.Get_Email_By_CustID
    @CustID int
AS
SELECT EmailID, Datesent AS DateSent, CustID, EmailTo, EmailFrom, Subject, Body, Attachments
FROM EmailHistory WHERE CustID = @CustID
GO
CREATE PROCEDURE dbo.Get_Email_By_EmailID
    @EmailID int
AS
SELECT EmailID, Datesent AS DateSent, CustID, EmailTo, EmailFrom, Subject, Body, Attachments
FROM EmailHistory WHERE EmailID = @EmailID
GO
-- Adds an e-mail (the customer tab's new e-mail) and returns its EmailID.
CREATE PROCEDURE dbo.Insert_Email
    @DateSent datetime,
    @CustID int,
    @EmailTo nvarchar(200),
    @EmailFrom nvarchar(200),
    @Subject nvarchar(100),
    @Body nvarchar(max),
    @Attachments nvarchar(500)
AS
INSERT INTO EmailHistory (Datesent, CustID, EmailTo, EmailFrom, Subject, Body, Attachments)
VALUES (@DateSent, @CustID, @EmailTo, @EmailFrom, @Subject, @Body, @Attachments)
SELECT CAST(SCOPE_IDENTITY() AS int) AS EmailID
GO
CREATE PROCEDURE dbo.Update_Email
    @EmailID int,
    @DateSent datetime,
    @CustID int,
    @EmailTo nvarchar(200),
    @EmailFrom nvarchar(200),
    @Subject nvarchar(100),
    @Body nvarchar(max),
    @Attachments nvarchar(500)
AS
UPDATE EmailHistory SET Datesent = @DateSent, CustID = @CustID, EmailTo = @EmailTo, EmailFrom = @EmailFrom,
    Subject = @Subject, Body = @Body, Attachments = @Attachments
WHERE EmailID = @EmailID
GO
-- Calls data: the procedures of the call adapters (DSCall, DSCalls, DSAllCalls).
-- The calls of a customer, open and closed, for the call history tab.
CREATE PROCEDURE dbo.Get_calls_by_CustID
    @CustID int
AS
SELECT c.CallID, c.CustomerID, cu.CustomerName, c.ContactID, co.ContactName, c.SeverityID, sv.Severity_Name AS SeverityName,
    c.StatusID, s.StatusName, c.CallHeading, c.CallDesc, c.CallLoggedDate, c.CallLoggedAnalystID,
    la.User_Name AS CallLoggedAnalystName, c.CallAnalystID, ca.User_Name AS CallAnalystName, c.CallGroupID,
    g.Group_Name AS CallGroupName, c.CallTime, c.WorkTime, c.TotalTime, c.Cat1ID, c.Cat2ID,
    c.Custom1, c.Custom2, c.Custom3, c.Custom4, c.Custom5, c.Custom6, c.IssueGroupID, c.IssueID, c.SLAHours,
    RIGHT(CAST(1000000 + c.CallID AS varchar(7)), 6) AS PaddedCallID
FROM Calls c
    LEFT JOIN Customers cu ON cu.CustID = c.CustomerID
    LEFT JOIN Contacts co ON co.ContactID = c.ContactID
    LEFT JOIN Status s ON s.StatusID = c.StatusID
    LEFT JOIN Users la ON la.User_ID = c.CallLoggedAnalystID
    LEFT JOIN Users ca ON ca.User_ID = c.CallAnalystID
    LEFT JOIN Groups g ON g.Group_Id = c.CallGroupID
    LEFT JOIN SEVERITIES sv ON sv.Severity_ID = c.SeverityID
WHERE c.CustomerID = @CustID
ORDER BY c.CallID
GO
-- Every call, open and closed, for the stats.
CREATE PROCEDURE dbo.get_calls_all
AS
SELECT c.CallID, c.CustomerID, cu.CustomerName, c.ContactID, co.ContactName, c.SeverityID, sv.Severity_Name AS SeverityName,
    c.StatusID, s.StatusName, c.CallHeading, c.CallDesc, c.CallLoggedDate, c.CallLoggedAnalystID,
    la.User_Name AS CallLoggedAnalystName, c.CallAnalystID, ca.User_Name AS CallAnalystName, c.CallGroupID,
    g.Group_Name AS CallGroupName, c.CallTime, c.WorkTime, c.TotalTime, c.Cat1ID, c.Cat2ID,
    c.Custom1, c.Custom2, c.Custom3, c.Custom4, c.Custom5, c.Custom6, c.IssueGroupID, c.IssueID, c.SLAHours,
    RIGHT(CAST(1000000 + c.CallID AS varchar(7)), 6) AS PaddedCallID, g.Group_Id AS Group_ID, c.CallLoggedGroupID,
    g.Group_Name, c.SLABreached, c.CallClosureDate, c.CallClosureAnalystID, c.CallClosureGroupID, c.CallClosureNotes,
    ca.User_Name, i.IssueName AS IssueDetailName, ig.IssueGroupName AS IssueGroupsName
FROM Calls c
    LEFT JOIN Customers cu ON cu.CustID = c.CustomerID
    LEFT JOIN Contacts co ON co.ContactID = c.ContactID
    LEFT JOIN Status s ON s.StatusID = c.StatusID
    LEFT JOIN Users la ON la.User_ID = c.CallLoggedAnalystID
    LEFT JOIN Users ca ON ca.User_ID = c.CallAnalystID
    LEFT JOIN Groups g ON g.Group_Id = c.CallGroupID
    LEFT JOIN SEVERITIES sv ON sv.Severity_ID = c.SeverityID
    LEFT JOIN Issues i ON i.IssueID = c.IssueID
    LEFT JOIN IssueGroups ig ON ig.IssueGroupID = c.IssueGroupID
ORDER BY c.CallID
GO
-- The open calls of each group and of each analyst, as get_calls lists them.
CREATE PROCEDURE dbo.get_GroupCalls
AS
SELECT CallGroupID AS GroupID, COUNT(*) AS CallCount FROM Calls WHERE StatusID <> 0 GROUP BY CallGroupID
GO
CREATE PROCEDURE dbo.get_AnalystCalls
AS
SELECT CallAnalystID AS AnalystID, COUNT(*) AS CallCount FROM Calls WHERE StatusID <> 0 GROUP BY CallAnalystID
GO
CREATE PROCEDURE dbo.Get_IssueGroups
AS
SELECT IssueGroupID, IssueGroupName FROM IssueGroups ORDER BY IssueGroupID
GO
CREATE PROCEDURE dbo.Get_Issues
AS
SELECT IssueID, IssueGroupID AS issueGroupID, IssueName AS issueName FROM Issues ORDER BY IssueID
GO
CREATE PROCEDURE dbo.Get_Severities_All
AS
SELECT Severity_ID, Severity_Name, ColourID, Colour, Time_Length, Notes FROM SEVERITIES ORDER BY Severity_ID
GO
-- The hours of one severity under one SLA.
CREATE PROCEDURE dbo.Get_Hours
    @SeverityID int,
    @SLA_ID int
AS
SELECT SLA_ID, SLA_Name, [Date], [Time], Description, SeverityID, Hours
FROM SLACONFIG
WHERE SeverityID = @SeverityID AND SLA_ID = @SLA_ID
GO
CREATE PROCEDURE dbo.Insert_link
    @CustID int,
    @CallID int,
    @KBID int,
    @Type nvarchar(50),
    @ID int,
    @Description nvarchar(150)
AS
INSERT INTO Links (CustID, CallID, KBID, Type, ID, Description)
VALUES (@CustID, @CallID, @KBID, @Type, @ID, @Description)
GO
-- Admin data: the procedures of the DSUsers, DSSLAConfig, DSSeverity, DSIssues and DSProducts adapters.
-- The analysts connected now: logged on and seen in the last minute, as the login counts them.
CREATE PROCEDURE dbo.GetNumberOfConnectedUsers
AS
SELECT COUNT(*) FROM Users WHERE Connected = 1 AND DATEDIFF(minute, LastSeen, GETDATE()) < 1
GO
-- Adds a blank analyst in a group, for Admin Options to fill in, and returns its User_ID.
CREATE PROCEDURE dbo.AddNewUser
    @Group_ID numeric(18,0)
AS
INSERT INTO Users (User_Name, Password, Group_ID, Connected, ShowStart, Registered, ShowFeedback)
VALUES ('', '', @Group_ID, 0, 1, 0, 0)
SELECT CAST(SCOPE_IDENTITY() AS int) AS User_ID
GO
-- The analyst leaves the program (frmMain closing).
CREATE PROCEDURE dbo.UserLogout
    @User_ID int
AS
UPDATE Users SET Connected = 0 WHERE User_ID = @User_ID
GO
-- The analyst is still there (frmMain's timer, once a minute).
CREATE PROCEDURE dbo.UpdateLastSeen
    @User_ID int
AS
UPDATE Users SET LastSeen = GETDATE() WHERE User_ID = @User_ID
GO
-- One row per SLA: the row of its first severity (a new SLA's rows are written one by one, each with
-- the time of its own insert, until the SLA is saved).
CREATE PROCEDURE dbo.GetSLAs
AS
SELECT SLA_ID, SLA_Name, Description, [Date], [Time] FROM SLACONFIG
WHERE SeverityID = (SELECT MIN(SeverityID) FROM SLACONFIG AS s WHERE s.SLA_ID = SLACONFIG.SLA_ID)
ORDER BY SLA_ID
GO
-- The hours of one severity under each SLA.
CREATE PROCEDURE dbo.GetSLATimes
    @SeverityID int
AS
SELECT SLA_ID, SLA_Name, [Date], [Time], Description, SeverityID, Hours
FROM SLACONFIG WHERE SeverityID = @SeverityID ORDER BY SLA_ID
GO
-- The hours of one SLA for each severity.
CREATE PROCEDURE dbo.GetSLATimes_IDs
    @SLA_ID int
AS
SELECT SLA_ID, SLA_Name, [Date], [Time], Description, SeverityID, Hours
FROM SLACONFIG WHERE SLA_ID = @SLA_ID ORDER BY SeverityID
GO
CREATE PROCEDURE dbo.GetSeverityTimes
    @SLA_ID int
AS
SELECT SLACONFIG.SLA_ID, SLACONFIG.SLA_Name, SLACONFIG.[Date], SLACONFIG.[Time], SLACONFIG.Description,
    SLACONFIG.SeverityID, SLACONFIG.Hours, SEVERITIES.Severity_Name
FROM SLACONFIG INNER JOIN SEVERITIES ON SLACONFIG.SeverityID = SEVERITIES.Severity_ID
WHERE SLACONFIG.SLA_ID = @SLA_ID ORDER BY SLACONFIG.SeverityID
GO
-- Adds the row of one SLA and severity.
CREATE PROCEDURE dbo.Insert_SLAs
    @SLA_ID int,
    @SLA_Name varchar(50),
    @Description varchar(max),
    @SeverityID int,
    @Hours int,
    @Date datetime,
    @Time datetime
AS
INSERT INTO SLACONFIG (SLA_ID, SLA_Name, [Date], [Time], Description, SeverityID, Hours)
VALUES (@SLA_ID, @SLA_Name, @Date, @Time, @Description, @SeverityID, @Hours)
GO
-- Removes a severity's rows from every SLA.
CREATE PROCEDURE dbo.Delete_SLAConfig_by_sevrity
    @SeverityID int
AS
DELETE FROM SLACONFIG WHERE SeverityID = @SeverityID
GO
CREATE PROCEDURE dbo.Get_Severites
    @Severity_ID numeric(18,0)
AS
SELECT Severity_ID, Severity_Name, ColourID, Colour, Time_Length, Notes FROM SEVERITIES WHERE Severity_ID = @Severity_ID
GO
-- Adds a severity in colour 1 (red), as Admin Options shows a new one, and returns its Severity_ID.
CREATE PROCEDURE dbo.InsertSeverity
    @Severity_Name varchar(50)
AS
INSERT INTO SEVERITIES (Severity_Name, ColourID) VALUES (@Severity_Name, 1)
SELECT CAST(SCOPE_IDENTITY() AS int) AS Severity_ID
GO
CREATE PROCEDURE dbo.Get_Issues_by_IssueID
    @IssueID int
AS
SELECT IssueID, IssueGroupID AS issueGroupID, IssueName AS issueName FROM Issues WHERE IssueID = @IssueID
GO
-- Adds an issue and returns its IssueID.
CREATE PROCEDURE dbo.InsertIssue
    @IssueGroupID int,
    @IssueName varchar(100)
AS
INSERT INTO Issues (IssueGroupID, IssueName) VALUES (@IssueGroupID, @IssueName)
SELECT CAST(SCOPE_IDENTITY() AS int) AS IssueID
GO
CREATE PROCEDURE dbo.Get_ProdGroups
AS
SELECT ProdGroupID, ProdGroupName, Notes FROM ProdGroups ORDER BY ProdGroupID
GO
CREATE PROCEDURE dbo.Get_ProdDetails
AS
SELECT ProdDetailID, ProdGroupID, ProdDetailName, Notes FROM ProdDetails ORDER BY ProdDetailID
GO
CREATE PROCEDURE dbo.Get_ProdDetails_by_ProdDetailID
    @ProdDetailID int
AS
SELECT ProdDetailID, ProdGroupID, ProdDetailName, Notes FROM ProdDetails WHERE ProdDetailID = @ProdDetailID
GO
-- Adds a product detail and returns its ProdDetailID.
CREATE PROCEDURE dbo.InsertProdDetails
    @ProdGroupID int,
    @ProdDetailName varchar(50),
    @Notes varchar(500)
AS
INSERT INTO ProdDetails (ProdGroupID, ProdDetailName, Notes) VALUES (@ProdGroupID, @ProdDetailName, @Notes)
SELECT CAST(SCOPE_IDENTITY() AS int) AS ProdDetailID
GO
-- Customers data: the procedures of the customer adapters (DSCustomer, DSCustomers, DSCustomFields).
-- The contacts of a customer.
CREATE PROCEDURE dbo.Get_Contacts_by_CustomerID
    @CustomerID int
AS
SELECT ContactID, ContactName, CustId, Phone, Mobile, Notes, WorkNo, Email
FROM Contacts
WHERE CustId = @CustomerID
ORDER BY ContactID
GO
-- Adds a contact to a customer and returns its ContactID.
CREATE PROCEDURE dbo.AddNewContact
    @ContactName nvarchar(max),
    @CustId int,
    @Phone nvarchar(max),
    @Mobile nvarchar(max),
    @Email nvarchar(max)
AS
INSERT INTO Contacts (ContactName, CustId, Phone, Mobile, Email) VALUES (@ContactName, @CustId, @Phone, @Mobile, @Email)
SELECT CAST(SCOPE_IDENTITY() AS int) AS ContactID
GO
-- The products of a customer, with their product groups.
CREATE PROCEDURE dbo.Get_Products_by_CustID
    @CustID int
AS
SELECT cp.ProductID, cp.CustID, cp.Notes, pd.ProdDetailName, pg.ProdGroupName, pg.ProdGroupID
FROM CustProducts cp
    INNER JOIN ProdDetails pd ON pd.ProdDetailID = cp.ProductID
    LEFT JOIN ProdGroups pg ON pg.ProdGroupID = pd.ProdGroupID
WHERE cp.CustID = @CustID
ORDER BY cp.CustProdID
GO
-- The products of a customer in one product group.
CREATE PROCEDURE dbo.Get_Products_by_CustId_ProdGroup
    @CustID int,
    @ProdGroupID int
AS
SELECT cp.ProductID, cp.CustID, pd.ProdDetailName, pg.ProdGroupName, cp.Notes, pg.ProdGroupID, cp.CustProdID
FROM CustProducts cp
    INNER JOIN ProdDetails pd ON pd.ProdDetailID = cp.ProductID
    INNER JOIN ProdGroups pg ON pg.ProdGroupID = pd.ProdGroupID
WHERE cp.CustID = @CustID AND pd.ProdGroupID = @ProdGroupID
ORDER BY cp.CustProdID
GO
-- Adds a value to a custom field's drop-down list.
CREATE PROCEDURE dbo.NewDropDownValue
    @DropDown_ID numeric(18,0),
    @Text varchar(50),
    @Value varchar(50)
AS
INSERT INTO DropDownValues (DropDown_ID, Text, Value) VALUES (@DropDown_ID, @Text, @Value)
GO
-- The rows the program needs to start: the administrator (log on as Administrator, password admin)
-- and his group, the statuses, severities, SLA 1 with its hours, the defaults that new customers and
-- calls refer to (customer group 1, issue group 1 and issue 1), e-mail settings row 1, licence row 1
-- with empty keys (Lite) and the report catalogue.
INSERT INTO Groups (Group_Name) VALUES ('Administrators')
INSERT INTO Users (User_Name, Password, Email, Group_ID, Connected, ShowStart, Registered, ShowFeedback)
VALUES ('Administrator', 'admin', '', 1, 0, 1, 0, 0)
INSERT INTO Status (StatusName) VALUES ('Closed')
INSERT INTO Status (StatusName) VALUES ('Open')
INSERT INTO SEVERITIES (Severity_Name, ColourID) VALUES ('Low', 3)
INSERT INTO SEVERITIES (Severity_Name, ColourID) VALUES ('Medium', 5)
INSERT INTO SEVERITIES (Severity_Name, ColourID) VALUES ('High', 1)
INSERT INTO SLACONFIG (SLA_ID, SLA_Name, [Date], [Time], Description, SeverityID, Hours)
VALUES (1, 'Standard', GETDATE(), GETDATE(), 'Standard service level', 1, 40)
-- The rows of one SLA share its name, description, date and time (the SLA lists select them DISTINCT).
INSERT INTO SLACONFIG (SLA_ID, SLA_Name, [Date], [Time], Description, SeverityID, Hours)
SELECT SLA_ID, SLA_Name, [Date], [Time], Description, 2, 16 FROM SLACONFIG WHERE SLA_ID = 1 AND SeverityID = 1
INSERT INTO SLACONFIG (SLA_ID, SLA_Name, [Date], [Time], Description, SeverityID, Hours)
SELECT SLA_ID, SLA_Name, [Date], [Time], Description, 3, 4 FROM SLACONFIG WHERE SLA_ID = 1 AND SeverityID = 1
INSERT INTO CustGroups (GroupName) VALUES ('General')
-- The custom fields of the customer and call screens, off until the administrator names and enables them;
-- each field's drop-down list is its own (DropDown_ID = Field_ID).
INSERT INTO CustomFields (FormName, FieldNumber, Text, Type, DataField, Enabled) VALUES
('ContCustomer', 1, 'Custom 1', 0, 'Custom1', 0),
('ContCustomer', 2, 'Custom 2', 0, 'Custom2', 0),
('ContCustomer', 3, 'Custom 3', 0, 'Custom3', 0),
('ContCustomer', 4, 'Custom 4', 0, 'Custom4', 0),
('ContCustomer', 5, 'Custom 5', 0, 'Custom5', 0),
('ContCustomer', 6, 'Custom 6', 0, 'Custom6', 0),
('ContCustomer', 7, 'Custom 7', 0, 'Custom7', 0),
('ContCustomer', 8, 'Custom 8', 0, 'Custom8', 0),
('ContCustomer', 9, 'Custom 9', 0, 'Custom9', 0),
('ContCustomer', 10, 'Custom 10', 0, 'Custom10', 0),
('ContCustomer', 11, 'Custom 11', 0, 'Custom11', 0),
('ContCustomer', 12, 'Custom 12', 0, 'Custom12', 0),
('ContCustomer', 13, 'Custom 13', 0, 'Custom13', 0),
('ContCustomer', 14, 'Custom 14', 0, 'Custom14', 0),
('ContCustomer', 15, 'Custom 15', 0, 'Custom15', 0),
('ContCustomer', 16, 'Custom 16', 0, 'Custom16', 0),
('ContCustomer', 17, 'Custom 17', 0, 'Custom17', 0),
('ContCustomer', 18, 'Custom 18', 0, 'Custom18', 0),
('ContCustomer', 19, 'Custom 19', 0, 'Custom19', 0),
('ContCustomer', 20, 'Custom 20', 0, 'Custom20', 0),
('ContCall', 1, 'Custom 1', 0, 'Custom1', 0),
('ContCall', 2, 'Custom 2', 0, 'Custom2', 0),
('ContCall', 3, 'Custom 3', 0, 'Custom3', 0),
('ContCall', 4, 'Custom 4', 0, 'Custom4', 0),
('ContCall', 5, 'Custom 5', 0, 'Custom5', 0),
('ContCall', 6, 'Custom 6', 0, 'Custom6', 0)
UPDATE CustomFields SET DropDown_ID = Field_ID
INSERT INTO IssueGroups (IssueGroupName) VALUES ('General')
INSERT INTO Issues (IssueGroupID, IssueName) VALUES (1, 'General')
INSERT INTO EmailSettings (ID, UseEmail, Port, UseCred) VALUES (1, 0, '25', 0)
INSERT INTO licencekey (TableIndex, BaseKey, LicenceKey) VALUES (1, '', '')
INSERT INTO Reports (ReportName, ReportDesc, ReportRealName)
VALUES ('Call Summary', 'Calls with their status, severity, analyst and group', 'rptCallSum.rpt')
INSERT INTO Reports (ReportName, ReportDesc, ReportRealName)
VALUES ('Calls by Logging Analyst', 'Calls grouped by the analyst who logged them', 'rptCallLoggedUsers.rpt')
INSERT INTO Reports (ReportName, ReportDesc, ReportRealName)
VALUES ('Calls by Logging Group', 'Calls grouped by the group that logged them', 'rptCallLoggedGroups.rpt')
INSERT INTO Reports (ReportName, ReportDesc, ReportRealName)
VALUES ('Calls by Assigned Analyst', 'Calls grouped by the analyst they are assigned to', 'rptCallAssignedUsers.rpt')
INSERT INTO Reports (ReportName, ReportDesc, ReportRealName)
VALUES ('Calls by Assigned Group', 'Calls grouped by the group they are assigned to', 'rptCallAssignedGroups.rpt')
INSERT INTO Reports (ReportName, ReportDesc, ReportRealName)
VALUES ('Calls by Issue Group', 'Calls grouped by issue group', 'rptCallIssueGroups.rpt')
INSERT INTO Reports (ReportName, ReportDesc, ReportRealName)
VALUES ('Calls by Issue', 'Calls grouped by issue', 'rptCallIssueDetails.rpt')
INSERT INTO Reports (ReportName, ReportDesc, ReportRealName)
VALUES ('Closed Calls', 'Closed calls with their closure date, analyst, group and notes', 'rptClosure.rpt')
INSERT INTO Reports (ReportName, ReportDesc, ReportRealName)
VALUES ('Customer Summary', 'Customers with their SLA and group', 'rptCustSum.rpt')
GO
