-- ObdeBex: the program's own database (tables, views, functions, procedures and the rows the
-- program relies on). Run it in an empty database named ObdeBex, after the outside databases that
-- its views and import procedures read (Pohoda1 and Pohoda2: the accounting program's company
-- databases of company 1 and 2; TPV2000: the production system's database).

-- ===== Lookup tables =====

CREATE TABLE dbo.T_Cis_DruhyPrist (
    KodDruhPrist int NOT NULL PRIMARY KEY,
    Prist nvarchar(50) NULL,
    PristSkratka nvarchar(5) NULL
)
GO

CREATE TABLE dbo.T_Uzivatelia (
    KodUziv int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Aktiv bit NOT NULL DEFAULT 1,
    Login nvarchar(20) NULL,
    Meno nvarchar(50) NULL,
    Inicialy nvarchar(2) NULL,
    Tel nvarchar(50) NULL,
    Mobil nvarchar(50) NULL,
    Email nvarchar(50) NULL,
    FunkciaSK nvarchar(50) NULL,
    FunkciaEn nvarchar(50) NULL,
    Vyt int NULL,
    DatVyt datetime NULL,
    PristProgram bit NULL,
    Admin bit NULL,
    Heslo nvarchar(50) NULL,
    PristVyroba int NULL REFERENCES dbo.T_Cis_DruhyPrist (KodDruhPrist),
    PristTrzby int NULL REFERENCES dbo.T_Cis_DruhyPrist (KodDruhPrist),
    PristObj int NULL REFERENCES dbo.T_Cis_DruhyPrist (KodDruhPrist),
    PristUctDennik int NULL REFERENCES dbo.T_Cis_DruhyPrist (KodDruhPrist),
    AutoImport bit NULL
)
GO

CREATE TABLE dbo.T_Cis_Ini (
    KodCisIni int NOT NULL PRIMARY KEY,
    KalkAdr nvarchar(500) NULL,
    AutoImportRok1 nvarchar(4) NULL,
    AutoImportRok2 nvarchar(4) NULL,
    BeziImport bit NULL,
    KtoImport int NULL REFERENCES dbo.T_Uzivatelia (KodUziv),
    KedyImport datetime NULL,
    PCImport nvarchar(50) NULL,
    RunAutoImport bit NULL,
    AutoImportHodina int NULL,
    AutoImportMinuta int NULL,
    RootAdresar nvarchar(500) NULL,
    ObjRokAutoImport int NULL
)
GO

CREATE TABLE dbo.T_CasAktualizacie (
    KodAkt int NOT NULL PRIMARY KEY,
    Obj datetime NULL,
    Kalk datetime NULL,
    Fakt datetime NULL,
    UctDennik datetime NULL
)
GO

CREATE TABLE dbo.T_Cis_Spolocnosti (
    KodSpol int NOT NULL PRIMARY KEY,
    SpolSkratka nvarchar(50) NULL,
    SpolCelyNazov nvarchar(100) NULL
)
GO

CREATE TABLE dbo.T_Cis_PripRet (
    KodPripRet int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Spol int NULL,
    Rok int NULL,
    PripRetazec nvarchar(200) NULL,
    Aktual bit NULL,
    Import bit NULL,
    Databaza nvarchar(50) NULL
)
GO

CREATE TABLE dbo.T_Cis_Agendy (
    KodDruhAgendy int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    DruhAgendy nvarchar(50) NULL
)
GO

CREATE TABLE dbo.T_Cis_CisRadyFa (
    KodCisRadFa int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Spol int NULL REFERENCES dbo.T_Cis_Spolocnosti (KodSpol),
    Rok int NULL,
    TextKod nvarchar(2) NULL,
    Agenda int NULL REFERENCES dbo.T_Cis_Agendy (KodDruhAgendy),
    PopisDruh nvarchar(50) NULL
)
GO

CREATE TABLE dbo.T_Cis_Staty (
    KodStat int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Stat nvarchar(150) NULL,
    KodPohoda int NULL
)
GO

CREATE TABLE dbo.T_Cis_PravFormy (
    KodPravForma int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    PravForma nvarchar(50) NULL,
    PovinIco bit NULL
)
GO

CREATE TABLE dbo.T_Cis_Tituly (
    KodTitul int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Titul nvarchar(50) NULL,
    PredZa int NULL
)
GO

CREATE TABLE dbo.T_Cis_TypyKont (
    KodTypKont int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    TypKont nvarchar(50) NULL
)
GO

CREATE TABLE dbo.T_Cis_ZdrojeFirmy (
    KodZdrojFirmy int NOT NULL PRIMARY KEY,
    ZdrojFirmy nvarchar(50) NULL
)
GO

CREATE TABLE dbo.T_Cis_VznikFirmy (
    KodVznikFirmy int NOT NULL PRIMARY KEY,
    Vznik nvarchar(50) NULL
)
GO

CREATE TABLE dbo.T_Cis_TypyFirmy (
    KodTypFirmy int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    TypFirmy nvarchar(50) NULL,
    TypFirmySkratka nvarchar(5) NULL
)
GO

CREATE TABLE dbo.T_Cis_TypSubor (
    KodTypSub int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    TypSubSkratka nvarchar(5) NULL,
    TypSub nvarchar(50) NULL
)
GO

CREATE TABLE dbo.T_Cis_Moduly (
    KodModul int NOT NULL PRIMARY KEY,
    ModulSkratka nvarchar(5) NULL,
    Modul nvarchar(100) NULL,
    Adresar nvarchar(50) NULL
)
GO

CREATE TABLE dbo.T_Cis_ModulTypSubor (
    KodModulTypSub int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    KodModul int NULL REFERENCES dbo.T_Cis_Moduly (KodModul),
    KodTypSub int NULL REFERENCES dbo.T_Cis_TypSubor (KodTypSub),
    Predv bit NULL
)
GO

CREATE TABLE dbo.T_Cis_Roky (
    Rok int NOT NULL PRIMARY KEY
)
GO

CREATE TABLE dbo.T_Cis_RokyMesiace (
    Rok int NOT NULL REFERENCES dbo.T_Cis_Roky (Rok),
    Mesiac int NOT NULL,
    PRIMARY KEY (Rok, Mesiac)
)
GO

CREATE TABLE dbo.T_Cis_SpolDruhObjD (
    KodDruhObjD int NOT NULL PRIMARY KEY,
    DruhObjDPopis nvarchar(50) NULL
)
GO

CREATE TABLE dbo.T_Cis_ObjD_ZakOdkial (
    KodZakOdkial int NOT NULL PRIMARY KEY,
    ZakOdkial nvarchar(50) NULL
)
GO

CREATE TABLE dbo.T_Cis_TypObj (
    KodTypObj int NOT NULL PRIMARY KEY,
    TypObj nvarchar(50) NULL
)
GO

CREATE TABLE dbo.T_Cis_DruhObjD (
    KodDruhObjD int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Spol int NULL REFERENCES dbo.T_Cis_Spolocnosti (KodSpol),
    TextKod nvarchar(50) NULL,
    DruhPopis nvarchar(50) NULL,
    SpolDruhObjO int NULL REFERENCES dbo.T_Cis_SpolDruhObjD (KodDruhObjD),
    ZakazkaOdkial int NULL REFERENCES dbo.T_Cis_ObjD_ZakOdkial (KodZakOdkial)
)
GO

CREATE TABLE dbo.T_Cis_KategorieZariadeni (
    kodKategoriaZariadenia int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    kategoriaZariadeniaSkratka nvarchar(5) NULL,
    kategoriaZariadenia nvarchar(50) NULL
)
GO

CREATE TABLE dbo.T_Cis_StavyZariadenia (
    kodStavZariadenia int NOT NULL PRIMARY KEY,
    stavZariadeniaSkratka nvarchar(5) NULL,
    stavZariadenia nvarchar(50) NULL
)
GO

-- ===== Firms, persons, contacts, files, devices =====

CREATE TABLE dbo.T_Firmy (
    KodFirmy int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Vznik int NULL,
    KodPohodaEllavex int NULL,
    KodPohodaJoch int NULL,
    KodPohodaAga int NULL,
    NazovFirmy nvarchar(100) NULL,
    KodPravForma int NULL REFERENCES dbo.T_Cis_PravFormy (KodPravForma),
    UlicaCislo nvarchar(200) NULL,
    Mesto nvarchar(100) NULL,
    KodStat int NULL REFERENCES dbo.T_Cis_Staty (KodStat),
    Psc nvarchar(10) NULL,
    Ico nvarchar(50) NULL,
    IcDPH nvarchar(50) NULL,
    Www nvarchar(100) NULL,
    KodZdrojFirmy int NULL,
    KodVyt int NULL REFERENCES dbo.T_Uzivatelia (KodUziv),
    DatVyt datetime NULL,
    Poznamka nvarchar(max) NULL,
    Vymazane bit NULL DEFAULT 0,
    KodVymazal int NULL,
    VymazaneDna date NULL
)
GO

CREATE TABLE dbo.T_Firmy_Osoby (
    KODosoby int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    KODfirmy int NULL REFERENCES dbo.T_Firmy (KodFirmy),
    KodTitulPred int NULL REFERENCES dbo.T_Cis_Tituly (KodTitul),
    KodTitulZa int NULL REFERENCES dbo.T_Cis_Tituly (KodTitul),
    Meno nvarchar(50) NULL,
    Priezvisko nvarchar(50) NULL,
    PlneMeno AS (ISNULL(Meno + ' ', '') + ISNULL(Priezvisko, '')),
    PlneMenoMF AS (ISNULL(Priezvisko + ' ', '') + ISNULL(Meno, '')),
    Funkcia nvarchar(50) NULL,
    Poznamka nvarchar(200) NULL,
    KODosl nvarchar(3) NULL,
    Telefon nvarchar(50) NULL,
    Mobil nvarchar(50) NULL,
    Email nvarchar(100) NULL,
    Skype nvarchar(100) NULL,
    Vymazane bit NULL DEFAULT 0,
    KodVymazal int NULL REFERENCES dbo.T_Uzivatelia (KodUziv),
    VymazaneDna date NULL,
    KodVyt int NULL REFERENCES dbo.T_Uzivatelia (KodUziv),
    DatVyt date NULL
)
GO

CREATE TABLE dbo.T_Firmy_Kontakty (
    KodKont int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    KodTypKont int NULL REFERENCES dbo.T_Cis_TypyKont (KodTypKont),
    KodFirmy int NULL REFERENCES dbo.T_Firmy (KodFirmy),
    KodOsoby int NULL REFERENCES dbo.T_Firmy_Osoby (KODosoby),
    Popis nvarchar(max) NULL,
    Datum datetime NULL,
    Miesto nvarchar(100) NULL,
    KodVyt int NULL REFERENCES dbo.T_Uzivatelia (KodUziv),
    DatVyt datetime NULL,
    Ukoncene bit NULL DEFAULT 0,
    Pripominat bit NULL DEFAULT 0,
    DatCasPripom datetime NULL,
    KontaktKto int NULL REFERENCES dbo.T_Uzivatelia (KodUziv),
    PopisRtf nvarchar(max) NULL
)
GO

CREATE TABLE dbo.T_Firmy_TypFirmy (
    KodAdrTypFirmy int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    KodFirmy int NULL,
    KodTypFirmy int NULL REFERENCES dbo.T_Cis_TypyFirmy (KodTypFirmy)
)
GO

CREATE TABLE dbo.T_Subory (
    KodSubor int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    KodModul int NULL REFERENCES dbo.T_Cis_Moduly (KodModul),
    KodTypSubor int NULL REFERENCES dbo.T_Cis_TypSubor (KodTypSub),
    KodKontakt int NULL REFERENCES dbo.T_Firmy_Kontakty (KodKont),
    KodFirmy int NULL REFERENCES dbo.T_Firmy (KodFirmy),
    Popis nvarchar(200) NULL,
    Cesta nvarchar(1000) NULL,
    NazovSuboru nvarchar(500) NULL,
    Vyt int NULL REFERENCES dbo.T_Uzivatelia (KodUziv),
    DatVyt datetime NULL
)
GO

CREATE TABLE dbo.T_Zariadenia (
    kodZariadenia bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    typZariadenia nvarchar(100) NULL,
    serioveCislo nvarchar(50) NOT NULL,
    datumOsadenia date NULL,
    datumZaniku date NULL,
    kodKategoriaZariadenia int NULL REFERENCES dbo.T_Cis_KategorieZariadeni (kodKategoriaZariadenia),
    kodStavZariadenia int NULL REFERENCES dbo.T_Cis_StavyZariadenia (kodStavZariadenia),
    pohonTypNazov nvarchar(50) NULL,
    pohonSerioveCislo nvarchar(50) NULL,
    prevodovkaTypNazov nvarchar(50) NULL,
    prevodovkaSerioveCislo nvarchar(50) NULL,
    kodZakaznik int NULL REFERENCES dbo.T_Firmy (KodFirmy),
    miestoZariadenia nvarchar(100) NULL,
    kodVyt int NULL REFERENCES dbo.T_Uzivatelia (KodUziv),
    datVyt datetime NULL,
    poznamka nvarchar(max) NULL
)
GO

-- ===== Sales, accounting journal, orders (imported from the accounting program) =====

CREATE TABLE dbo.T_Fa (
    KodFa bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ID bigint NULL,
    CisloZak nvarchar(50) NULL,
    Cislo nvarchar(50) NULL,
    VarSym nvarchar(50) NULL,
    Stext nvarchar(250) NULL,
    Datum date NULL,
    DatUcP date NULL,
    DatSplat date NULL,
    DatStorn date NULL,
    DatLikv date NULL,
    DatZdPln date NULL,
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
    Pozn nvarchar(max) NULL,
    Spol int NULL REFERENCES dbo.T_Cis_Spolocnosti (KodSpol),
    Agenda int NULL REFERENCES dbo.T_Cis_Agendy (KodDruhAgendy),
    SpoluBezDPH AS (ISNULL(Kc0, 0) + ISNULL(Kc1, 0) + ISNULL(Kc2, 0) + ISNULL(Kc3, 0)),
    SpoluDph AS (ISNULL(KcDPH1, 0) + ISNULL(KcDPH2, 0) + ISNULL(KcDPH3, 0)),
    SpoluSDph AS (ISNULL(Kc0, 0) + ISNULL(Kc1, 0) + ISNULL(Kc2, 0) + ISNULL(Kc3, 0) + ISNULL(KcDPH1, 0) + ISNULL(KcDPH2, 0) + ISNULL(KcDPH3, 0)),
    VylucitZFa bit NULL DEFAULT 0
)
GO

CREATE TABLE dbo.T_UctDennik (
    KodPohyb int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Spolocnost int NULL REFERENCES dbo.T_Cis_Spolocnosti (KodSpol),
    ID bigint NULL,
    Datum datetime NULL,
    DatZdPln datetime NULL,
    Cislo varchar(50) NULL,
    SText varchar(100) NULL,
    UMD varchar(50) NULL,
    UD varchar(50) NULL,
    Kc money NULL,
    CisloZAK varchar(50) NULL,
    ParSym varchar(50) NULL,
    ParSym2 nvarchar(50) NULL,
    RefAD bigint NULL,
    Firma varchar(300) NULL,
    ParICO nvarchar(50) NULL,
    DatCreate datetime NULL,
    DatSave datetime NULL
)
GO

CREATE TABLE dbo.T_Obj_Pohoda (
    KodObj bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Spol int NULL,
    ID bigint NULL,
    RelTPObj int NULL,
    CisloZak nvarchar(50) NULL,
    Cislo nvarchar(50) NULL,
    SText nvarchar(250) NULL,
    Datum date NULL,
    DatOd date NULL,
    DatDo date NULL,
    DatDod date NULL,
    RefAD bigint NULL,
    Firma nvarchar(255) NULL,
    DatStorn date NULL,
    Pdoklad nvarchar(50) NULL,
    Pozn nvarchar(max) NULL,
    Pozn2 nvarchar(max) NULL,
    Kc0 decimal(18,2) NULL,
    Kc1 decimal(18,2) NULL,
    KcDPH1 decimal(18,2) NULL,
    Kc2 decimal(18,2) NULL,
    KcDPH2 decimal(18,2) NULL,
    Kc3 decimal(18,2) NULL,
    KcDPH3 decimal(18,2) NULL,
    Vyrizeno bit NULL,
    BDodano bit NULL,
    DatSave datetime NULL,
    SpoluBezDPH AS (ISNULL(Kc0, 0) + ISNULL(Kc1, 0) + ISNULL(Kc2, 0) + ISNULL(Kc3, 0)),
    SpoluDph AS (ISNULL(KcDPH1, 0) + ISNULL(KcDPH2, 0) + ISNULL(KcDPH3, 0)),
    SpoluSDph AS (ISNULL(Kc0, 0) + ISNULL(Kc1, 0) + ISNULL(Kc2, 0) + ISNULL(Kc3, 0) + ISNULL(KcDPH1, 0) + ISNULL(KcDPH2, 0) + ISNULL(KcDPH3, 0)),
    VPrHMZ decimal(18,2) NULL,
    VPrMJ decimal(18,2) NULL,
    RokPohoda int NULL
)
GO

CREATE TABLE dbo.T_Obj_PohodaZluc (
    KodObj bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Spol int NULL,
    ID bigint NULL,
    RelTPObj int NULL,
    DruhObj int NULL,
    CisloZak nvarchar(50) NULL,
    Cislo nvarchar(50) NULL,
    SText nvarchar(250) NULL,
    Datum date NULL,
    DatOd date NULL,
    DatDo date NULL,
    DatDod date NULL,
    RefAD bigint NULL,
    Firma nvarchar(255) NULL,
    DatStorn date NULL,
    Pdoklad nvarchar(50) NULL,
    Pozn nvarchar(max) NULL,
    Pozn2 nvarchar(max) NULL,
    Kc0 decimal(18,2) NULL,
    Kc1 decimal(18,2) NULL,
    KcDPH1 decimal(18,2) NULL,
    Kc2 decimal(18,2) NULL,
    KcDPH2 decimal(18,2) NULL,
    Kc3 decimal(18,2) NULL,
    KcDPH3 decimal(18,2) NULL,
    Vyrizeno bit NULL,
    BDodano bit NULL,
    DatSave datetime NULL,
    SpoluBezDPH decimal(18,2) NULL,
    SpoluDph decimal(18,2) NULL,
    SpoluSDph decimal(18,2) NULL,
    VPrHMZ decimal(18,2) NULL,
    VPrMJ decimal(18,2) NULL,
    RokPohoda int NULL
)
GO

CREATE TABLE dbo.T_Obj (
    KodObj bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Spol int NULL,
    ID bigint NULL,
    DruhObj int NULL REFERENCES dbo.T_Cis_DruhObjD (KodDruhObjD),
    RelTPObj int NULL,
    CisloZak nvarchar(50) NULL,
    Cislo nvarchar(50) NULL,
    SText nvarchar(250) NULL,
    Datum date NULL,
    DatOd date NULL,
    DatDo date NULL,
    DatDod date NULL,
    RefAD bigint NULL,
    Firma nvarchar(255) NULL,
    DatStorn date NULL,
    Pdoklad nvarchar(50) NULL,
    Pozn nvarchar(max) NULL,
    Pozn2 nvarchar(max) NULL,
    Kc0 decimal(18,2) NULL,
    Kc1 decimal(18,2) NULL,
    KcDPH1 decimal(18,2) NULL,
    Kc2 decimal(18,2) NULL,
    KcDPH2 decimal(18,2) NULL,
    Kc3 decimal(18,2) NULL,
    KcDPH3 decimal(18,2) NULL,
    Vyrizeno bit NULL,
    BDodano bit NULL,
    DatSave datetime NULL,
    SpoluBezDPH decimal(18,2) NULL,
    SpoluDph decimal(18,2) NULL,
    SpoluSDph decimal(18,2) NULL,
    VPrHMZ decimal(18,2) NULL,
    VPrMJ decimal(18,2) NULL,
    RokPohoda int NULL,
    CisloZakTPV nvarchar(10) NULL,
    DatumRokMes nvarchar(7) NULL,
    DatumRok int NULL,
    DatumRokTyzd nvarchar(8) NULL,
    DatumRokQ nvarchar(7) NULL,
    Mesiac nvarchar(6) NULL,
    Rok int NULL,
    Pocet int NULL,
    OjbDAga nvarchar(50) NULL,
    ObjVnaAGA nvarchar(50) NULL
)
GO

-- ===== Production and planning (filled by TPV2000_Import from the production system) =====

CREATE TABLE dbo.T_Prikazy (
    KodPrikaz int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Prikaz nvarchar(50) NULL,
    Ucet nvarchar(50) NULL,
    Termin date NULL,
    DatV date NULL,
    DatK date NULL,
    Schv nvarchar(50) NULL,
    Hod decimal(18,2) NULL,
    MzdyN decimal(18,2) NULL,
    Hods decimal(18,2) NULL,
    MzdyS decimal(18,2) NULL,
    Roz decimal(18,0) NULL,
    CenaM decimal(18,2) NULL,
    Pop nvarchar(max) NULL
)
GO

CREATE TABLE dbo.T_Postupy (
    KodPostup int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    prikaz nvarchar(50) NULL,
    ip nvarchar(50) NULL,
    ks decimal(18,0) NULL,
    naz nvarchar(50) NULL,
    cv nvarchar(50) NULL,
    casn decimal(18,2) NULL,
    cass decimal(18,2) NULL,
    mzdyn decimal(18,2) NULL,
    mzdys decimal(18,2) NULL,
    roz decimal(18,0) NULL,
    hot nvarchar(50) NULL,
    ksh decimal(18,2) NULL
)
GO

CREATE TABLE dbo.T_Operacie (
    KodOper bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Primary_id bigint NULL,
    Prikaz nvarchar(50) NULL,
    ip nvarchar(50) NULL,
    Co decimal(18,0) NULL,
    Dop nvarchar(50) NULL,
    Str nvarchar(50) NULL,
    Pr nvarchar(50) NULL,
    Tym nvarchar(50) NULL,
    Tt int NULL,
    CasN decimal(18,2) NULL,
    MzdyN decimal(18,2) NULL,
    CasS decimal(18,2) NULL,
    MzdyS decimal(18,2) NULL,
    Naz nvarchar(150) NULL,
    Ukon nvarchar(50) NULL,
    Pozn nvarchar(max) NULL,
    Kh decimal(18,0) NULL,
    Tac decimal(18,3) NULL,
    Tbc decimal(18,2) NULL,
    Mac decimal(18,3) NULL,
    Mbc decimal(18,3) NULL,
    Tp decimal(18,0) NULL
)
GO

CREATE TABLE dbo.T_OperacieOdpis (
    KODOdpisOper int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Prikaz nvarchar(50) NULL,
    Ip nvarchar(50) NULL,
    Co int NULL,
    Pr bit NULL,
    Prac nvarchar(50) NULL,
    Tts decimal(18,0) NULL,
    Cas decimal(18,2) NULL,
    Kss decimal(18,0) NULL,
    Kdy date NULL,
    Kon nvarchar(50) NULL,
    Mzda decimal(18,2) NULL,
    Por decimal(18,0) NULL,
    Cislo nvarchar(50) NULL,
    Program int NULL,
    KodPrac_TPV2000 int NULL
)
GO

CREATE TABLE dbo.T_Kalk_Pracoviska (
    KodPracovisko int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    pr nvarchar(50) NULL UNIQUE,
    nazov nvarchar(50) NULL,
    por decimal(18,0) NULL,
    tp decimal(18,0) NULL
)
GO

CREATE TABLE dbo.T_Pracoviska (
    KodPrac int NOT NULL PRIMARY KEY,
    CisloPracKalk nvarchar(50) NULL REFERENCES dbo.T_Kalk_Pracoviska (pr),
    NazovPracoviska nvarchar(150) NULL
)
GO

CREATE TABLE dbo.T_Pracoviska_Plan_Rocny (
    KodPlanPrac int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Rok int NULL REFERENCES dbo.T_Cis_Roky (Rok),
    KodPrac int NULL REFERENCES dbo.T_Pracoviska (KodPrac),
    Sadzba money NULL,
    PriemPlanHodin decimal(18,1) NULL,
    PlanMes01 int NULL,
    PlanMes02 int NULL,
    PlanMes03 int NULL,
    PlanMes04 int NULL,
    PlanMes05 int NULL,
    PlanMes06 int NULL,
    PlanMes07 int NULL,
    PlanMes08 int NULL,
    PlanMes09 int NULL,
    PlanMes10 int NULL,
    PlanMes11 int NULL,
    PlanMes12 int NULL,
    PlanRok AS (ISNULL(PlanMes01, 0) + ISNULL(PlanMes02, 0) + ISNULL(PlanMes03, 0) + ISNULL(PlanMes04, 0) + ISNULL(PlanMes05, 0) + ISNULL(PlanMes06, 0)
        + ISNULL(PlanMes07, 0) + ISNULL(PlanMes08, 0) + ISNULL(PlanMes09, 0) + ISNULL(PlanMes10, 0) + ISNULL(PlanMes11, 0) + ISNULL(PlanMes12, 0))
)
GO

CREATE TABLE dbo.T_KoefZavOdPriemVykonov (
    KodKoefZavVyk int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Mesiac int NULL,
    Koeficient decimal(18,4) NULL
)
GO

CREATE TABLE dbo.T_PridHodnPlan (
    Kod int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Rok int NULL,
    Mesiac int NULL,
    PlanVynosy money NULL,
    PlanMatNakl money NULL,
    FOREIGN KEY (Rok, Mesiac) REFERENCES dbo.T_Cis_RokyMesiace (Rok, Mesiac)
)
GO

-- KritVyk and KritHod: how far the actual output and hours are from the plan.
CREATE TABLE dbo.T_VykVyrMesPrac (
    Kod int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Rok int NULL,
    Mesiac int NULL,
    KodPrac int NULL,
    NazovPracoviska nvarchar(50) NULL,
    CisloPracKalk nvarchar(50) NULL,
    PlanHod decimal(18,2) NULL,
    PlanVyk decimal(18,2) NULL,
    SkutHod decimal(18,2) NULL,
    SkutVyk decimal(18,2) NULL,
    PercVyk AS (CASE WHEN PlanVyk <> 0 THEN 100.0 * SkutVyk / PlanVyk END),
    KritVyk AS (ISNULL(SkutVyk, 0) - ISNULL(PlanVyk, 0)),
    KritHod AS (ISNULL(SkutHod, 0) - ISNULL(PlanHod, 0))
)
GO

CREATE TABLE dbo.T_TPV2000_OdvOper_Full (
    Kod bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ks_plan decimal(20,6) NULL,
    id_vp varchar(30) NULL,
    stav_vp char(1) NULL,
    klic_polozky int NULL,
    cislo_polozky varchar(100) NULL,
    klic_zakazky int NOT NULL,
    id_zakazky varchar(30) NOT NULL,
    stav_zakazky char(1) NOT NULL,
    objednavka varchar(64) NOT NULL,
    popis_zakazky varchar(1024) NULL,
    nazev_partnera nvarchar(4000) NULL,
    termin_zakazky datetime NULL,
    klic_vp int NULL,
    cislo_operace int NULL,
    klic_pracoviste int NULL,
    cislo_pracoviste char(10) NULL,
    nazev_pracoviste char(30) NULL,
    mnozstvi_dokoncene decimal(20,6) NULL,
    cas_odvodu_hod float NULL,
    cena_oper money NULL,
    jmeno_pracovnika varchar(100) NULL,
    klic_pracovnika int NULL,
    datum_tran datetime NULL,
    createdate datetime NULL
)
GO

CREATE TABLE dbo.T_TPV2000_VydMat_Full (
    Kod bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ks_plan decimal(20,6) NULL,
    id_vp varchar(30) NULL,
    stav_vp char(1) NULL,
    klic_polozky int NULL,
    cislo_polozky varchar(100) NULL,
    mnozstvi decimal(16,6) NULL,
    zkratka_mj varchar(10) NULL,
    cena_mj money NULL,
    cena money NULL,
    klic_zakazky int NOT NULL,
    id_zakazky varchar(30) NOT NULL,
    stav_zakazky char(1) NOT NULL,
    objednavka varchar(64) NOT NULL,
    popis_zakazky varchar(1024) NULL,
    nazev_partnera nvarchar(4000) NULL,
    termin_zakazky datetime NULL
)
GO

-- ===== Welding machines and maintenance plan =====

CREATE TABLE dbo.T_DatovaZostavaPlanUdrzby (
    Kod int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Zariadenie nvarchar(50) NULL,
    Udrzba nvarchar(200) NULL,
    DniOdPoslednej int NULL,
    PlanDatum date NULL,
    VykonaneDna date NULL,
    DlzkaDni int NULL,
    NaslDatUdrzby date NULL
)
GO

CREATE TABLE dbo.T_ZvarackyZaznamy (
    Kod int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CisloImportu int NULL,
    StartovaciCas datetime NULL,
    CasZvarania decimal(18,2) NULL,
    RealnyPrud decimal(18,2) NULL,
    RealneNapatie decimal(18,2) NULL,
    RealnyVykon decimal(18,2) NULL,
    RealnaEnergia decimal(18,2) NULL,
    OdberPrudu decimal(18,2) NULL,
    SilaMotora decimal(18,2) NULL,
    DruhZaznamu nvarchar(500) NULL,
    RealnaRychlostPosuvu decimal(18,2) NULL,
    VyrobenyDielec int NULL,
    Pracovnik nvarchar(50) NULL,
    Zvaracka nvarchar(50) NULL,
    Zapnutie int NULL,
    Vypnutie int NULL,
    PocetChyb16711 int NULL,
    PocetChyb16712 int NULL,
    PocetChyb99999 int NULL,
    PocetChyb11124 int NULL,
    PocetChyb11216 int NULL,
    PocetChyb382 int NULL,
    DobaChoduStroja decimal(18,0) NULL,
    VypnutieNormal int NULL,
    VypnutieChyba int NULL,
    DobaVChybe decimal(18,2) NULL,
    DobaVUdrzbe decimal(18,2) NULL,
    ChybaPrerusenieUzivatelom int NULL
)
GO

-- ===== Functions =====

-- 1 when the firm has the type, else 0 (the check box of the firm's type list).
CREATE FUNCTION dbo.FirmaTypFirmyExist (@KodFirmy int, @KodTypFirmy int)
RETURNS bit
AS
BEGIN
    DECLARE @Exist bit
    SET @Exist = 0
    IF EXISTS (SELECT * FROM dbo.T_Firmy_TypFirmy WHERE KodFirmy = @KodFirmy AND KodTypFirmy = @KodTypFirmy)
        SET @Exist = 1
    RETURN @Exist
END
GO

-- Where a stored file lives: 5 = root folder (T_Cis_Ini.RootAdresar), 4 = the module's folder,
-- 3 = the year's folder, 2 = the firm's or contact's folder ending with a backslash, 1 = the file.
CREATE FUNCTION dbo.CestaSubor (@KodSubor int, @Typ int)
RETURNS nvarchar(1000)
AS
BEGIN
    DECLARE @Root nvarchar(500), @Modul nvarchar(50), @Rok int, @Ent int, @Nazov nvarchar(500)
    SELECT @Root = RootAdresar FROM dbo.T_Cis_Ini WHERE KodCisIni = 0
    SELECT @Modul = m.Adresar, @Rok = YEAR(s.DatVyt), @Nazov = s.NazovSuboru,
        @Ent = CASE WHEN s.KodModul = 2 THEN s.KodKontakt ELSE s.KodFirmy END
    FROM dbo.T_Subory s LEFT JOIN dbo.T_Cis_Moduly m ON m.KodModul = s.KodModul
    WHERE s.KodSubor = @KodSubor
    IF RIGHT(@Root, 1) = '\'
        SET @Root = LEFT(@Root, LEN(@Root) - 1)
    RETURN CASE @Typ
        WHEN 5 THEN @Root
        WHEN 4 THEN @Root + '\' + @Modul
        WHEN 3 THEN @Root + '\' + @Modul + '\' + CAST(@Rok AS nvarchar(4))
        WHEN 2 THEN @Root + '\' + @Modul + '\' + CAST(@Rok AS nvarchar(4)) + '\' + CAST(@Ent AS nvarchar(10)) + '\'
        ELSE @Root + '\' + @Modul + '\' + CAST(@Rok AS nvarchar(4)) + '\' + CAST(@Ent AS nvarchar(10)) + '\' + @Nazov
    END
END
GO

-- ===== Views onto the production system's database =====

CREATE VIEW dbo.TPV2000_OdvOper
AS
SELECT z.id_zakazky AS zakid, vp.klic_vp, vp.id_vp, op.cislo_operace, op.popis_operace, w.klic_pracoviste, w.cislo_pracoviste,
    w.nazev_pracoviste, w.hod_naklady, o.mnozstvi_dokoncene, o.cas_odvodu_hod, o.cena_oper, p.klic_pracovnika, p.jmeno_pracovnika,
    o.datum_tran, o.createdate
FROM TPV2000.dbo.odvody o
    INNER JOIN TPV2000.dbo.operace_vp op ON op.klic_vp_oper = o.klic_vp_oper
    INNER JOIN TPV2000.dbo.vyrobni_prikazy vp ON vp.klic_vp = op.klic_vp
    INNER JOIN TPV2000.dbo.zakazky z ON z.klic_zakazky = vp.klic_zakazky
    INNER JOIN TPV2000.dbo.pracoviste w ON w.klic_pracoviste = op.klic_pracoviste
    INNER JOIN TPV2000.dbo.pracovnici p ON p.klic_pracovnika = o.klic_pracovnika
GO

CREATE VIEW dbo.TPV2000_VydMat
AS
SELECT z.id_zakazky AS zakid, vp.klic_vp, vp.id_vp, pol.klic_polozky, pol.cislo_polozky, pol.nazev_polozky, v.mnozstvi, v.zkratka_mj,
    v.cena_mj, v.cena, v.datum_vyd
FROM TPV2000.dbo.vydeje v
    INNER JOIN TPV2000.dbo.vyrobni_prikazy vp ON vp.klic_vp = v.klic_vp
    INNER JOIN TPV2000.dbo.zakazky z ON z.klic_zakazky = vp.klic_zakazky
    INNER JOIN TPV2000.dbo.polozky pol ON pol.klic_polozky = v.klic_polozky
GO

CREATE VIEW dbo.TPV2000_OdvOper_Full
AS
SELECT vp.ks_plan, vp.id_vp, vp.stav_vp, vp.klic_polozky, pol.cislo_polozky, z.klic_zakazky, z.id_zakazky, z.stav_zakazky, z.objednavka,
    z.popis_zakazky, z.nazev_partnera, z.termin_zakazky, vp.klic_vp, op.cislo_operace, w.klic_pracoviste, w.cislo_pracoviste,
    w.nazev_pracoviste, o.mnozstvi_dokoncene, o.cas_odvodu_hod, o.cena_oper, p.jmeno_pracovnika, p.klic_pracovnika, o.datum_tran, o.createdate
FROM TPV2000.dbo.odvody o
    INNER JOIN TPV2000.dbo.operace_vp op ON op.klic_vp_oper = o.klic_vp_oper
    INNER JOIN TPV2000.dbo.vyrobni_prikazy vp ON vp.klic_vp = op.klic_vp
    INNER JOIN TPV2000.dbo.zakazky z ON z.klic_zakazky = vp.klic_zakazky
    INNER JOIN TPV2000.dbo.pracoviste w ON w.klic_pracoviste = op.klic_pracoviste
    INNER JOIN TPV2000.dbo.pracovnici p ON p.klic_pracovnika = o.klic_pracovnika
    LEFT JOIN TPV2000.dbo.polozky pol ON pol.klic_polozky = vp.klic_polozky
GO

CREATE VIEW dbo.TPV2000_VydMat_Full
AS
SELECT vp.ks_plan, vp.id_vp, vp.stav_vp, pol.klic_polozky, pol.cislo_polozky, v.mnozstvi, v.zkratka_mj, v.cena_mj, v.cena, z.klic_zakazky,
    z.id_zakazky, z.stav_zakazky, z.objednavka, z.popis_zakazky, z.nazev_partnera, z.termin_zakazky
FROM TPV2000.dbo.vydeje v
    INNER JOIN TPV2000.dbo.vyrobni_prikazy vp ON vp.klic_vp = v.klic_vp
    INNER JOIN TPV2000.dbo.zakazky z ON z.klic_zakazky = vp.klic_zakazky
    INNER JOIN TPV2000.dbo.polozky pol ON pol.klic_polozky = v.klic_polozky
GO

-- Material receipts of both companies' accounting databases.
CREATE VIEW dbo.V_Pohoda_Prijemky
AS
SELECT p.ID AS id, p.RefAg, p.RefSKz, p.Mnozstvi, p.KcJedn, p.Kc, p.KcDPH, p.CisloZAK, p.Cislo, p.Creator, p.SText, p.Kod AS kod,
    p.Datum AS datum, YEAR(p.Datum) AS rok, 1 AS Spol
FROM Pohoda1.dbo.PRpol p
UNION ALL
SELECT p.ID, p.RefAg, p.RefSKz, p.Mnozstvi, p.KcJedn, p.Kc, p.KcDPH, p.CisloZAK, p.Cislo, p.Creator, p.SText, p.Kod,
    p.Datum, YEAR(p.Datum), 2
FROM Pohoda2.dbo.PRpol p
GO

-- ===== Views: users, lookups, firms, contacts, files, devices =====

CREATE VIEW dbo.V_Uzivatelia
AS
SELECT u.KodUziv, u.Aktiv, u.Login, u.Meno, u.Inicialy, u.Tel, u.Mobil, u.Email, u.FunkciaSK, u.FunkciaEn, u.Vyt, u.DatVyt, u.PristProgram,
    u.Admin, u.Heslo, u.PristVyroba, u.PristTrzby, u.PristObj, u.PristUctDennik,
    pv.Prist AS PristVyrobaText, pv.PristSkratka AS PristVyrobaSkratka, pt.Prist AS PristTrzbyText, pt.PristSkratka AS PristTrzbySkratka,
    po.Prist AS PristObjText, po.PristSkratka AS PristObjSkratka, pu.Prist AS PristUctDennikText, pu.PristSkratka AS PristUctDennikSkratka,
    u.AutoImport
FROM dbo.T_Uzivatelia u
    LEFT JOIN dbo.T_Cis_DruhyPrist pv ON pv.KodDruhPrist = u.PristVyroba
    LEFT JOIN dbo.T_Cis_DruhyPrist pt ON pt.KodDruhPrist = u.PristTrzby
    LEFT JOIN dbo.T_Cis_DruhyPrist po ON po.KodDruhPrist = u.PristObj
    LEFT JOIN dbo.T_Cis_DruhyPrist pu ON pu.KodDruhPrist = u.PristUctDennik
GO

CREATE VIEW dbo.V_Moduly_TypySuborov
AS
SELECT m.Modul, mt.KodModul, t.TypSub, t.TypSubSkratka, mt.KodTypSub, mt.Predv
FROM dbo.T_Cis_ModulTypSubor mt
    INNER JOIN dbo.T_Cis_Moduly m ON m.KodModul = mt.KodModul
    INNER JOIN dbo.T_Cis_TypSubor t ON t.KodTypSub = mt.KodTypSub
GO

-- One row per firm and type; PocetRovnakyNazov and PocetRovnakeIco count the firms with the same
-- name or IČO (the firm itself included).
CREATE VIEW dbo.V_Firmy
AS
SELECT f.NazovFirmy, f.KodPravForma, f.KodFirmy, f.UlicaCislo, f.Mesto, f.KodStat, f.Psc, f.Ico, f.IcDPH, f.Www, f.DatVyt, s.Stat,
    u.Meno AS VytMeno, u.Inicialy AS VytIni, f.KodVyt, f.Poznamka, z.ZdrojFirmy, f.KodZdrojFirmy, f.KodVymazal, f.VymazaneDna, f.Vymazane,
    f.KodPohodaJoch, f.KodPohodaAga, f.KodPohodaAga AS KodPohodaZalteza, f.KodPohodaEllavex, f.Vznik, v.Vznik AS VznikText, ft.KodTypFirmy,
    (SELECT STRING_AGG(t.TypFirmy, ', ') WITHIN GROUP (ORDER BY t.TypFirmy)
     FROM dbo.T_Firmy_TypFirmy x INNER JOIN dbo.T_Cis_TypyFirmy t ON t.KodTypFirmy = x.KodTypFirmy WHERE x.KodFirmy = f.KodFirmy) AS TypyFirmyText,
    (SELECT MAX(k.Datum) FROM dbo.T_Firmy_Kontakty k WHERE k.KodFirmy = f.KodFirmy) AS DatPoslKont,
    CAST(CASE WHEN EXISTS (SELECT * FROM dbo.T_Subory sb WHERE sb.KodFirmy = f.KodFirmy) THEN 1 ELSE 0 END AS bit) AS ExistSub,
    (SELECT COUNT(*) FROM dbo.T_Firmy f2 WHERE f2.NazovFirmy = f.NazovFirmy) AS PocetRovnakyNazov,
    (SELECT COUNT(*) FROM dbo.T_Firmy f3 WHERE f3.Ico = f.Ico) AS PocetRovnakeIco
FROM dbo.T_Firmy f
    LEFT JOIN dbo.T_Firmy_TypFirmy ft ON ft.KodFirmy = f.KodFirmy
    LEFT JOIN dbo.T_Cis_Staty s ON s.KodStat = f.KodStat
    LEFT JOIN dbo.T_Uzivatelia u ON u.KodUziv = f.KodVyt
    LEFT JOIN dbo.T_Cis_ZdrojeFirmy z ON z.KodZdrojFirmy = f.KodZdrojFirmy
    LEFT JOIN dbo.T_Cis_VznikFirmy v ON v.KodVznikFirmy = f.Vznik
GO

CREATE VIEW dbo.V_Firmy_Osoby
AS
SELECT o.KODosoby, o.KODfirmy, o.KodTitulPred, o.KodTitulZa, o.Priezvisko, o.Meno, o.PlneMeno, o.PlneMenoMF, o.Funkcia, o.Poznamka, o.KODosl,
    o.Telefon, o.Mobil, o.Email, o.Skype, o.Vymazane, o.VymazaneDna, o.DatVyt, o.KodVyt, o.KodVymazal, uv.Meno AS VymazalMeno,
    uv.Inicialy AS VymazalIni, u.Meno AS VytMeno, u.Inicialy AS VytIni, f.NazovFirmy, f.UlicaCislo, f.Mesto, f.Psc, f.Ico, f.IcDPH, s.Stat,
    f.KodStat, tz.Titul AS TitulZaText, tp.Titul AS TitulPredText
FROM dbo.T_Firmy_Osoby o
    LEFT JOIN dbo.T_Firmy f ON f.KodFirmy = o.KODfirmy
    LEFT JOIN dbo.T_Cis_Staty s ON s.KodStat = f.KodStat
    LEFT JOIN dbo.T_Uzivatelia u ON u.KodUziv = o.KodVyt
    LEFT JOIN dbo.T_Uzivatelia uv ON uv.KodUziv = o.KodVymazal
    LEFT JOIN dbo.T_Cis_Tituly tp ON tp.KodTitul = o.KodTitulPred
    LEFT JOIN dbo.T_Cis_Tituly tz ON tz.KodTitul = o.KodTitulZa
GO

CREATE VIEW dbo.V_Firmy_Kontakty
AS
SELECT k.KodKont, k.KodTypKont, k.KodFirmy, k.KodOsoby, k.Popis, k.Datum, k.Miesto, k.KodVyt, k.DatVyt, u.Meno AS VytMeno, u.Inicialy AS VytIni,
    f.NazovFirmy, f.UlicaCislo AS UlicaCisloFirmy, f.Mesto AS MestoFirmy, s.Stat AS StatFirmy, f.KodStat AS KodStatFirmy, f.Ico, f.IcDPH,
    o.Meno, o.Priezvisko AS PriezviskoOsoby, o.PlneMeno AS PlneMenoOsoby, o.PlneMenoMF AS PlneMenoMFOsoby, o.PlneMeno, o.Telefon AS Tel,
    o.Mobil, o.Skype, o.Email, k.Ukoncene, k.Pripominat, k.DatCasPripom, k.KontaktKto, kk.Meno AS KontaktKtoMeno, kk.Inicialy AS KontaktKtoIni,
    t.TypKont,
    CAST(CASE WHEN EXISTS (SELECT * FROM dbo.T_Subory sb WHERE sb.KodKontakt = k.KodKont) THEN 1 ELSE 0 END AS bit) AS ExistSub
FROM dbo.T_Firmy_Kontakty k
    LEFT JOIN dbo.T_Firmy f ON f.KodFirmy = k.KodFirmy
    LEFT JOIN dbo.T_Cis_Staty s ON s.KodStat = f.KodStat
    LEFT JOIN dbo.T_Firmy_Osoby o ON o.KODosoby = k.KodOsoby
    LEFT JOIN dbo.T_Uzivatelia u ON u.KodUziv = k.KodVyt
    LEFT JOIN dbo.T_Uzivatelia kk ON kk.KodUziv = k.KontaktKto
    LEFT JOIN dbo.T_Cis_TypyKont t ON t.KodTypKont = k.KodTypKont
GO

CREATE VIEW dbo.V_Subory
AS
SELECT s.KodSubor, s.KodModul, s.KodKontakt, s.KodFirmy, s.Popis, s.Cesta, s.NazovSuboru, s.Vyt, s.DatVyt, u.Meno AS VytMeno, u.Inicialy AS VytIni,
    m.ModulSkratka, m.Modul, dbo.CestaSubor(s.KodSubor, 1) AS SuborFull, s.KodTypSubor, t.TypSubSkratka, t.TypSub
FROM dbo.T_Subory s
    LEFT JOIN dbo.T_Uzivatelia u ON u.KodUziv = s.Vyt
    LEFT JOIN dbo.T_Cis_Moduly m ON m.KodModul = s.KodModul
    LEFT JOIN dbo.T_Cis_TypSubor t ON t.KodTypSub = s.KodTypSubor
GO

CREATE VIEW dbo.V_Zariadenia
AS
SELECT z.kodZariadenia, z.typZariadenia, z.serioveCislo, z.datumOsadenia, z.datumZaniku, z.kodKategoriaZariadenia, z.kodStavZariadenia,
    z.pohonTypNazov, z.pohonSerioveCislo, z.prevodovkaTypNazov, z.kodZakaznik, z.prevodovkaSerioveCislo, z.miestoZariadenia, z.kodVyt, z.datVyt,
    k.kategoriaZariadeniaSkratka, k.kategoriaZariadenia, st.stavZariadeniaSkratka, st.stavZariadenia, u.Meno AS vytMeno, z.poznamka,
    f.NazovFirmy, f.Mesto, f.UlicaCislo, s.Stat, f.KodStat
FROM dbo.T_Zariadenia z
    LEFT JOIN dbo.T_Cis_KategorieZariadeni k ON k.kodKategoriaZariadenia = z.kodKategoriaZariadenia
    LEFT JOIN dbo.T_Cis_StavyZariadenia st ON st.kodStavZariadenia = z.kodStavZariadenia
    LEFT JOIN dbo.T_Uzivatelia u ON u.KodUziv = z.kodVyt
    LEFT JOIN dbo.T_Firmy f ON f.KodFirmy = z.kodZakaznik
    LEFT JOIN dbo.T_Cis_Staty s ON s.KodStat = f.KodStat
GO

-- ===== Views: invoices, accounting journal, added value =====

-- Date parts from DatZdPln: 'yyyy-MM', 'yyyy-Www' (week 1 starts on 1 January), 'yyyy-Qn', 'MM-mmm'.
CREATE VIEW dbo.V_Fa
AS
SELECT f.KodFa, f.ID, f.CisloZak, f.Cislo, f.VarSym, f.Stext, f.Datum, f.DatUcP, f.DatSplat, f.DatStorn, f.DatLikv, f.DatZdPln, f.Kc0, f.Kc1,
    f.KcDPH1, f.Kc2, f.KcDPH2, f.Kc3, f.KcDPH3, f.KcZaloha, f.KcCelkem, f.KcLikv, f.CisloObj, f.RefAD, f.RefADDod, f.Firma, f.DatCreate,
    f.DatSave, f.Pozn, a.DruhAgendy, f.Agenda, f.SpoluBezDPH, f.SpoluDph, f.SpoluSDph, f.VylucitZFa,
    CAST(YEAR(f.DatZdPln) AS nvarchar(4)) + '-' + CASE WHEN MONTH(f.DatZdPln) < 10 THEN '0' ELSE '' END + CAST(MONTH(f.DatZdPln) AS nvarchar(2)) AS DatumRokMes,
    YEAR(f.DatZdPln) AS DatumRok,
    CAST(YEAR(f.DatZdPln) AS nvarchar(4)) + '-W'
        + CASE WHEN DATEDIFF(day, DATEADD(year, YEAR(f.DatZdPln) - 1900, 0), f.DatZdPln) / 7 + 1 < 10 THEN '0' ELSE '' END
        + CAST(DATEDIFF(day, DATEADD(year, YEAR(f.DatZdPln) - 1900, 0), f.DatZdPln) / 7 + 1 AS nvarchar(2)) AS DatumRokTyzd,
    CAST(YEAR(f.DatZdPln) AS nvarchar(4)) + '-Q' + CAST((MONTH(f.DatZdPln) + 2) / 3 AS nvarchar(1)) AS DatumRokQ,
    1 AS Pocet,
    CASE MONTH(f.DatZdPln) WHEN 1 THEN '01-jan' WHEN 2 THEN '02-feb' WHEN 3 THEN '03-mar' WHEN 4 THEN '04-apr' WHEN 5 THEN '05-máj'
        WHEN 6 THEN '06-jún' WHEN 7 THEN '07-júl' WHEN 8 THEN '08-aug' WHEN 9 THEN '09-sep' WHEN 10 THEN '10-okt' WHEN 11 THEN '11-nov'
        WHEN 12 THEN '12-dec' END AS Mesiac,
    s.SpolSkratka, s.SpolCelyNazov, f.Spol
FROM dbo.T_Fa f
    LEFT JOIN dbo.T_Cis_Agendy a ON a.KodDruhAgendy = f.Agenda
    LEFT JOIN dbo.T_Cis_Spolocnosti s ON s.KodSpol = f.Spol
GO

-- MedziSpol = 1 for entries between the two companies (partner 2 in company 1's address book,
-- partners 1119 and 1130 in company 2's), the same rule the invoice and order screens use.
CREATE VIEW dbo.V_UctDennik
AS
SELECT KodPohyb, Spolocnost, ID, Datum, DatZdPln, Cislo, SText, UMD, UD, Kc, CisloZAK, ParSym, ParSym2, RefAD, Firma, ParICO, DatCreate, DatSave,
    CASE WHEN (Spolocnost = 1 AND RefAD = 2) OR (Spolocnost = 2 AND (RefAD = 1119 OR RefAD = 1130)) THEN 1 ELSE 0 END AS MedziSpol,
    s.SpolSkratka, YEAR(Datum) AS Rok, MONTH(Datum) AS Mesiac
FROM dbo.T_UctDennik
    LEFT JOIN dbo.T_Cis_Spolocnosti s ON s.KodSpol = Spolocnost
GO

-- Actual revenues: credits less debits of accounts 60x; actual material costs: debits less credits
-- of accounts 50x; entries between the two companies left out. Added value = revenues - material.
CREATE VIEW dbo.V_PridHodnPlanSkut_Mes
AS
SELECT p.Kod, p.Rok, p.Mesiac, p.PlanVynosy, p.PlanMatNakl,
    ISNULL(SUM(CASE WHEN u.UMD LIKE '50%' THEN u.Kc WHEN u.UD LIKE '50%' THEN -u.Kc END), 0) AS SkutMatNakl,
    ISNULL(SUM(CASE WHEN u.UD LIKE '60%' THEN u.Kc WHEN u.UMD LIKE '60%' THEN -u.Kc END), 0) AS SkutVynosy,
    ISNULL(p.PlanVynosy, 0) - ISNULL(p.PlanMatNakl, 0) AS PlanPridHodn,
    ISNULL(SUM(CASE WHEN u.UD LIKE '60%' THEN u.Kc WHEN u.UMD LIKE '60%' THEN -u.Kc END), 0)
        - ISNULL(SUM(CASE WHEN u.UMD LIKE '50%' THEN u.Kc WHEN u.UD LIKE '50%' THEN -u.Kc END), 0) AS SkutPridHodn
FROM dbo.T_PridHodnPlan p
    LEFT JOIN dbo.V_UctDennik u ON YEAR(u.Datum) = p.Rok AND MONTH(u.Datum) = p.Mesiac AND u.MedziSpol = 0
GROUP BY p.Kod, p.Rok, p.Mesiac, p.PlanVynosy, p.PlanMatNakl
GO

-- Year to date: each month sums the months of its year up to it.
CREATE VIEW dbo.V_PridHodnPlanSkut_Mes_Kumul
AS
SELECT a.Rok, a.Mesiac, a.Kod, SUM(ISNULL(b.PlanVynosy, 0)) AS PlanVynosy, SUM(ISNULL(b.PlanMatNakl, 0)) AS PlanMatNakl,
    SUM(b.SkutVynosy) AS SkutVynosy, SUM(b.SkutMatNakl) AS SkutMatNakl, SUM(b.PlanPridHodn) AS PlanPridHodn, SUM(b.SkutPridHodn) AS SkutPridHodn
FROM dbo.V_PridHodnPlanSkut_Mes a
    INNER JOIN dbo.V_PridHodnPlanSkut_Mes b ON b.Rok = a.Rok AND b.Mesiac <= a.Mesiac
GROUP BY a.Rok, a.Mesiac, a.Kod
GO

-- ===== Views: orders =====

-- The same order read from several yearly imports: roworder 1 is the one from the latest year.
-- DruhObj is found from the order number's third and fourth characters, as invoices find Agenda.
CREATE VIEW dbo.V_Obj_PohodaZluc
AS
SELECT p.KodObj, p.Spol, p.ID, p.RelTPObj, p.CisloZak, p.Cislo, p.SText, p.Datum, p.DatOd, p.DatDo, p.DatDod, p.RefAD, p.Firma, p.DatStorn,
    p.Pdoklad, p.Pozn, p.Pozn2, p.Kc0, p.Kc1, p.KcDPH1, p.Kc2, p.KcDPH2, p.Kc3, p.KcDPH3, p.Vyrizeno, p.BDodano, p.DatSave, p.SpoluBezDPH,
    p.SpoluDph, p.SpoluSDph, p.VPrHMZ, p.VPrMJ, p.RokPohoda,
    (SELECT COUNT(*) FROM dbo.T_Obj_Pohoda x
     WHERE x.Spol = p.Spol AND x.RelTPObj = p.RelTPObj AND x.Cislo = p.Cislo
         AND (x.RokPohoda > p.RokPohoda OR (x.RokPohoda = p.RokPohoda AND x.KodObj >= p.KodObj))) AS roworder,
    (SELECT MIN(d.KodDruhObjD) FROM dbo.T_Cis_DruhObjD d WHERE d.Spol = p.Spol AND d.TextKod = SUBSTRING(p.Cislo, 3, 2)) AS DruhObj
FROM dbo.T_Obj_Pohoda p
GO

-- The rows T_Obj is filled from: lookups, date parts from Datum, and the job number in the
-- production system (CisZakTPV1, at most 10 characters). OjbDAga is the order company 2 received
-- for an order company 1 sent it, ObjVnaAGA the order company 2 sent out for the same job.
CREATE VIEW dbo.V_Obj_Napln
AS
SELECT o.CisloZak, o.Cislo, o.SText, o.Datum, o.DatOd, o.DatDo, o.DatDod, o.RefAD, o.Firma, o.Pdoklad, o.Pozn, o.Pozn2, o.Kc0, o.Kc1, o.KcDPH1,
    o.Kc2, o.KcDPH2, o.Kc3, o.KcDPH3, o.Vyrizeno, o.BDodano, o.DatSave, o.DatStorn, o.RelTPObj, t.TypObj, o.DruhObj, d.DruhPopis,
    sd.DruhObjDPopis, o.SpoluSDph, o.SpoluDph, o.SpoluBezDPH,
    CAST(YEAR(o.Datum) AS nvarchar(4)) + '-' + CASE WHEN MONTH(o.Datum) < 10 THEN '0' ELSE '' END + CAST(MONTH(o.Datum) AS nvarchar(2)) AS DatumRokMes,
    YEAR(o.Datum) AS DatumRok,
    CAST(YEAR(o.Datum) AS nvarchar(4)) + '-W'
        + CASE WHEN DATEDIFF(day, DATEADD(year, YEAR(o.Datum) - 1900, 0), o.Datum) / 7 + 1 < 10 THEN '0' ELSE '' END
        + CAST(DATEDIFF(day, DATEADD(year, YEAR(o.Datum) - 1900, 0), o.Datum) / 7 + 1 AS nvarchar(2)) AS DatumRokTyzd,
    CAST(YEAR(o.Datum) AS nvarchar(4)) + '-Q' + CAST((MONTH(o.Datum) + 2) / 3 AS nvarchar(1)) AS DatumRokQ,
    CASE MONTH(o.Datum) WHEN 1 THEN '01-jan' WHEN 2 THEN '02-feb' WHEN 3 THEN '03-mar' WHEN 4 THEN '04-apr' WHEN 5 THEN '05-máj'
        WHEN 6 THEN '06-jún' WHEN 7 THEN '07-júl' WHEN 8 THEN '08-aug' WHEN 9 THEN '09-sep' WHEN 10 THEN '10-okt' WHEN 11 THEN '11-nov'
        WHEN 12 THEN '12-dec' END AS Mesiac,
    YEAR(o.Datum) AS Rok, 1 AS Pocet, s.SpolSkratka, s.SpolCelyNazov, o.Spol,
    CASE WHEN o.Spol = 1 AND o.RelTPObj = 2 THEN
        (SELECT MIN(a.Cislo) FROM dbo.T_Obj_PohodaZluc a WHERE a.Spol = 2 AND a.RelTPObj = 1 AND a.Pdoklad = o.Cislo) END AS OjbDAga,
    CASE WHEN o.Spol = 1 THEN
        (SELECT MIN(a.Cislo) FROM dbo.T_Obj_PohodaZluc a WHERE a.Spol = 2 AND a.RelTPObj = 2 AND a.CisloZak = o.CisloZak) END AS ObjVnaAGA,
    d.ZakazkaOdkial, zo.ZakOdkial, o.VPrMJ, o.VPrHMZ, o.ID, o.KodObj, o.RokPohoda, SUBSTRING(o.CisloZak, 1, 10) AS CisZakTPV1,
    d.Spol AS Spol_T_Cis_DruhObjD, o.CisloZak AS CisZakTPV
FROM dbo.T_Obj_PohodaZluc o
    LEFT JOIN dbo.T_Cis_DruhObjD d ON d.KodDruhObjD = o.DruhObj
    LEFT JOIN dbo.T_Cis_SpolDruhObjD sd ON sd.KodDruhObjD = d.SpolDruhObjO
    LEFT JOIN dbo.T_Cis_ObjD_ZakOdkial zo ON zo.KodZakOdkial = d.ZakazkaOdkial
    LEFT JOIN dbo.T_Cis_TypObj t ON t.KodTypObj = o.RelTPObj
    LEFT JOIN dbo.T_Cis_Spolocnosti s ON s.KodSpol = o.Spol
GO

CREATE VIEW dbo.V_Objednavky
AS
SELECT o.CisloZak, o.Cislo, o.SText, o.Datum, o.DatOd, o.DatDo, o.DatDod, o.RefAD, o.Firma, o.Pdoklad, o.Pozn, o.Pozn2, o.Kc0, o.Kc1, o.KcDPH1,
    o.Kc2, o.KcDPH2, o.Kc3, o.KcDPH3, o.Vyrizeno, o.BDodano, o.DatSave, o.DatStorn, o.RelTPObj, t.TypObj, o.DruhObj, d.DruhPopis,
    sd.DruhObjDPopis, o.SpoluSDph, o.SpoluDph, o.SpoluBezDPH, o.DatumRokMes, o.DatumRok, o.DatumRokTyzd, o.DatumRokQ, o.Mesiac, o.Rok, o.Pocet,
    s.SpolSkratka, s.SpolCelyNazov, o.Spol, d.ZakazkaOdkial, zo.ZakOdkial, o.VPrMJ, o.VPrHMZ, o.ID, o.KodObj, o.RokPohoda, o.CisloZakTPV,
    o.OjbDAga, o.ObjVnaAGA
FROM dbo.T_Obj o
    LEFT JOIN dbo.T_Cis_DruhObjD d ON d.KodDruhObjD = o.DruhObj
    LEFT JOIN dbo.T_Cis_SpolDruhObjD sd ON sd.KodDruhObjD = d.SpolDruhObjO
    LEFT JOIN dbo.T_Cis_ObjD_ZakOdkial zo ON zo.KodZakOdkial = d.ZakazkaOdkial
    LEFT JOIN dbo.T_Cis_TypObj t ON t.KodTypObj = o.RelTPObj
    LEFT JOIN dbo.T_Cis_Spolocnosti s ON s.KodSpol = o.Spol
GO

-- Per order: material issued and operations reported in production, invoiced sum and last
-- delivery date, material received. HodinyOper is NULL rather than 0, as callers divide by it.
CREATE VIEW dbo.V_ObjD_Vyhodnotenie
AS
SELECT o.CisloZak, o.Cislo, o.SText, o.Datum, o.DatOd, o.DatDo, o.DatDod, o.RefAD, o.Firma, o.Pdoklad, o.Pozn, o.Pozn2, o.CisloZakTPV,
    o.ZakOdkial, o.ZakazkaOdkial, o.OjbDAga, o.ObjVnaAGA, o.Spol, o.SpolCelyNazov, o.SpolSkratka, o.Mesiac, o.Rok, o.Pocet, o.DatumRokQ,
    o.DatumRokTyzd, o.DatumRok, o.DatumRokMes, o.SpoluBezDPH, o.SpoluDph, o.SpoluSDph, o.DruhObjDPopis, o.DruhPopis, o.DruhObj, o.TypObj,
    o.RelTPObj, o.DatStorn, o.DatSave, o.BDodano, o.Vyrizeno, o.KcDPH3, o.Kc3, o.KcDPH2, o.Kc2, o.KcDPH1, o.Kc1, o.Kc0,
    (SELECT SUM(v.cena) FROM dbo.T_TPV2000_VydMat_Full v WHERE v.id_zakazky = o.CisloZakTPV) AS SumaVydMat,
    (SELECT SUM(x.cena_oper) FROM dbo.T_TPV2000_OdvOper_Full x WHERE x.id_zakazky = o.CisloZakTPV) AS SumaOper,
    (SELECT SUM(f.SpoluBezDPH) FROM dbo.T_Fa f
     WHERE f.Spol = o.Spol AND f.CisloZak = o.CisloZak AND ((f.Agenda >= 1 AND f.Agenda <= 7) OR (f.Agenda >= 10 AND f.Agenda <= 12))) AS FaSpoluBezDPH,
    (SELECT MAX(f.DatZdPln) FROM dbo.T_Fa f
     WHERE f.Spol = o.Spol AND f.CisloZak = o.CisloZak AND ((f.Agenda >= 1 AND f.Agenda <= 7) OR (f.Agenda >= 10 AND f.Agenda <= 12))) AS DatDodFakt,
    o.VPrMJ, o.VPrHMZ, o.ObjVnaAGA AS ObjVnaZALTEZA, o.OjbDAga AS OjbDZalteza,
    (SELECT CASE WHEN SUM(x.cas_odvodu_hod) <> 0 THEN SUM(x.cas_odvodu_hod) END FROM dbo.T_TPV2000_OdvOper_Full x
     WHERE x.id_zakazky = o.CisloZakTPV) AS HodinyOper,
    o.ID, o.KodObj,
    (SELECT SUM(p.Kc) FROM dbo.V_Pohoda_Prijemky p WHERE p.CisloZAK = o.CisloZak AND p.Creator <> 'JU') AS SumPrijemky,
    o.RokPohoda
FROM dbo.V_Objednavky o
GO

-- ===== Views: production =====

CREATE VIEW dbo.V_Pracoviska
AS
SELECT p.CisloPracKalk, p.NazovPracoviska, k.pr, k.nazov, k.por, k.tp, p.KodPrac
FROM dbo.T_Pracoviska p
    LEFT JOIN dbo.T_Kalk_Pracoviska k ON k.pr = p.CisloPracKalk
GO

CREATE VIEW dbo.V_Operacie
AS
SELECT o.KodOper, o.Primary_id, o.Prikaz, o.ip, o.Co, o.Dop, o.Str, o.Tym, o.Tt, o.CasN, o.MzdyN, o.CasS, o.MzdyS, o.Naz, o.Ukon, o.Pozn, o.Kh,
    o.Tac, o.Tbc, o.Mac, o.Mbc, o.Tp, o.Pr, w.NazovPracoviska, ps.ks AS PostupKs, ps.naz AS PostupNaz, ps.cv AS PostupCv, ps.casn AS PostupCasN,
    ps.cass AS PostupCasS, ps.roz AS PostupRoz, ps.hot AS PostupHot, ps.ksh AS PostupKsh, pk.Ucet AS PrikazUcet, pk.Termin AS PrikazTermin,
    pk.DatV AS PrikazDatV, pk.DatK AS PrikazDatK, pk.Schv AS PrikazSchv, pk.Hod AS PrikazHod, pk.Hods AS PrikazHods, pk.Roz AS PrikazRoz,
    pk.Pop AS PrikazPop
FROM dbo.T_Operacie o
    LEFT JOIN dbo.T_Postupy ps ON ps.prikaz = o.Prikaz AND ps.ip = o.ip
    LEFT JOIN dbo.T_Prikazy pk ON pk.Prikaz = o.Prikaz
    LEFT JOIN dbo.T_Pracoviska w ON w.CisloPracKalk = o.Pr
GO

CREATE VIEW dbo.V_OperacieOdpis
AS
SELECT od.KODOdpisOper, od.Prikaz, od.Ip, od.Co, od.Pr, od.Prac, od.Tts, od.Cas, od.Kss, od.Kdy, od.Kon, od.Mzda, od.Por, od.Cislo,
    o.Naz AS Oper_Naz, o.Ukon AS Oper_Ukon, o.Pozn AS Oper_Pozn, o.CasN AS Oper_CasN, o.MzdyN AS Oper_MzdyN, o.CasS AS Oper_CasS,
    o.MzdyS AS Oper_MzdyS, ps.naz AS Post_Naz, o.Pr AS Oper_pr, MONTH(od.Kdy) AS KdyMesiac, YEAR(od.Kdy) AS KdyRok,
    CASE WHEN MONTH(od.Kdy) < 10 THEN '0' ELSE '' END + CAST(MONTH(od.Kdy) AS nvarchar(2)) + '/' + CAST(YEAR(od.Kdy) AS nvarchar(4)) AS KdyMesiacRok,
    od.Program, w.KodPrac, od.KodPrac_TPV2000, w.NazovPracoviska AS Pracoviska_nazov
FROM dbo.T_OperacieOdpis od
    LEFT JOIN dbo.T_Operacie o ON o.Prikaz = od.Prikaz AND o.ip = od.Ip AND o.Co = od.Co
    LEFT JOIN dbo.T_Postupy ps ON ps.prikaz = od.Prikaz AND ps.ip = od.Ip
    LEFT JOIN dbo.T_Pracoviska w ON w.CisloPracKalk = o.Pr
GO

CREATE VIEW dbo.V_OperacieOdpis_PoPracPoMes
AS
SELECT SUM(Cas) AS SumaSkutHod, KdyRok, KdyMesiac, KodPrac
FROM dbo.V_OperacieOdpis
GROUP BY KdyRok, KdyMesiac, KodPrac
GO

-- Per workplace plan and month: planned hours from the year plan's month column, actual hours
-- reported; output = hours x the workplace's rate.
CREATE VIEW dbo.V_VykVyrMesPrac_Insert
AS
SELECT pp.Rok, rm.Mesiac, pp.KodPrac, w.NazovPracoviska, w.CisloPracKalk, pp.Sadzba,
    ISNULL(s.SumaSkutHod, 0) AS SkutHod,
    ISNULL(CASE rm.Mesiac WHEN 1 THEN pp.PlanMes01 WHEN 2 THEN pp.PlanMes02 WHEN 3 THEN pp.PlanMes03 WHEN 4 THEN pp.PlanMes04
        WHEN 5 THEN pp.PlanMes05 WHEN 6 THEN pp.PlanMes06 WHEN 7 THEN pp.PlanMes07 WHEN 8 THEN pp.PlanMes08 WHEN 9 THEN pp.PlanMes09
        WHEN 10 THEN pp.PlanMes10 WHEN 11 THEN pp.PlanMes11 WHEN 12 THEN pp.PlanMes12 END, 0) AS PlanHod,
    ISNULL(s.SumaSkutHod, 0) * ISNULL(pp.Sadzba, 0) AS SkutVyk,
    ISNULL(CASE rm.Mesiac WHEN 1 THEN pp.PlanMes01 WHEN 2 THEN pp.PlanMes02 WHEN 3 THEN pp.PlanMes03 WHEN 4 THEN pp.PlanMes04
        WHEN 5 THEN pp.PlanMes05 WHEN 6 THEN pp.PlanMes06 WHEN 7 THEN pp.PlanMes07 WHEN 8 THEN pp.PlanMes08 WHEN 9 THEN pp.PlanMes09
        WHEN 10 THEN pp.PlanMes10 WHEN 11 THEN pp.PlanMes11 WHEN 12 THEN pp.PlanMes12 END, 0) * ISNULL(pp.Sadzba, 0) AS PlanVyk
FROM dbo.T_Pracoviska_Plan_Rocny pp
    INNER JOIN dbo.T_Cis_RokyMesiace rm ON rm.Rok = pp.Rok
    LEFT JOIN dbo.T_Pracoviska w ON w.KodPrac = pp.KodPrac
    LEFT JOIN dbo.V_OperacieOdpis_PoPracPoMes s ON s.KdyRok = pp.Rok AND s.KdyMesiac = rm.Mesiac AND s.KodPrac = pp.KodPrac
GO

CREATE VIEW dbo.V_VykVyrMes
AS
SELECT Rok, Mesiac, SUM(PlanHod) AS PlanHod, SUM(PlanVyk) AS PlanVyk, SUM(SkutHod) AS SkutHod, SUM(SkutVyk) AS SkutVyk,
    SUM(KritVyk) AS KritVyk, SUM(KritHod) AS KritHod, CASE WHEN SUM(PlanVyk) <> 0 THEN 100.0 * SUM(SkutVyk) / SUM(PlanVyk) END AS PercVyk
FROM dbo.T_VykVyrMesPrac
GROUP BY Rok, Mesiac
GO

-- All 12 months of every year, months without rows as 0.
CREATE VIEW dbo.V_VykVyrMes_Dopl
AS
SELECT rm.Rok, rm.Mesiac, ISNULL(v.PlanHod, 0) AS PlanHod, ISNULL(v.PlanVyk, 0) AS PlanVyk, ISNULL(v.SkutHod, 0) AS SkutHod,
    ISNULL(v.SkutVyk, 0) AS SkutVyk, v.PercVyk,
    ISNULL(v.KritVyk, 0) AS KritVyk, ISNULL(v.KritHod, 0) AS KritHod
FROM dbo.T_Cis_RokyMesiace rm
    LEFT JOIN dbo.V_VykVyrMes v ON v.Rok = rm.Rok AND v.Mesiac = rm.Mesiac
GO

CREATE VIEW dbo.V_VykVyrMes_Kumul
AS
SELECT a.Rok, a.Mesiac, SUM(b.PlanHod) AS PlanHod, SUM(b.PlanVyk) AS PlanVyk, SUM(b.SkutHod) AS SkutHod, SUM(b.SkutVyk) AS SkutVyk
FROM dbo.V_VykVyrMes_Dopl a
    INNER JOIN dbo.V_VykVyrMes_Dopl b ON b.Rok = a.Rok AND b.Mesiac <= a.Mesiac
GROUP BY a.Rok, a.Mesiac
GO

-- PercVyk is 0 while there is no plan yet: the dials of F_VykonyMesacneKum and F_VykonyTlac read it as a number.
CREATE VIEW dbo.V_VykVyrMes_Kumul_Dopl
AS
SELECT Rok, Mesiac, PlanHod, PlanVyk, SkutHod, SkutVyk, CASE WHEN PlanVyk <> 0 THEN 100.0 * SkutVyk / PlanVyk ELSE 0 END AS PercVyk,
    SkutVyk - PlanVyk AS KritVyk, SkutHod - PlanHod AS KritHod
FROM dbo.V_VykVyrMes_Kumul
GO

-- One row per workplace year plan, with each month's planned and actual hours and output.
CREATE VIEW dbo.V_PlanVykonMesPracStlpec_Dopln
AS
SELECT pp.KodPlanPrac, pp.Rok, pp.KodPrac, pp.Sadzba, pp.PriemPlanHodin,
    ISNULL(pp.PlanMes01, 0) AS PlanMes01, ISNULL(pp.PlanMes02, 0) AS PlanMes02, ISNULL(pp.PlanMes03, 0) AS PlanMes03,
    ISNULL(pp.PlanMes04, 0) AS PlanMes04, ISNULL(pp.PlanMes05, 0) AS PlanMes05, ISNULL(pp.PlanMes06, 0) AS PlanMes06,
    ISNULL(pp.PlanMes07, 0) AS PlanMes07, ISNULL(pp.PlanMes08, 0) AS PlanMes08, ISNULL(pp.PlanMes09, 0) AS PlanMes09,
    ISNULL(pp.PlanMes10, 0) AS PlanMes10, ISNULL(pp.PlanMes11, 0) AS PlanMes11, ISNULL(pp.PlanMes12, 0) AS PlanMes12,
    ISNULL(SUM(CASE WHEN o.KdyMesiac = 1 THEN o.Cas END), 0) AS SkutHod01, ISNULL(SUM(CASE WHEN o.KdyMesiac = 2 THEN o.Cas END), 0) AS SkutHod02,
    ISNULL(SUM(CASE WHEN o.KdyMesiac = 3 THEN o.Cas END), 0) AS SkutHod03, ISNULL(SUM(CASE WHEN o.KdyMesiac = 4 THEN o.Cas END), 0) AS SkutHod04,
    ISNULL(SUM(CASE WHEN o.KdyMesiac = 5 THEN o.Cas END), 0) AS SkutHod05, ISNULL(SUM(CASE WHEN o.KdyMesiac = 6 THEN o.Cas END), 0) AS SkutHod06,
    ISNULL(SUM(CASE WHEN o.KdyMesiac = 7 THEN o.Cas END), 0) AS SkutHod07, ISNULL(SUM(CASE WHEN o.KdyMesiac = 8 THEN o.Cas END), 0) AS SkutHod08,
    ISNULL(SUM(CASE WHEN o.KdyMesiac = 9 THEN o.Cas END), 0) AS SkutHod09, ISNULL(SUM(CASE WHEN o.KdyMesiac = 10 THEN o.Cas END), 0) AS SkutHod10,
    ISNULL(SUM(CASE WHEN o.KdyMesiac = 11 THEN o.Cas END), 0) AS SkutHod11, ISNULL(SUM(CASE WHEN o.KdyMesiac = 12 THEN o.Cas END), 0) AS SkutHod12,
    ISNULL(pp.PlanMes01, 0) * ISNULL(pp.Sadzba, 0) AS VykonPlan01, ISNULL(pp.PlanMes02, 0) * ISNULL(pp.Sadzba, 0) AS VykonPlan02,
    ISNULL(pp.PlanMes03, 0) * ISNULL(pp.Sadzba, 0) AS VykonPlan03, ISNULL(pp.PlanMes04, 0) * ISNULL(pp.Sadzba, 0) AS VykonPlan04,
    ISNULL(pp.PlanMes05, 0) * ISNULL(pp.Sadzba, 0) AS VykonPlan05, ISNULL(pp.PlanMes06, 0) * ISNULL(pp.Sadzba, 0) AS VykonPlan06,
    ISNULL(pp.PlanMes07, 0) * ISNULL(pp.Sadzba, 0) AS VykonPlan07, ISNULL(pp.PlanMes08, 0) * ISNULL(pp.Sadzba, 0) AS VykonPlan08,
    ISNULL(pp.PlanMes09, 0) * ISNULL(pp.Sadzba, 0) AS VykonPlan09, ISNULL(pp.PlanMes10, 0) * ISNULL(pp.Sadzba, 0) AS VykonPlan10,
    ISNULL(pp.PlanMes11, 0) * ISNULL(pp.Sadzba, 0) AS VykonPlan11, ISNULL(pp.PlanMes12, 0) * ISNULL(pp.Sadzba, 0) AS VykonPlan12,
    ISNULL(SUM(CASE WHEN o.KdyMesiac = 1 THEN o.Cas END), 0) * ISNULL(pp.Sadzba, 0) AS VykonSkut01,
    ISNULL(SUM(CASE WHEN o.KdyMesiac = 2 THEN o.Cas END), 0) * ISNULL(pp.Sadzba, 0) AS VykonSkut02,
    ISNULL(SUM(CASE WHEN o.KdyMesiac = 3 THEN o.Cas END), 0) * ISNULL(pp.Sadzba, 0) AS VykonSkut03,
    ISNULL(SUM(CASE WHEN o.KdyMesiac = 4 THEN o.Cas END), 0) * ISNULL(pp.Sadzba, 0) AS VykonSkut04,
    ISNULL(SUM(CASE WHEN o.KdyMesiac = 5 THEN o.Cas END), 0) * ISNULL(pp.Sadzba, 0) AS VykonSkut05,
    ISNULL(SUM(CASE WHEN o.KdyMesiac = 6 THEN o.Cas END), 0) * ISNULL(pp.Sadzba, 0) AS VykonSkut06,
    ISNULL(SUM(CASE WHEN o.KdyMesiac = 7 THEN o.Cas END), 0) * ISNULL(pp.Sadzba, 0) AS VykonSkut07,
    ISNULL(SUM(CASE WHEN o.KdyMesiac = 8 THEN o.Cas END), 0) * ISNULL(pp.Sadzba, 0) AS VykonSkut08,
    ISNULL(SUM(CASE WHEN o.KdyMesiac = 9 THEN o.Cas END), 0) * ISNULL(pp.Sadzba, 0) AS VykonSkut09,
    ISNULL(SUM(CASE WHEN o.KdyMesiac = 10 THEN o.Cas END), 0) * ISNULL(pp.Sadzba, 0) AS VykonSkut10,
    ISNULL(SUM(CASE WHEN o.KdyMesiac = 11 THEN o.Cas END), 0) * ISNULL(pp.Sadzba, 0) AS VykonSkut11,
    ISNULL(SUM(CASE WHEN o.KdyMesiac = 12 THEN o.Cas END), 0) * ISNULL(pp.Sadzba, 0) AS VykonSkut12,
    w.NazovPracoviska
FROM dbo.T_Pracoviska_Plan_Rocny pp
    LEFT JOIN dbo.T_Pracoviska w ON w.KodPrac = pp.KodPrac
    LEFT JOIN dbo.V_OperacieOdpis o ON o.KodPrac = pp.KodPrac AND o.KdyRok = pp.Rok
GROUP BY pp.KodPlanPrac, pp.Rok, pp.KodPrac, pp.Sadzba, pp.PriemPlanHodin, pp.PlanMes01, pp.PlanMes02, pp.PlanMes03, pp.PlanMes04, pp.PlanMes05,
    pp.PlanMes06, pp.PlanMes07, pp.PlanMes08, pp.PlanMes09, pp.PlanMes10, pp.PlanMes11, pp.PlanMes12, w.NazovPracoviska
GO

-- ===== Views: welding machines =====

-- Times are in seconds and energy in kJ.
CREATE VIEW dbo.V_ZvarackyZaznamy
AS
SELECT z.Kod, z.CasZvarania, z.StartovaciCas, z.RealnyPrud, z.RealneNapatie, z.RealnyVykon, z.RealnaEnergia, z.OdberPrudu, z.SilaMotora,
    z.DruhZaznamu, z.RealnaRychlostPosuvu, z.VyrobenyDielec, z.Pracovnik, z.Zvaracka, z.Zapnutie, z.Vypnutie,
    YEAR(z.StartovaciCas) AS rok, MONTH(z.StartovaciCas) AS mesiac, DAY(z.StartovaciCas) AS den,
    DATEDIFF(day, DATEADD(year, YEAR(z.StartovaciCas) - 1900, 0), z.StartovaciCas) / 7 + 1 AS Tyzden,
    CAST(YEAR(z.StartovaciCas) AS nvarchar(4)) + '-' + CASE WHEN MONTH(z.StartovaciCas) < 10 THEN '0' ELSE '' END
        + CAST(MONTH(z.StartovaciCas) AS nvarchar(2)) + '-' + CASE WHEN DAY(z.StartovaciCas) < 10 THEN '0' ELSE '' END
        + CAST(DAY(z.StartovaciCas) AS nvarchar(2)) AS datum,
    z.RealnaEnergia / 3600.0 AS Spotreba_kW_hod, z.PocetChyb16711, z.PocetChyb16712, z.CasZvarania / 60.0 AS CasZvaraniaMin,
    z.CasZvarania / 3600.0 AS CasZvaraniaHod, z.PocetChyb99999, z.DobaChoduStroja, z.DobaChoduStroja / 60.0 AS DobaChoduStrojaMin,
    z.DobaChoduStroja / 3600.0 AS DobaChoduStrojaHod, z.VypnutieNormal, z.VypnutieChyba, z.PocetChyb11124, z.PocetChyb11216, z.PocetChyb382,
    z.DobaVChybe, z.DobaVUdrzbe, z.DobaVChybe / 60.0 AS DobaVChybeMin, z.DobaVChybe / 3600.0 AS DobaVChybeHod, z.DobaVUdrzbe / 60.0 AS DobaVUdrzbeMin,
    z.DobaVUdrzbe / 3600.0 AS DobaVUdrzbeHod, z.ChybaPrerusenieUzivatelom
FROM dbo.T_ZvarackyZaznamy z
GO

-- One row per day: parts made, the first switch-on and the last switch-off.
CREATE VIEW dbo.V_ZvarackyZaznamyPoDnoch
AS
SELECT DATEADD(day, DATEDIFF(day, 0, StartovaciCas), 0) AS Datum, MIN(Zvaracka) AS Zvaracka, SUM(VyrobenyDielec) AS VyrobenychDielcov,
    MIN(CASE WHEN Zapnutie = 1 THEN StartovaciCas END) AS CasZapnutiaStroja, MAX(CASE WHEN Vypnutie = 1 THEN StartovaciCas END) AS CasVypnutiaStroja,
    YEAR(MIN(StartovaciCas)) AS Rok, MONTH(MIN(StartovaciCas)) AS Mesiac, DAY(MIN(StartovaciCas)) AS den
FROM dbo.T_ZvarackyZaznamy
WHERE StartovaciCas IS NOT NULL
GROUP BY DATEADD(day, DATEDIFF(day, 0, StartovaciCas), 0)
GO

-- ===== Procedures =====

CREATE PROCEDURE dbo.akt_cas
    @akt_cas datetime OUTPUT
AS
BEGIN
    SET @akt_cas = GETDATE()
END
GO

-- A new file record of a firm (module 1) or a contact (module 2); Cesta is its folder.
CREATE PROCEDURE dbo.NewSuborZazn
    @KodModul int,
    @KodVyt int,
    @KodEnt int,
    @NazovSuboru nvarchar(500),
    @KodTypSubor int = NULL,
    @KodSubor int OUTPUT
AS
BEGIN
    INSERT INTO dbo.T_Subory (KodModul, KodTypSubor, KodFirmy, KodKontakt, NazovSuboru, Vyt, DatVyt)
    VALUES (@KodModul, @KodTypSubor, CASE WHEN @KodModul = 1 THEN @KodEnt END, CASE WHEN @KodModul = 2 THEN @KodEnt END, @NazovSuboru, @KodVyt, GETDATE())
    SET @KodSubor = SCOPE_IDENTITY()
    UPDATE dbo.T_Subory SET Cesta = dbo.CestaSubor(@KodSubor, 2) WHERE KodSubor = @KodSubor
END
GO

-- Orders from the accounting databases of company 1 (Pohoda1) and 2 (Pohoda2): every year that has
-- a connection row in T_Cis_PripRet, from T_Cis_Ini.ObjRokAutoImport on, is read again into
-- T_Obj_Pohoda; then the merged orders (T_Obj_PohodaZluc) and the final orders (T_Obj) are rebuilt.
CREATE PROCEDURE dbo.ImportObjednavok
AS
BEGIN
    DECLARE @OdRoku int
    SELECT @OdRoku = ObjRokAutoImport FROM dbo.T_Cis_Ini WHERE KodCisIni = 0
    SET @OdRoku = ISNULL(@OdRoku, 0)

    DELETE FROM dbo.T_Obj_Pohoda WHERE Spol = 1 AND RokPohoda >= @OdRoku AND RokPohoda IN (SELECT Rok FROM dbo.T_Cis_PripRet WHERE Spol = 1)
    INSERT INTO dbo.T_Obj_Pohoda (Spol, ID, RelTPObj, CisloZak, Cislo, SText, Datum, DatOd, DatDo, DatDod, RefAD, Firma, DatStorn, Pdoklad, Pozn, Pozn2,
        Kc0, Kc1, KcDPH1, Kc2, KcDPH2, Kc3, KcDPH3, Vyrizeno, BDodano, DatSave, VPrHMZ, VPrMJ, RokPohoda)
    SELECT 1, o.ID, o.RelTPObj, o.CisloZak, o.Cislo, o.SText, o.Datum, o.DatOd, o.DatDo, o.DatDod, o.RefAD, o.Firma, o.DatStorn, o.PDoklad, o.Pozn,
        o.Pozn2, o.Kc0, o.Kc1, o.KcDPH1, o.Kc2, o.KcDPH2, o.Kc3, o.KcDPH3, o.Vyrizeno, o.BDodano, o.DatSave, NULL, NULL, r.Rok
    FROM Pohoda1.dbo.Obj o
        INNER JOIN dbo.T_Cis_PripRet r ON r.Spol = 1 AND r.Rok = YEAR(o.Datum)
    WHERE r.Rok >= @OdRoku

    DELETE FROM dbo.T_Obj_Pohoda WHERE Spol = 2 AND RokPohoda >= @OdRoku AND RokPohoda IN (SELECT Rok FROM dbo.T_Cis_PripRet WHERE Spol = 2)
    INSERT INTO dbo.T_Obj_Pohoda (Spol, ID, RelTPObj, CisloZak, Cislo, SText, Datum, DatOd, DatDo, DatDod, RefAD, Firma, DatStorn, Pdoklad, Pozn, Pozn2,
        Kc0, Kc1, KcDPH1, Kc2, KcDPH2, Kc3, KcDPH3, Vyrizeno, BDodano, DatSave, VPrHMZ, VPrMJ, RokPohoda)
    SELECT 2, o.ID, o.RelTPObj, o.CisloZak, o.Cislo, o.SText, o.Datum, o.DatOd, o.DatDo, o.DatDod, o.RefAD, o.Firma, o.DatStorn, o.PDoklad, o.Pozn,
        o.Pozn2, o.Kc0, o.Kc1, o.KcDPH1, o.Kc2, o.KcDPH2, o.Kc3, o.KcDPH3, o.Vyrizeno, o.BDodano, o.DatSave, o.VPrHMZ, o.VPrMJ, r.Rok
    FROM Pohoda2.dbo.Obj o
        INNER JOIN dbo.T_Cis_PripRet r ON r.Spol = 2 AND r.Rok = YEAR(o.Datum)
    WHERE r.Rok >= @OdRoku

    DELETE FROM dbo.T_Obj_PohodaZluc
    INSERT INTO dbo.T_Obj_PohodaZluc (Spol, ID, RelTPObj, DruhObj, CisloZak, Cislo, SText, Datum, DatOd, DatDo, DatDod, RefAD, Firma, DatStorn,
        Pdoklad, Pozn, Pozn2, Kc0, Kc1, KcDPH1, Kc2, KcDPH2, Kc3, KcDPH3, Vyrizeno, BDodano, DatSave, SpoluBezDPH, SpoluDph, SpoluSDph, VPrHMZ,
        VPrMJ, RokPohoda)
    SELECT Spol, ID, RelTPObj, DruhObj, CisloZak, Cislo, SText, Datum, DatOd, DatDo, DatDod, RefAD, Firma, DatStorn, Pdoklad, Pozn, Pozn2, Kc0,
        Kc1, KcDPH1, Kc2, KcDPH2, Kc3, KcDPH3, Vyrizeno, BDodano, DatSave, SpoluBezDPH, SpoluDph, SpoluSDph, VPrHMZ, VPrMJ, RokPohoda
    FROM dbo.V_Obj_PohodaZluc
    WHERE roworder = 1

    DELETE FROM dbo.T_Obj
    INSERT INTO dbo.T_Obj (Spol, ID, DruhObj, RelTPObj, CisloZak, Cislo, SText, Datum, DatOd, DatDo, DatDod, RefAD, Firma, DatStorn, Pdoklad,
        Pozn, Pozn2, Kc0, Kc1, KcDPH1, Kc2, KcDPH2, Kc3, KcDPH3, Vyrizeno, BDodano, DatSave, SpoluBezDPH, SpoluDph, SpoluSDph, VPrHMZ, VPrMJ,
        RokPohoda, CisloZakTPV, DatumRokMes, DatumRok, DatumRokTyzd, DatumRokQ, Mesiac, Rok, Pocet, OjbDAga, ObjVnaAGA)
    SELECT Spol, ID, DruhObj, RelTPObj, CisloZak, Cislo, SText, Datum, DatOd, DatDo, DatDod, RefAD, Firma, DatStorn, Pdoklad, Pozn, Pozn2, Kc0,
        Kc1, KcDPH1, Kc2, KcDPH2, Kc3, KcDPH3, Vyrizeno, BDodano, DatSave, SpoluBezDPH, SpoluDph, SpoluSDph, VPrHMZ, VPrMJ, RokPohoda,
        CisZakTPV1, DatumRokMes, DatumRok, DatumRokTyzd, DatumRokQ, Mesiac, Rok, Pocet, OjbDAga, ObjVnaAGA
    FROM dbo.V_Obj_Napln

    UPDATE dbo.T_CasAktualizacie SET Obj = GETDATE() WHERE KodAkt = 0
END
GO

-- Production data from the production system (TPV2000): snapshots of reported operations and
-- issued material, workplaces, and for every job there its order (T_Prikazy), production orders
-- (T_Postupy), planned operations (T_Operacie) and reported operations (T_OperacieOdpis,
-- Program = 1); then the monthly output per workplace (T_VykVyrMesPrac) is computed again.
CREATE PROCEDURE dbo.TPV2000_Import
AS
BEGIN
    DELETE FROM dbo.T_TPV2000_OdvOper_Full
    INSERT INTO dbo.T_TPV2000_OdvOper_Full (ks_plan, id_vp, stav_vp, klic_polozky, cislo_polozky, klic_zakazky, id_zakazky, stav_zakazky, objednavka,
        popis_zakazky, nazev_partnera, termin_zakazky, klic_vp, cislo_operace, klic_pracoviste, cislo_pracoviste, nazev_pracoviste,
        mnozstvi_dokoncene, cas_odvodu_hod, cena_oper, jmeno_pracovnika, klic_pracovnika, datum_tran, createdate)
    SELECT ks_plan, id_vp, stav_vp, klic_polozky, cislo_polozky, klic_zakazky, id_zakazky, stav_zakazky, objednavka, popis_zakazky,
        nazev_partnera, termin_zakazky, klic_vp, cislo_operace, klic_pracoviste, cislo_pracoviste, SUBSTRING(nazev_pracoviste, 1, 30),
        mnozstvi_dokoncene, cas_odvodu_hod, cena_oper, jmeno_pracovnika, klic_pracovnika, datum_tran, createdate
    FROM dbo.TPV2000_OdvOper_Full

    DELETE FROM dbo.T_TPV2000_VydMat_Full
    INSERT INTO dbo.T_TPV2000_VydMat_Full (ks_plan, id_vp, stav_vp, klic_polozky, cislo_polozky, mnozstvi, zkratka_mj, cena_mj, cena, klic_zakazky,
        id_zakazky, stav_zakazky, objednavka, popis_zakazky, nazev_partnera, termin_zakazky)
    SELECT ks_plan, id_vp, stav_vp, klic_polozky, cislo_polozky, mnozstvi, zkratka_mj, cena_mj, cena, klic_zakazky, id_zakazky, stav_zakazky,
        objednavka, popis_zakazky, nazev_partnera, termin_zakazky
    FROM dbo.TPV2000_VydMat_Full

    UPDATE k SET nazov = SUBSTRING(w.nazev_pracoviste, 1, 50), tp = w.hod_naklady
    FROM dbo.T_Kalk_Pracoviska k INNER JOIN TPV2000.dbo.pracoviste w ON w.cislo_pracoviste = k.pr
    INSERT INTO dbo.T_Kalk_Pracoviska (pr, nazov, por, tp)
    SELECT w.cislo_pracoviste, SUBSTRING(w.nazev_pracoviste, 1, 50), w.klic_pracoviste, w.hod_naklady
    FROM TPV2000.dbo.pracoviste w
    WHERE NOT EXISTS (SELECT * FROM dbo.T_Kalk_Pracoviska k WHERE k.pr = w.cislo_pracoviste)
    INSERT INTO dbo.T_Pracoviska (KodPrac, CisloPracKalk, NazovPracoviska)
    SELECT w.klic_pracoviste, w.cislo_pracoviste, w.nazev_pracoviste
    FROM TPV2000.dbo.pracoviste w
    WHERE NOT EXISTS (SELECT * FROM dbo.T_Pracoviska p WHERE p.CisloPracKalk = w.cislo_pracoviste OR p.KodPrac = w.klic_pracoviste)

    DELETE FROM dbo.T_OperacieOdpis WHERE Program = 1
    DELETE FROM dbo.T_Operacie WHERE Prikaz IN (SELECT id_zakazky FROM TPV2000.dbo.zakazky)
    DELETE FROM dbo.T_Postupy WHERE prikaz IN (SELECT id_zakazky FROM TPV2000.dbo.zakazky)
    DELETE FROM dbo.T_Prikazy WHERE Prikaz IN (SELECT id_zakazky FROM TPV2000.dbo.zakazky)

    INSERT INTO dbo.T_Prikazy (Prikaz, Ucet, Termin, Hod, MzdyN, Hods, MzdyS, CenaM, Pop)
    SELECT z.id_zakazky, SUBSTRING(z.objednavka, 1, 50), z.termin_zakazky,
        (SELECT SUM(op.cas_oper_plan) FROM TPV2000.dbo.operace_vp op INNER JOIN TPV2000.dbo.vyrobni_prikazy vp ON vp.klic_vp = op.klic_vp
         WHERE vp.klic_zakazky = z.klic_zakazky),
        (SELECT SUM(op.cena_oper_plan) FROM TPV2000.dbo.operace_vp op INNER JOIN TPV2000.dbo.vyrobni_prikazy vp ON vp.klic_vp = op.klic_vp
         WHERE vp.klic_zakazky = z.klic_zakazky),
        (SELECT SUM(x.cas_odvodu_hod) FROM dbo.T_TPV2000_OdvOper_Full x WHERE x.klic_zakazky = z.klic_zakazky),
        (SELECT SUM(x.cena_oper) FROM dbo.T_TPV2000_OdvOper_Full x WHERE x.klic_zakazky = z.klic_zakazky),
        (SELECT SUM(v.cena) FROM dbo.T_TPV2000_VydMat_Full v WHERE v.klic_zakazky = z.klic_zakazky),
        z.popis_zakazky
    FROM TPV2000.dbo.zakazky z

    INSERT INTO dbo.T_Postupy (prikaz, ip, ks, naz, cv, casn, cass, mzdyn, mzdys, hot)
    SELECT z.id_zakazky, vp.id_vp, vp.ks_plan, SUBSTRING(pol.nazev_polozky, 1, 50), SUBSTRING(pol.cislo_polozky, 1, 50),
        (SELECT SUM(op.cas_oper_plan) FROM TPV2000.dbo.operace_vp op WHERE op.klic_vp = vp.klic_vp),
        (SELECT SUM(x.cas_odvodu_hod) FROM dbo.T_TPV2000_OdvOper_Full x WHERE x.klic_vp = vp.klic_vp),
        (SELECT SUM(op.cena_oper_plan) FROM TPV2000.dbo.operace_vp op WHERE op.klic_vp = vp.klic_vp),
        (SELECT SUM(x.cena_oper) FROM dbo.T_TPV2000_OdvOper_Full x WHERE x.klic_vp = vp.klic_vp),
        vp.stav_vp
    FROM TPV2000.dbo.vyrobni_prikazy vp
        INNER JOIN TPV2000.dbo.zakazky z ON z.klic_zakazky = vp.klic_zakazky
        LEFT JOIN TPV2000.dbo.polozky pol ON pol.klic_polozky = vp.klic_polozky

    INSERT INTO dbo.T_Operacie (Primary_id, Prikaz, ip, Co, Pr, Naz, CasN, MzdyN, CasS, MzdyS)
    SELECT op.klic_vp_oper, z.id_zakazky, vp.id_vp, op.cislo_operace, w.cislo_pracoviste, op.popis_operace, op.cas_oper_plan, op.cena_oper_plan,
        (SELECT SUM(o.cas_odvodu_hod) FROM TPV2000.dbo.odvody o WHERE o.klic_vp_oper = op.klic_vp_oper),
        (SELECT SUM(o.cena_oper) FROM TPV2000.dbo.odvody o WHERE o.klic_vp_oper = op.klic_vp_oper)
    FROM TPV2000.dbo.operace_vp op
        INNER JOIN TPV2000.dbo.vyrobni_prikazy vp ON vp.klic_vp = op.klic_vp
        INNER JOIN TPV2000.dbo.zakazky z ON z.klic_zakazky = vp.klic_zakazky
        LEFT JOIN TPV2000.dbo.pracoviste w ON w.klic_pracoviste = op.klic_pracoviste

    INSERT INTO dbo.T_OperacieOdpis (Prikaz, Ip, Co, Prac, Cas, Kss, Kdy, Mzda, Program, KodPrac_TPV2000)
    SELECT zakid, id_vp, cislo_operace, SUBSTRING(jmeno_pracovnika, 1, 50), cas_odvodu_hod, mnozstvi_dokoncene, datum_tran, cena_oper, 1,
        klic_pracoviste
    FROM dbo.TPV2000_OdvOper

    DELETE FROM dbo.T_VykVyrMesPrac
    INSERT INTO dbo.T_VykVyrMesPrac (Rok, Mesiac, KodPrac, NazovPracoviska, CisloPracKalk, PlanHod, PlanVyk, SkutHod, SkutVyk)
    SELECT Rok, Mesiac, KodPrac, SUBSTRING(NazovPracoviska, 1, 50), CisloPracKalk, PlanHod, PlanVyk, SkutHod, SkutVyk
    FROM dbo.V_VykVyrMesPrac_Insert

    UPDATE dbo.T_CasAktualizacie SET Kalk = GETDATE() WHERE KodAkt = 0
END
GO

-- ===== Rows the program relies on =====

INSERT INTO dbo.T_Cis_DruhyPrist (KodDruhPrist, Prist, PristSkratka) VALUES (0, N'Bez prístupu', N'-'), (1, N'Čítanie', N'Č'), (2, N'Úplný prístup', N'Ú')
GO

INSERT INTO dbo.T_Uzivatelia (Aktiv, Login, Meno, Inicialy, PristProgram, Admin, Heslo, PristVyroba, PristTrzby, PristObj, PristUctDennik, AutoImport, DatVyt)
VALUES (1, N'admin', N'Administrátor', N'AD', 1, 1, N'admin', 2, 2, 2, 2, 1, GETDATE())
GO

-- The automatic imports read this year and the last one.
INSERT INTO dbo.T_Cis_Ini (KodCisIni, AutoImportRok1, AutoImportRok2, BeziImport, RunAutoImport, AutoImportHodina, AutoImportMinuta)
VALUES (0, CAST(YEAR(GETDATE()) AS nvarchar(4)), CAST(YEAR(GETDATE()) - 1 AS nvarchar(4)), 0, 0, 22, 0)
GO

INSERT INTO dbo.T_CasAktualizacie (KodAkt) VALUES (0)
GO

INSERT INTO dbo.T_Cis_Spolocnosti (KodSpol, SpolSkratka, SpolCelyNazov) VALUES (1, N'Alfa', N'Alfa s.r.o.'), (2, N'Beta', N'Beta s.r.o.')
GO

INSERT INTO dbo.T_KoefZavOdPriemVykonov (Mesiac, Koeficient)
VALUES (1, 1), (2, 1), (3, 1), (4, 1), (5, 1), (6, 1), (7, 1), (8, 1), (9, 1), (10, 1), (11, 1), (12, 1)
GO

INSERT INTO dbo.T_Cis_Roky (Rok)
VALUES (2000), (2001), (2002), (2003), (2004), (2005), (2006), (2007), (2008), (2009), (2010), (2011), (2012), (2013), (2014), (2015), (2016),
    (2017), (2018), (2019), (2020), (2021), (2022), (2023), (2024), (2025), (2026), (2027), (2028), (2029), (2030), (2031), (2032), (2033),
    (2034), (2035), (2036), (2037), (2038), (2039), (2040), (2041), (2042), (2043), (2044), (2045), (2046), (2047), (2048), (2049), (2050)
GO

INSERT INTO dbo.T_Cis_RokyMesiace (Rok, Mesiac)
SELECT r.Rok, k.Mesiac FROM dbo.T_Cis_Roky r INNER JOIN dbo.T_KoefZavOdPriemVykonov k ON k.Mesiac >= 1
GO

INSERT INTO dbo.T_Cis_Moduly (KodModul, ModulSkratka, Modul, Adresar) VALUES (1, N'FIR', N'Firmy', N'Firmy'), (2, N'KON', N'Kontakty', N'Kontakty')
GO

INSERT INTO dbo.T_Cis_Agendy (DruhAgendy)
VALUES (N'Výrobky'), (N'Služby'), (N'Tovar'), (N'Materiál'), (N'Montáž'), (N'Servis'), (N'Ostatné tržby'), (N'Zálohové faktúry'),
    (N'Vnútropodnikové faktúry'), (N'Výrobky - export'), (N'Služby - export'), (N'Tovar - export')
GO

INSERT INTO dbo.T_Cis_Staty (Stat, KodPohoda) VALUES (N'Slovensko', 1), (N'Česko', 2), (N'Rakúsko', 3), (N'Nemecko', 4), (N'Maďarsko', 5), (N'Poľsko', 6)
GO

INSERT INTO dbo.T_Cis_PravFormy (PravForma, PovinIco)
VALUES (N's.r.o.', 1), (N'a.s.', 1), (N'k.s.', 1), (N'v.o.s.', 1), (N'Živnostník', 1), (N'Fyzická osoba', 0)
GO

INSERT INTO dbo.T_Cis_Tituly (Titul, PredZa)
VALUES (N'Ing.', 1), (N'Mgr.', 1), (N'Bc.', 1), (N'JUDr.', 1), (N'MUDr.', 1), (N'RNDr.', 1), (N'doc.', 1), (N'prof.', 1), (N'PhD.', 2), (N'CSc.', 2), (N'MBA', 2)
GO

INSERT INTO dbo.T_Cis_TypyKont (TypKont) VALUES (N'Návšteva'), (N'Telefonát'), (N'E-mail'), (N'Stretnutie'), (N'Iné')
GO

INSERT INTO dbo.T_Cis_ZdrojeFirmy (KodZdrojFirmy, ZdrojFirmy) VALUES (1, N'Odporúčanie'), (2, N'Internet'), (3, N'Veľtrh'), (4, N'Iné')
GO

INSERT INTO dbo.T_Cis_VznikFirmy (KodVznikFirmy, Vznik) VALUES (1, N'Import z Pohody Alfa'), (2, N'Import z Pohody Beta')
GO

INSERT INTO dbo.T_Cis_TypObj (KodTypObj, TypObj) VALUES (1, N'Objednávky prijaté'), (2, N'Objednávky vydané')
GO

INSERT INTO dbo.T_Cis_KategorieZariadeni (kategoriaZariadeniaSkratka, kategoriaZariadenia)
VALUES (N'STR', N'Stroj'), (N'ZVA', N'Zváračka'), (N'POH', N'Pohon'), (N'INE', N'Iné')
GO

INSERT INTO dbo.T_Cis_StavyZariadenia (kodStavZariadenia, stavZariadeniaSkratka, stavZariadenia)
VALUES (1, N'PR', N'V prevádzke'), (2, N'OP', N'V oprave'), (3, N'MI', N'Mimo prevádzky'), (4, N'ZA', N'Zaniknuté')
GO
