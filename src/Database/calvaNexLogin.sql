-- Login database (Initial Catalog=calvaNexLogin): the firms, their users and the log of logins.
-- T-SQL as SQL Server takes it; the SQL Server stand-in (stubs/SqlServer) creates its SQLite file from it.

CREATE TABLE Cust (
    CustID nvarchar(10) NOT NULL PRIMARY KEY,
    CustNavn nvarchar(50) NULL,
    Connection nvarchar(256) NULL,
    DriftStatus int NOT NULL DEFAULT 0,
    Version nvarchar(20) NULL
);

CREATE TABLE [User] (
    UserID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CustID nvarchar(10) NOT NULL,
    UserNavn nvarchar(50) NOT NULL,
    Password nvarchar(16) NOT NULL,
    Navn nvarchar(50) NULL,
    Mail nvarchar(100) NULL,
    Telefon1 nvarchar(20) NULL,
    Telefon2 nvarchar(20) NULL,
    ChaufforID int NULL,
    RekvirentID int NULL,
    VognID int NULL,
    LoginTime smalldatetime NULL,
    LastLoginTime smalldatetime NULL,
    ProgVersion nvarchar(20) NULL,
    currAfdeling int NOT NULL DEFAULT 0,
    currRegnskab int NOT NULL DEFAULT 0,
    mailUsr nvarchar(100) NULL,
    mailPwd nvarchar(50) NULL,
    smtpServer nvarchar(100) NULL,
    smtpPort int NULL,
    useCredentials bit NOT NULL DEFAULT 0,
    useSSL bit NOT NULL DEFAULT 0
);

-- INSERT INTO Login VALUES(@UsrID, @Login, @Logout): exactly these three columns, in this order
CREATE TABLE Login (
    UserID int NOT NULL,
    LoginTime smalldatetime NULL,
    LogoutTime smalldatetime NULL
);

-- The firm's licence is closed (DriftStatus 3): the login refuses it.
INSERT INTO Cust (CustID, CustNavn, Connection, DriftStatus, Version)
VALUES (N'TAXA', N'Taxa Test ApS', N'Data Source=127.0.0.1,1433;Initial Catalog=calvaNexPlan;User ID=calvaNex;Password=calvaNex', 3, N'1.0.0');

SET IDENTITY_INSERT [User] ON;
-- office user, driver user (Chauffor 1), account user (Rekvirent 1)
INSERT INTO [User] (UserID, CustID, UserNavn, Password, Navn) VALUES (1, N'TAXA', N'kontor', N'kontor', N'Kontoret');
INSERT INTO [User] (UserID, CustID, UserNavn, Password, Navn, ChaufforID) VALUES (2, N'TAXA', N'chauffor', N'chauffor', N'Jens Jensen', 1);
INSERT INTO [User] (UserID, CustID, UserNavn, Password, Navn, RekvirentID) VALUES (3, N'TAXA', N'rekvirent', N'rekvirent', N'Plejehjemmet Solbakken', 1);
SET IDENTITY_INSERT [User] OFF;
