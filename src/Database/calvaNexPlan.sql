-- Plan database of a firm (Initial Catalog=calvaNexPlan): customers, accounts, drivers, cars, shifts and the plans.
-- T-SQL as SQL Server takes it; the SQL Server stand-in (stubs/SqlServer) creates its SQLite file from it.
-- One CREATE TABLE per table; the seed rows follow the tables.

-- ---------- lookups ----------

CREATE TABLE Status (
    StatusID int NOT NULL PRIMARY KEY,
    Status nvarchar(16) NULL
);

CREATE TABLE PrisKode (
    PrisKodeID int NOT NULL PRIMARY KEY,
    PrisKode nvarchar(50) NULL
);

CREATE TABLE chPrisType (
    chPrisTypeID int NOT NULL PRIMARY KEY,
    chPrisType nvarchar(32) NULL
);

CREATE TABLE KontantType (
    KontantTypeID int NOT NULL PRIMARY KEY,
    KontantType nvarchar(32) NULL
);

CREATE TABLE chAfregningType (
    chAfregningTypeID int NOT NULL PRIMARY KEY,
    chAfregningType nvarchar(32) NULL
);

CREATE TABLE chAfregningGruppe (
    chAfregningGruppeID int NOT NULL PRIMARY KEY,
    chAfregningGruppe nvarchar(32) NULL
);

CREATE TABLE chAndetType (
    chAndetTypeID int NOT NULL PRIMARY KEY,
    chAndetType nvarchar(32) NULL
);

CREATE TABLE Ugedag (
    UgedagID int NOT NULL PRIMARY KEY,
    Ugedag nvarchar(10) NULL
);

CREATE TABLE KoreUgerTekst (
    ID int NOT NULL PRIMARY KEY,
    Tekst nvarchar(32) NULL
);

CREATE TABLE KundeType (
    KundeTypeID int NOT NULL PRIMARY KEY,
    KundeType nvarchar(32) NULL,
    KundeTypeKode nvarchar(8) NULL
);

CREATE TABLE Opdeling (
    OpdelingID int NOT NULL PRIMARY KEY,
    Opdeling nvarchar(20) NULL
);

CREATE TABLE Kommuner (
    KommuneNr nvarchar(3) NOT NULL PRIMARY KEY,
    KommuneNavn nvarchar(36) NULL
);

CREATE TABLE PostNr (
    PostNr nvarchar(4) NOT NULL PRIMARY KEY,
    ByNavn nvarchar(255) NULL
);

CREATE TABLE VognTyper (
    VognTypeID int NOT NULL PRIMARY KEY,
    Vogntype nvarchar(50) NULL
);

CREATE TABLE VagtTyper (
    VagtTypeID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    VagtTypeTekst nvarchar(50) NULL,
    LonTimer decimal(4,2) NULL
);

CREATE TABLE Gods (
    GodsID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    GodsNavn nvarchar(50) NULL
);

CREATE TABLE SatsTyper (
    SatsTypeID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Satstype nvarchar(64) NULL,
    SatsTypeGruppe nvarchar(1) NULL
);

CREATE TABLE Satser (
    SatsID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    SatsType int NULL,
    Fra smalldatetime NULL,
    Til smalldatetime NULL,
    Sats decimal(10,2) NULL
);

CREATE TABLE chKilometerSatser (
    chKilometerSatsID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    chAfregningGruppe int NULL,
    SatsType int NULL
);

-- ---------- firm and settings ----------

CREATE TABLE Settings (
    DageFrem smallint NULL,
    AutoUpdate bit NULL,
    GemMaaneder int NULL,
    AutoLock bit NULL,
    AutoLockDays int NULL,
    MasterOverWritePlan bit NULL
);

