-- Tables of the database CyrofenWarehouseSuite that the program reads and writes.
CREATE TABLE dbo.xContact (
    ContactID uniqueidentifier NOT NULL PRIMARY KEY,
    CompanyID uniqueidentifier NOT NULL,
    DepartmentID uniqueidentifier NULL,
    PositionID uniqueidentifier NULL,
    ContactCode varchar(50) NOT NULL,
    SalutationID uniqueidentifier NULL,
    ContactFirstName varchar(50) NOT NULL,
    ContactInitials varchar(10) NOT NULL,
    ContactLastName varchar(50) NOT NULL,
    ContactPhone varchar(50) NOT NULL,
    ContactMobile varchar(50) NOT NULL,
    ContactFax varchar(50) NOT NULL,
    ContactEmail varchar(100) NOT NULL,
    ContactNote varchar(500) NOT NULL,
    ContactPicture varbinary(max) NULL,
    AddressID uniqueidentifier NULL,
    ContactIsActive bit NOT NULL
);

CREATE TABLE dbo.appMainMenu (
    MainMenuID uniqueidentifier NOT NULL PRIMARY KEY,
    MainMenuKey nvarchar(50) NOT NULL,
    MainMenuDescription nvarchar(50) NOT NULL,
    MainMenuGroup int NOT NULL,
    MainMenuLevel int NOT NULL,
    MainMenuOrder int NOT NULL,
    MainMenuPicture image NULL,
    MainMenuIsActive bit NOT NULL
);

CREATE TABLE dbo.tTransactionType (
    TransactionTypeID uniqueidentifier NOT NULL PRIMARY KEY,
    TransactionTypeDescription nvarchar(50) NOT NULL
);

CREATE TABLE dbo.tTransactions (
    TransactionID uniqueidentifier NOT NULL PRIMARY KEY,
    TransactionDateTime datetime NOT NULL,
    TransactionTypeID uniqueidentifier NOT NULL REFERENCES tTransactionType (TransactionTypeID),
    TransactionIsActive bit NOT NULL,
    TransactionCreatedDate datetime NOT NULL,
    TransactionComment nvarchar(50) NOT NULL,
    TransactionIsImported bit NOT NULL,
    ContactID uniqueidentifier NOT NULL REFERENCES xContact (ContactID),
    AbsentTypeID uniqueidentifier NULL,
    TransactionsIsSent bit NOT NULL
);

CREATE TABLE dbo.tErrorLog (
    ErrorLogID uniqueidentifier NOT NULL PRIMARY KEY,
    TransactionID uniqueidentifier NOT NULL REFERENCES tTransactions (TransactionID),
    ErrorLogDescription nvarchar(500) NOT NULL,
    ErrorLogIsActive bit NOT NULL
);

CREATE TABLE dbo.tMessage (
    MessageID uniqueidentifier NOT NULL PRIMARY KEY,
    MessageDescription nvarchar(500) NOT NULL,
    ContactID uniqueidentifier NULL REFERENCES xContact (ContactID),
    MessageDateStart datetime NOT NULL,
    MessageDateEnd datetime NOT NULL,
    MessageIsActive bit NOT NULL
);

CREATE TABLE dbo.xUsers (
    UserID uniqueidentifier NOT NULL PRIMARY KEY,
    UserName nvarchar(50) NOT NULL,
    UserPassword nvarchar(50) NOT NULL,
    PrivilegeID uniqueidentifier NOT NULL,
    UserIsActive bit NOT NULL
);
