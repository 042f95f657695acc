-- Stand-in for the accounting program's company database of company 1 (Alfa s.r.o.), written for
-- ObdeBex: only the tables and columns that ObdeBex reads (invoices FA, accounting journal pUD,
-- address book AD, orders Obj, material receipt items PRpol), empty. T_Cis_PripRet rows of
-- company 1 point the imports here (Initial Catalog=Pohoda1).

CREATE TABLE dbo.FA (
    ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CisloZak nvarchar(50) NULL,
    Cislo nvarchar(50) NULL,
    VarSym nvarchar(50) NULL,
    SText nvarchar(250) NULL,
    Datum datetime NULL,
    DatUcP datetime NULL,
    DatSplat datetime NULL,
    DatStorn datetime NULL,
    DatLikv datetime NULL,
    DatZdPln datetime NULL,
    Kc0 money NULL,
    Kc1 money NULL,
    KcDPH1 money NULL,
    Kc2 money NULL,
    KcDPH2 money NULL,
    Kc3 money NULL,
    KcDPH3 money NULL,
    KcZaloha money NULL,
    KcCelkem money NULL,
    KcLikv money NULL,
    CisloObj nvarchar(50) NULL,
    RefAD int NULL,
    RefADDod int NULL,
    Firma nvarchar(255) NULL,
    DatCreate datetime NULL,
    DatSave datetime NULL,
    Pozn nvarchar(max) NULL
)
GO

CREATE TABLE dbo.pUD (
    ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Datum datetime NULL,
    DatZdPln datetime NULL,
    Cislo varchar(50) NULL,
    SText varchar(100) NULL,
    UMD varchar(50) NULL,
    UD varchar(50) NULL,
    Kc money NULL,
    CisloZAK varchar(50) NULL,
    ParSym varchar(50) NULL,
    ParSym2 varchar(50) NULL,
    RefAD int NULL,
    Firma varchar(300) NULL,
    ParICO varchar(50) NULL,
    DatCreate datetime NULL,
    DatSave datetime NULL
)
GO

CREATE TABLE dbo.AD (
    ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Firma nvarchar(100) NULL,
    ICO nvarchar(50) NULL,
    Ulice nvarchar(200) NULL,
    Obec nvarchar(100) NULL,
    RefZeme int NULL,
    PSC nvarchar(10) NULL,
    ICDPH nvarchar(50) NULL,
    WWW nvarchar(100) NULL
)
GO

CREATE TABLE dbo.Obj (
    ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    RelTPObj int NULL,
    CisloZak nvarchar(50) NULL,
    Cislo nvarchar(50) NULL,
    SText nvarchar(250) NULL,
    Datum datetime NULL,
    DatOd datetime NULL,
    DatDo datetime NULL,
    DatDod datetime NULL,
    RefAD int NULL,
    Firma nvarchar(255) NULL,
    DatStorn datetime NULL,
    PDoklad nvarchar(50) NULL,
    Pozn nvarchar(max) NULL,
    Pozn2 nvarchar(max) NULL,
    Kc0 money NULL,
    Kc1 money NULL,
    KcDPH1 money NULL,
    Kc2 money NULL,
    KcDPH2 money NULL,
    Kc3 money NULL,
    KcDPH3 money NULL,
    Vyrizeno bit NULL,
    BDodano bit NULL,
    DatSave datetime NULL,
    VPrHMZ money NULL,
    VPrMJ money NULL
)
GO

CREATE TABLE dbo.PRpol (
    ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    RefAg int NULL,
    RefSKz int NULL,
    Mnozstvi float NULL,
    KcJedn money NULL,
    Kc money NULL,
    KcDPH money NULL,
    CisloZAK nvarchar(12) NULL,
    Cislo nvarchar(32) NULL,
    Creator nvarchar(2) NULL,
    SText nvarchar(90) NULL,
    Kod nvarchar(64) NULL,
    Datum datetime NULL
)
GO