CREATE TABLE Firma (
    FirmaID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    FirmaNavn nvarchar(50) NULL,
    FirmaAdresse1 nvarchar(50) NULL,
    FirmaAdresse2 nvarchar(50) NULL,
    FirmaPostNr nvarchar(4) NULL,
    FirmaTelefon1 nvarchar(20) NULL,
    FirmaTelefon2 nvarchar(20) NULL,
    FirmaFax nvarchar(20) NULL,
    FirmaMail1 nvarchar(100) NULL,
    FirmaMail2 nvarchar(100) NULL,
    FirmaWWW nvarchar(100) NULL,
    FirmaSEnr nvarchar(20) NULL,
    FirmaFInummer nvarchar(20) NULL,
    FirmaBankNavn nvarchar(50) NULL,
    FirmaBankRegnr nvarchar(10) NULL,
    FirmaBankKontonr nvarchar(20) NULL,
    FirmaGiroKonto nvarchar(20) NULL
);

CREATE TABLE FeriePlan (
    ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    StartDato smalldatetime NULL,
    SlutDato smalldatetime NULL
);

CREATE TABLE Overenskomst (
    OverenskomstID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    StartDato smalldatetime NULL,
    SlutDato smalldatetime NULL,
    Provision decimal(5,2) NULL,
    UgeTimer decimal(4,2) NULL,
    Ugevagter int NULL,
    GarantiLon decimal(10,2) NULL,
    GarantiReduktion decimal(10,2) NULL,
    FerieDagLon decimal(10,2) NULL,
    BonusGrense decimal(10,2) NULL,
    BonusProvision decimal(5,2) NULL,
    BonusReduktion decimal(10,2) NULL
);

-- ---------- accounts, customers, drivers, cars, shifts ----------

CREATE TABLE Rekvirent (
    RekvirentID bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    RekvirentNavn nvarchar(50) NULL,
    RekvirentAdresse1 nvarchar(50) NULL,
    RekvirentAdresse2 nvarchar(50) NULL,
    RekvirentAdresse3 nvarchar(50) NULL,
    RekvirentPostNr nvarchar(4) NULL,
    RekvirentMail nvarchar(100) NULL,
    RekvirentTelefon1 nvarchar(20) NULL,
    RekvirentTelefon2 nvarchar(20) NULL,
    EANNummer nvarchar(13) NULL,
    SagsBehandler nvarchar(50) NULL,
    Priskode int NULL,
    SatsType int NULL,
    SamkorselKode nvarchar(3) NULL,
    Aktiv bit NULL,
    AfregningLaast bit NULL,
    FakturaBilag bit NULL,
    BilagSortering int NULL,
    FeriePlan bit NULL,
    chAfregningType int NULL,
    chKorselAfregningNiveau int NULL,
    chTimeAfregningType int NULL
);

CREATE TABLE Kunder (
    KundeID bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    KundeNummer nvarchar(6) NULL,
    KundeNavn nvarchar(50) NULL,
    KundeAdresse1 nvarchar(50) NULL,
    KundeAdresse2 nvarchar(50) NULL,
    KundePostNr char(4) NULL,
    KundeTelefon1 nvarchar(11) NULL,
    KundeTelefon2 nvarchar(11) NULL,
    KundeTelefon3 nvarchar(11) NULL,
    KundeTelefon4 nvarchar(11) NULL,
    TelefonLabel1 nvarchar(20) NULL,
    TelefonLabel2 nvarchar(20) NULL,
    TelefonLabel3 nvarchar(20) NULL,
    TelefonLabel4 nvarchar(20) NULL,
    RekvirentIdent bigint NULL,
    Sagsbehandler nvarchar(6) NULL,
    Aktiv bit NULL,
    Bemarkning nvarchar(2048) NULL,
    AfhAdresse nvarchar(100) NULL,
    AflAdresse nvarchar(100) NULL,
    KommuneNr nvarchar(3) NULL,
    Bagage nvarchar(24) NULL,
    FodselsDag smalldatetime NULL,
    Opdeling int NULL,
    KundeType int NULL,
    StartDato smalldatetime NULL,
    SlutDato smalldatetime NULL
);

-- the goods and aids a customer brings; a Gods row in use cannot be deleted
CREATE TABLE PassagerGods (
    PassGodsIdent int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    KundeIdent bigint NOT NULL,
    GodsIdent int NOT NULL REFERENCES Gods (GodsID)
);

