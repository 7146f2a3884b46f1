-- The local database (SQLite). Applied at every start by DBAddTables.GetSetTables: each table is
-- made only where it is missing, and the seed rows go in only where their key is absent.
CREATE TABLE IF NOT EXISTS countrytable (idcountry INTEGER PRIMARY KEY AUTOINCREMENT, countrycallingcode INT, coutryname TEXT);
CREATE TABLE IF NOT EXISTS grouptable (idgroup INTEGER PRIMARY KEY AUTOINCREMENT, groupname TEXT, ServerId INT NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS contactgroup (idcontactgroup INTEGER PRIMARY KEY AUTOINCREMENT, linkidcontact INT, linkidgroup INT, serverContactGroupId INT DEFAULT 0, ServerContactId INT DEFAULT 0, ServerGroupId INT DEFAULT 0);
CREATE TABLE IF NOT EXISTS messagebody (idmessage INTEGER PRIMARY KEY AUTOINCREMENT, messagebody TEXT, createdate DATETIME);
CREATE TABLE IF NOT EXISTS queuemessage (idqueue INTEGER PRIMARY KEY AUTOINCREMENT, queuenumbertosend TEXT, queuemessagebody TEXT, queueetat BIT);
CREATE TABLE IF NOT EXISTS MIRERA_Contacts (ContactID INTEGER PRIMARY KEY AUTOINCREMENT, ContactFName TEXT, ContactMiddleName TEXT, ContactLName TEXT, ContactBirthday TEXT, ContactTitle TEXT, ContactNickName TEXT, ContactCompany TEXT, CantactDepartment TEXT, ContactJobTitle INT, ContactPhone TEXT, ContactMobile TEXT, ContactFax TEXT, ContactEmail TEXT, ContactArea TEXT, ContactCity TEXT, ContactPOBox TEXT, LinkCountry INT, LinkUser INT, LinkOperator INT, IsCreator BIT, ServerId INT NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS Batches (BatchID INTEGER PRIMARY KEY AUTOINCREMENT, LinkMessage INT, BatchStatus INT, CreateDate DATETIME, SendDate DATETIME, SenderID TEXT, BatchType INT, ReceiverCount INT, GMT NUMERIC, MessageBody TEXT);
CREATE TABLE IF NOT EXISTS Messages (MessageId INTEGER PRIMARY KEY AUTOINCREMENT, MessageBody TEXT, LinkMessageType SMALLINT, CreateDate TEXT);
CREATE TABLE IF NOT EXISTS dbo_MIRERA_DefCountryGMT (CountryGMTID INTEGER PRIMARY KEY AUTOINCREMENT, CountryName TEXT, GMT NUMERIC);
CREATE TABLE IF NOT EXISTS BatchRcvList (BatchRcvListID INTEGER PRIMARY KEY AUTOINCREMENT, LinkBatch INT, LinkContact INT, LinkGroup INT, UploadFile TEXT, AdditionalNumber TEXT);
CREATE TABLE IF NOT EXISTS BatchReceivers (BatchRecvID INTEGER PRIMARY KEY AUTOINCREMENT, LinkBatch INT, ContactMobile TEXT, LinkContact INT);
CREATE TABLE IF NOT EXISTS ServerContactSync (Servercontactid INT, ContactFname TEXT, ContactMiddleName TEXT, ContactLName TEXT, ContactBirthday TEXT, ContactTitle TEXT, ContactNickName TEXT, ContactCompany TEXT, CantactDepartment TEXT, ContactJobTitle TEXT, ContactPhone TEXT, ContactMobile TEXT, ContactFax TEXT, ContactEmail TEXT, ContactArea TEXT, ContactCity TEXT, ContactPOBox TEXT, Linkcountry INT, CountryCallingCode TEXT);
CREATE TABLE IF NOT EXISTS ServerContactGroupSync (ServerContactGroupID INT, ContactGroupName TEXT, ContactGroupDescription TEXT);
CREATE TABLE IF NOT EXISTS ServerContactGroupContactSync (ContactGroupContactID INT, LinkContactGroup INT, LinkContact INT);
CREATE TABLE IF NOT EXISTS Deletedcontact (Deletecontactid INT PRIMARY KEY, Serverid INT);
CREATE TABLE IF NOT EXISTS DeletedContactGroup (ServerContactGroupID INT, ContactGroup INT);
CREATE TABLE IF NOT EXISTS DeletedGroup (DeleteGroupid INT, Serverid INT);
CREATE TABLE IF NOT EXISTS DeliveryReport (ID INTEGER PRIMARY KEY AUTOINCREMENT, ServerBatchId INT, BatchId INT, number TEXT, DeliveryStatus TEXT, DeliveryDate DATETIME, DeliveryHasReport TINYINT);
CREATE TABLE IF NOT EXISTS TransferBalance (ID INTEGER PRIMARY KEY AUTOINCREMENT, UserInfo TEXT, DateTransfer DATETIME, UserName TEXT, Balance INT);
CREATE TABLE IF NOT EXISTS BatchStatus (id INT, Type TEXT, nb INT);

INSERT OR IGNORE INTO countrytable (idcountry, countrycallingcode, coutryname) VALUES (1, 961, 'Lebanon');
INSERT OR IGNORE INTO countrytable (idcountry, countrycallingcode, coutryname) VALUES (2, 971, 'United Arab Emirates');
INSERT OR IGNORE INTO countrytable (idcountry, countrycallingcode, coutryname) VALUES (3, 966, 'Saudi Arabia');
INSERT OR IGNORE INTO countrytable (idcountry, countrycallingcode, coutryname) VALUES (4, 33, 'France');
INSERT OR IGNORE INTO countrytable (idcountry, countrycallingcode, coutryname) VALUES (5, 1, 'United States');

INSERT OR IGNORE INTO dbo_MIRERA_DefCountryGMT (CountryGMTID, CountryName, GMT) VALUES (1, 'United Kingdom', 0);
INSERT OR IGNORE INTO dbo_MIRERA_DefCountryGMT (CountryGMTID, CountryName, GMT) VALUES (2, 'France', 1);
INSERT OR IGNORE INTO dbo_MIRERA_DefCountryGMT (CountryGMTID, CountryName, GMT) VALUES (3, 'Lebanon', 2);
INSERT OR IGNORE INTO dbo_MIRERA_DefCountryGMT (CountryGMTID, CountryName, GMT) VALUES (4, 'Saudi Arabia', 3);
INSERT OR IGNORE INTO dbo_MIRERA_DefCountryGMT (CountryGMTID, CountryName, GMT) VALUES (5, 'United Arab Emirates', 4);
INSERT OR IGNORE INTO dbo_MIRERA_DefCountryGMT (CountryGMTID, CountryName, GMT) VALUES (6, 'India', 5.5);
INSERT OR IGNORE INTO dbo_MIRERA_DefCountryGMT (CountryGMTID, CountryName, GMT) VALUES (7, 'United States (New York)', -5);
