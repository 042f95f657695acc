-- Stand-in for the production system's database (TPV2000), written for ObdeBex: only the tables and
-- columns that ObdeBex's TPV2000_* views and its TPV2000_Import procedure read, empty. Jobs
-- (zakazky) have production orders (vyrobni_prikazy) for items (polozky); a production order has
-- planned operations (operace_vp) at workplaces (pracoviste), workers (pracovnici) report work on
-- them (odvody), and material is issued to production orders (vydeje).

CREATE TABLE dbo.zakazky (
    klic_zakazky int NOT NULL PRIMARY KEY,
    id_zakazky varchar(30) NOT NULL,
    stav_zakazky char(1) NOT NULL,
    objednavka varchar(64) NOT NULL,
    popis_zakazky varchar(1024) NULL,
    nazev_partnera nvarchar(4000) NULL,
    termin_zakazky datetime NULL
)
GO

CREATE TABLE dbo.polozky (
    klic_polozky int NOT NULL PRIMARY KEY,
    cislo_polozky varchar(100) NULL,
    nazev_polozky varchar(100) NULL
)
GO

CREATE TABLE dbo.vyrobni_prikazy (
    klic_vp int NOT NULL PRIMARY KEY,
    id_vp varchar(30) NOT NULL,
    stav_vp char(1) NOT NULL,
    klic_zakazky int NOT NULL REFERENCES dbo.zakazky (klic_zakazky),
    klic_polozky int NULL REFERENCES dbo.polozky (klic_polozky),
    ks_plan decimal(20,6) NOT NULL
)
GO

CREATE TABLE dbo.pracoviste (
    klic_pracoviste int NOT NULL PRIMARY KEY,
    cislo_pracoviste varchar(10) NOT NULL,
    nazev_pracoviste varchar(100) NOT NULL,
    hod_naklady money NOT NULL
)
GO

CREATE TABLE dbo.pracovnici (
    klic_pracovnika int NOT NULL PRIMARY KEY,
    jmeno_pracovnika varchar(100) NOT NULL
)
GO

CREATE TABLE dbo.operace_vp (
    klic_vp_oper int NOT NULL PRIMARY KEY,
    klic_vp int NOT NULL REFERENCES dbo.vyrobni_prikazy (klic_vp),
    cislo_operace int NOT NULL,
    popis_operace varchar(50) NULL,
    klic_pracoviste int NOT NULL REFERENCES dbo.pracoviste (klic_pracoviste),
    cas_oper_plan float NOT NULL,
    cena_oper_plan money NOT NULL
)
GO

CREATE TABLE dbo.odvody (
    klic_odvodu int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    klic_vp_oper int NOT NULL REFERENCES dbo.operace_vp (klic_vp_oper),
    klic_pracovnika int NOT NULL REFERENCES dbo.pracovnici (klic_pracovnika),
    mnozstvi_dokoncene decimal(20,6) NOT NULL,
    cas_odvodu_hod float NOT NULL,
    cena_oper money NOT NULL,
    datum_tran datetime NOT NULL,
    createdate datetime NOT NULL
)
GO

CREATE TABLE dbo.vydeje (
    klic_vydeje int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    klic_vp int NOT NULL REFERENCES dbo.vyrobni_prikazy (klic_vp),
    klic_polozky int NOT NULL REFERENCES dbo.polozky (klic_polozky),
    mnozstvi decimal(16,6) NOT NULL,
    zkratka_mj varchar(10) NOT NULL,
    cena_mj money NOT NULL,
    cena money NOT NULL,
    datum_vyd datetime NOT NULL
)
GO