CREATE TABLE Chauffor (
    ChaufforID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    TimeStamp timestamp NOT NULL,
    ChaufforNavn nvarchar(50) NULL,
    Aktiv bit NULL,
    Priskode int NULL,
    KmSatsType int NULL,
    Provision int NULL,
    KmProvision bit NULL,
    KorselTimeSatsType int NULL,
    VarkstedTimeSatsType int NULL,
    AndetTimeSatsType int NULL,
    FastKilometerAfregning bit NULL,
    FastKilometerSats int NULL,
    FastTimeAfregning bit NULL,
    FastTimeSats int NULL,
    RekvirentAfregning bit NULL,
    Aflonning int NULL,
    UgeVagter int NULL,
    UgeTimer decimal(4,2) NULL,
    BeregnLon bit NULL,
    HideOmsatning bit NULL
);

CREATE TABLE ChaufforKorselTimeSatser (
    ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ChaufforID int NULL,
    SatsType int NULL
);

CREATE TABLE Vogne (
    VognID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Vogn nvarchar(50) NULL,
    VognType int NOT NULL DEFAULT 1,
    Aktiv bit NULL,
    Skrottet smalldatetime NULL,
    TelefonID nvarchar(256) NULL
);

-- master shifts have VagtDato NULL; a dated shift points at its master through MasterID
CREATE TABLE VagtPlan (
    VagtID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    MasterID int NULL,
    MasterVagtID int NULL,
    VognID int NULL,
    ChaufforID int NULL,
    VagtTekst nvarchar(16) NULL,
    StartTid nvarchar(5) NULL,
    VagtDato smalldatetime NULL,
    AjourDato smalldatetime NULL
);

-- ---------- the plans: trips (KorePlan) and their passengers (KorePlanPassager); Dato NULL = weekly master ----------

CREATE TABLE KorePlan (
    KoreTurID bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    TimeStamp timestamp NOT NULL,
    Dato smalldatetime NULL,
    NU int NULL,
    KorselIdent bigint NULL,
    MasterKoreTurIdent bigint NULL,
    AutoType int NULL,
    AutoDato smalldatetime NULL,
    AfgangTid char(5) NULL,
    AnkomstTid char(5) NULL,
    AfgangSted nvarchar(50) NULL,
    AnkomstSted nvarchar(50) NULL,
    Bemarkning nvarchar(256) NULL,
    Status int NULL,
    Pris decimal(10,2) NULL,
    PrisKode smallint NULL,
    FakturaSats int NULL,
    Distance decimal(18,0) NULL,
    RekvirentIdent bigint NULL,
    ManualChanged bit NOT NULL DEFAULT 0,
    VognNummer nvarchar(20) NULL,
    KoreUger int NOT NULL DEFAULT 1,
    Vogn int NULL,
    Chauffor int NULL,
    Vagt bigint NULL,
    ChaufforPrisKode int NULL,
    ChaufforSats int NULL,
    ChaufforFastPris decimal(10,2) NULL,
    chDistance decimal(10,2) NULL,
    chPris decimal(10,2) NULL,
    chPrisType int NULL,
    chFlex decimal(10,2) NULL,
    chFlexBrugerBetaling decimal(10,2) NULL,
    chStartTid char(5) NULL,
    chSlutTid char(5) NULL,
    chTidType int NULL,
    BeregnetTid decimal(10,2) NULL,
    chAndetStartTid char(5) NULL,
    chAndetSlutTid char(5) NULL,
    chAfregning decimal(10,2) NULL,
    Omsatning decimal(10,2) NULL,
    FakturaSatsBelob decimal(10,2) NULL,
    KoreturStartGPS nvarchar(100) NULL,
    KoreturStartTid datetime NULL,
    KoreturSlutGPS nvarchar(100) NULL,
    KoreturSlutTid datetime NULL
);

CREATE TABLE KorePlanPassager (
    PassagerID bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    TimeStamp timestamp NOT NULL,
    KoreTurIdent bigint NOT NULL,
    KorselIdent bigint NULL,
    MasterPassagerIdent bigint NULL,
    Dato smalldatetime NULL,
    AutoType int NULL,
    AutoDato smalldatetime NULL,
    KoreUger int NULL,
    RekvirentIdent bigint NULL,
    KundeIdent bigint NULL,
    AntalPassagerer smallint NULL,
    Status int NULL,
    AfgangTid char(5) NULL,
    AnkomstTid char(5) NULL,
    Afgangsted nvarchar(50) NULL,
    AnkomstSted nvarchar(50) NULL,
    [Bemærkning] nvarchar(256) NULL,
    Distance decimal(18,0) NULL,
    Pris decimal(10,2) NULL,
    Gruppe bigint NULL,
    Bagage nvarchar(24) NULL,
    KundeNummer nvarchar(6) NULL,
    KundeNavn nvarchar(50) NULL,
    MasterStartDato smalldatetime NULL,
    MasterSlutDato smalldatetime NULL
);

CREATE VIEW viewKoreplan AS
SELECT KorePlan.KoreTurID, KorePlan.Dato, KorePlan.Vagt, KorePlan.AutoType, KorePlan.KoreUger, KorePlan.AfgangTid, KorePlan.AnkomstTid,
       KorePlan.AfgangSted, KorePlan.AnkomstSted, KorePlan.Pris, KorePlan.RekvirentIdent, Rekvirent.SamkorselKode
FROM KorePlan LEFT OUTER JOIN Rekvirent ON KorePlan.RekvirentIdent = Rekvirent.RekvirentID;

CREATE VIEW viewKoreplanPassager AS
SELECT KorePlanPassager.PassagerID, KorePlanPassager.KoreTurIdent, KorePlanPassager.Dato, KorePlanPassager.RekvirentIdent,
       KorePlanPassager.KundeIdent, KorePlanPassager.AntalPassagerer, KorePlanPassager.AfgangTid, KorePlanPassager.AnkomstTid,
       KorePlanPassager.Afgangsted, KorePlanPassager.AnkomstSted, KorePlanPassager.[Bemærkning], KorePlanPassager.Bagage,
       Kunder.KundeNavn, Rekvirent.RekvirentNavn, KorePlanPassager.KoreUger, KorePlanPassager.AutoType,
       KorePlanPassager.MasterStartDato, KorePlanPassager.MasterSlutDato, Kunder.StartDato, Kunder.SlutDato, Rekvirent.SamkorselKode
FROM KorePlanPassager LEFT OUTER JOIN Kunder ON KorePlanPassager.KundeIdent = Kunder.KundeID
     LEFT OUTER JOIN Rekvirent ON KorePlanPassager.RekvirentIdent = Rekvirent.RekvirentID;

-- ---------- seed rows ----------

INSERT INTO Status (StatusID, Status) VALUES (0, N'OK');
INSERT INTO Status (StatusID, Status) VALUES (1, N'Aflyst');
INSERT INTO Status (StatusID, Status) VALUES (2, N'Udeblevet');
INSERT INTO Status (StatusID, Status) VALUES (3, N'Forgæves');

INSERT INTO PrisKode (PrisKodeID, PrisKode) VALUES (0, N'Akkumuler passagerpriser');
INSERT INTO PrisKode (PrisKodeID, PrisKode) VALUES (1, N'Fast pris v/tur');
INSERT INTO PrisKode (PrisKodeID, PrisKode) VALUES (2, N'Aftalepris/km');
INSERT INTO PrisKode (PrisKodeID, PrisKode) VALUES (3, N'Fast pris/time');
INSERT INTO PrisKode (PrisKodeID, PrisKode) VALUES (4, N'Km-sats');
INSERT INTO PrisKode (PrisKodeID, PrisKode) VALUES (5, N'Time-sats');
INSERT INTO PrisKode (PrisKodeID, PrisKode) VALUES (6, N'Flex');

INSERT INTO chPrisType (chPrisTypeID, chPrisType) VALUES (1, N'Kontant');
INSERT INTO chPrisType (chPrisTypeID, chPrisType) VALUES (2, N'Kort');
INSERT INTO chPrisType (chPrisTypeID, chPrisType) VALUES (3, N'Konto');
INSERT INTO KontantType (KontantTypeID, KontantType) VALUES (1, N'Kontant');
INSERT INTO KontantType (KontantTypeID, KontantType) VALUES (2, N'Kort');
INSERT INTO KontantType (KontantTypeID, KontantType) VALUES (3, N'Konto');

INSERT INTO chAfregningType (chAfregningTypeID, chAfregningType) VALUES (0, N'Ingen');
INSERT INTO chAfregningType (chAfregningTypeID, chAfregningType) VALUES (1, N'Kilometer');
INSERT INTO chAfregningType (chAfregningTypeID, chAfregningType) VALUES (2, N'Time');
INSERT INTO chAfregningGruppe (chAfregningGruppeID, chAfregningGruppe) VALUES (1, N'Standard');
INSERT INTO chAndetType (chAndetTypeID, chAndetType) VALUES (1, N'Værksted');
INSERT INTO chAndetType (chAndetTypeID, chAndetType) VALUES (2, N'Andet');

-- 1 = Sunday, as Weekday(Dato, FirstDayOfWeek.Sunday) counts
INSERT INTO Ugedag (UgedagID, Ugedag) VALUES (1, N'Søndag');
INSERT INTO Ugedag (UgedagID, Ugedag) VALUES (2, N'Mandag');
INSERT INTO Ugedag (UgedagID, Ugedag) VALUES (3, N'Tirsdag');
INSERT INTO Ugedag (UgedagID, Ugedag) VALUES (4, N'Onsdag');
INSERT INTO Ugedag (UgedagID, Ugedag) VALUES (5, N'Torsdag');
INSERT INTO Ugedag (UgedagID, Ugedag) VALUES (6, N'Fredag');
INSERT INTO Ugedag (UgedagID, Ugedag) VALUES (7, N'Lørdag');

-- KoreUger: 1 every week, 2 even weeks, 3 odd weeks
INSERT INTO KoreUgerTekst (ID, Tekst) VALUES (1, N'Hver uge');
INSERT INTO KoreUgerTekst (ID, Tekst) VALUES (2, N'Lige uger');
INSERT INTO KoreUgerTekst (ID, Tekst) VALUES (3, N'Ulige uger');

INSERT INTO KundeType (KundeTypeID, KundeType, KundeTypeKode) VALUES (1, N'Privat', N'P');
INSERT INTO KundeType (KundeTypeID, KundeType, KundeTypeKode) VALUES (2, N'Institution', N'I');
INSERT INTO Opdeling (OpdelingID, Opdeling) VALUES (1, N'Dag');
INSERT INTO Opdeling (OpdelingID, Opdeling) VALUES (2, N'Skole');
INSERT INTO Kommuner (KommuneNr, KommuneNavn) VALUES (N'751', N'Aarhus');
INSERT INTO PostNr (PostNr, ByNavn) VALUES (N'8000', N'Aarhus C');
INSERT INTO PostNr (PostNr, ByNavn) VALUES (N'8200', N'Aarhus N');
INSERT INTO VognTyper (VognTypeID, Vogntype) VALUES (0, N'Standard');
INSERT INTO VognTyper (VognTypeID, Vogntype) VALUES (1, N'Personbil');
INSERT INTO VognTyper (VognTypeID, Vogntype) VALUES (2, N'Liftbil');

SET IDENTITY_INSERT VagtTyper ON;
INSERT INTO VagtTyper (VagtTypeID, VagtTypeTekst, LonTimer) VALUES (-300, N'Ferie', 7.4);
INSERT INTO VagtTyper (VagtTypeID, VagtTypeTekst, LonTimer) VALUES (-200, N'Fridag', 0);
INSERT INTO VagtTyper (VagtTypeID, VagtTypeTekst, LonTimer) VALUES (-100, N'Til rådighedsvagt', 0);
SET IDENTITY_INSERT VagtTyper OFF;

INSERT INTO Gods (GodsNavn) VALUES (N'Kørestol');
INSERT INTO Gods (GodsNavn) VALUES (N'Rollator');

INSERT INTO SatsTyper (Satstype, SatsTypeGruppe) VALUES (N'Kilometersats', N'F');
INSERT INTO SatsTyper (Satstype, SatsTypeGruppe) VALUES (N'Timesats', N'F');
INSERT INTO SatsTyper (Satstype, SatsTypeGruppe) VALUES (N'Provision', N'P');
INSERT INTO Satser (SatsType, Fra, Til, Sats) VALUES (1, '2020-01-01', NULL, 12.5);
INSERT INTO Satser (SatsType, Fra, Til, Sats) VALUES (2, '2020-01-01', NULL, 300);
INSERT INTO Satser (SatsType, Fra, Til, Sats) VALUES (3, '2020-01-01', NULL, 40);

-- the pay agreement valid from 2020 on (the driver window reads the one valid on its date)
INSERT INTO Overenskomst (StartDato, SlutDato, Provision, UgeTimer, Ugevagter, GarantiLon, GarantiReduktion, FerieDagLon, BonusGrense, BonusProvision, BonusReduktion)
VALUES ('2020-01-01', NULL, 40, 37, 5, 25000, 500, 1000, 20000, 50, 500);

INSERT INTO Settings (DageFrem, AutoUpdate, GemMaaneder, AutoLock, AutoLockDays, MasterOverWritePlan) VALUES (7, 0, 3, 0, 1, 0);

INSERT INTO Firma (FirmaNavn, FirmaAdresse1, FirmaPostNr, FirmaTelefon1, FirmaMail1)
VALUES (N'Taxa Test ApS', N'Banegårdspladsen 1', N'8000', N'12345678', N'kontor@taxa.example');

SET IDENTITY_INSERT Rekvirent ON;
INSERT INTO Rekvirent (RekvirentID, RekvirentNavn, RekvirentAdresse1, RekvirentAdresse2, RekvirentAdresse3, RekvirentPostNr, SagsBehandler,
                       EANNummer, Priskode, SatsType, SamkorselKode, Aktiv, FakturaBilag, BilagSortering, FeriePlan, AfregningLaast,
                       chAfregningType, chKorselAfregningNiveau, chTimeAfregningType)
VALUES (1, N'Plejehjemmet Solbakken', N'Solbakken 1', N'Att. kontoret', N'Solbakkevej 1', N'8200', N'Hanne Holm',
        N'5790000000001', 1, 1, N'SOL', 1, 1, 0, 0, 0, 0, 0, 0);
SET IDENTITY_INSERT Rekvirent OFF;

SET IDENTITY_INSERT Chauffor ON;
INSERT INTO Chauffor (ChaufforID, ChaufforNavn, Aktiv, Priskode, Provision, KmProvision, FastKilometerAfregning, FastTimeAfregning,
                      RekvirentAfregning, Aflonning, UgeVagter, UgeTimer, BeregnLon, HideOmsatning, FastTimeSats)
VALUES (1, N'Jens Jensen', 1, 0, 3, 0, 0, 0, 0, 1, 5, 37, 1, 0, 2);
SET IDENTITY_INSERT Chauffor OFF;

INSERT INTO Vogne (Vogn, VognType, Aktiv) VALUES (N'Vogn 1', 1, 1);
INSERT INTO Vogne (Vogn, VognType, Aktiv) VALUES (N'Vogn 2', 2, 1);

-- master shifts (VagtDato NULL), one per car
INSERT INTO VagtPlan (VognID, ChaufforID, VagtTekst, StartTid) VALUES (1, 1, N'Dag 1', N'07:00');
INSERT INTO VagtPlan (VognID, ChaufforID, VagtTekst, StartTid) VALUES (2, NULL, N'Dag 2', N'08:00');
