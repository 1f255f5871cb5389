-- Schéma databáze Data.sdf pro náhradu SQL Server Compact (SQLite): sqlite3 Data.sdf < Data.sql
-- Klíče INTEGER PRIMARY KEY se číslují samy a berou i číslo zadané programem.
-- Data se ukládají jako text "yyyy-MM-dd HH:mm:ss" (převádí je stubs/SqlServerCe).

CREATE TABLE Adresar (
    [ID-Adresar] INTEGER PRIMARY KEY,
    KodAdresar INT,
    DatumAdresar DATETIME,
    JmenoAdresar NVARCHAR(100),
    PrijmeniAdresar NVARCHAR(100),
    RCAdresar NVARCHAR(100),
    OPAdresar NVARCHAR(100),
    UliceAdresar NVARCHAR(100),
    MestoAdresar NVARCHAR(100),
    PSCAdresar NVARCHAR(100),
    PoznamkaAdresar NVARCHAR(500),
    Poznamka2Adresar NVARCHAR(300),
    PocetSmluvAdresar INT,
    VIPAdresar NVARCHAR(100),
    OPVydalAdresar NVARCHAR(100),
    OPPlatnostDoAdresar DATETIME,
    MistoNarozeniAdresar NVARCHAR(100)
);

CREATE TABLE Zastavarna (
    [ID-Zastavarna] INTEGER PRIMARY KEY,
    DokladZastavarna NVARCHAR(100),
    DatumZastavyZastavarna DATETIME,
    DatumVyplaceniZastavarna DATETIME,
    DatumZruseniZastavarna DATETIME,
    DatumPrevedeniZastavarna DATETIME,
    PredmetZastavarna NVARCHAR(100),
    KodSkupinyZastavarna INT,
    SerioveCisloZastavarna NVARCHAR(100),
    PrislusenstviZastavarna NVARCHAR(500),
    PoznamkaZastavarna NVARCHAR(500),
    Poznamka2Zastavarna NVARCHAR(500),
    KodAdresareZastavarna INT,
    StavZastavarna NVARCHAR(100),
    ProdlouzeniZastavarna INT,
    GramuZastavarna MONEY,
    KcZaGramZastavarna MONEY,
    RyzostZastavarna NVARCHAR(100),
    ZastavenoZaZastavarna MONEY,
    PoplatekZastavarna MONEY,
    VracenoZastavarna MONEY,
    ProdejZastavarna MONEY,
    DnuZastavarna INT,
    OstatniZastavarna NVARCHAR(100),
    VIPZastavarna NVARCHAR(100),
    SmlouvaZastavarna NVARCHAR(100),
    UctovalZastavrna NVARCHAR(100),
    PocetKovuZastavarna INT,
    DatumProdlouzeni DATETIME
);

CREATE TABLE VaP (
    [ID-VaP] INTEGER PRIMARY KEY,
    SmlouvaVaP NVARCHAR(100),
    DokladVaP NVARCHAR(100),
    DatumVykupuVaP DATETIME,
    DatumProdejeVaP DATETIME,
    SmlouvaPrevodVaP NVARCHAR(100),
    DatumZruseniVaP DATETIME,
    KodSkupinyVaP INT,
    KodAdresareVaP INT,
    PredmetVaP NVARCHAR(100),
    PoznamkaVaP NVARCHAR(500),
    Poznamka2VaP NVARCHAR(500),
    PrislusenstviVaP NVARCHAR(500),
    SerioveCisloVaP NVARCHAR(100),
    StavVaP NVARCHAR(100),
    NakupVaP MONEY,
    RabatVaP MONEY,
    ProdejVaP MONEY,
    DoporucenyVaP MONEY,
    GramuVaP MONEY,
    KcZaGramVaP MONEY,
    RyzostVaP NVARCHAR(100),
    OstatniVaP NVARCHAR(100),
    VIPVaP NVARCHAR(100),
    UctovalVaP NVARCHAR(100),
    PocetKovuVaP INT,
    DatumPrevoduVaP DATETIME,
    DatumReklamaceVaP DATETIME
);

CREATE TABLE Komise (
    [ID-Komise] INTEGER PRIMARY KEY,
    SmlouvaKomise NVARCHAR(100),
    DokladKomise NVARCHAR(100),
    DatumKomise DATETIME,
    DatumProdejeKomise DATETIME,
    DatumVyplaceniKomise DATETIME,
    DadumZruseniKomise DATETIME,
    DatumReklamaceKomise DATETIME,
    DatumPrevoduKomise DATETIME,
    KodSkupinyKomise INT,
    KodAdresareKomise INT,
    PredmetKomise NVARCHAR(100),
    PoznamkaKomise NVARCHAR(500),
    Poznamka2Komise NVARCHAR(500),
    PrislusenstviKomise NVARCHAR(500),
    SerioveCisloKomise NVARCHAR(100),
    StavKomise NVARCHAR(100),
    NakupKomise MONEY,
    RabatKomise MONEY,
    ProdejKomise MONEY,
    DoporucenyKomise MONEY,
    GramuKomise MONEY,
    KcZaGramKomise MONEY,
    RyzostKomise NVARCHAR(100),
    OstatniKomise NVARCHAR(100),
    PocetKovuKomise INT,
    UctovalKomise NVARCHAR(100),
    DnuKomise INT,
    VIPKomise NVARCHAR(100)
);

CREATE TABLE Maloobchod (
    [ID-Mal] INTEGER PRIMARY KEY,
    DatumNakupuMal DATETIME,
    DatumProdejeMal DATETIME,
    DatumZruseniMal DATETIME,
    PredmetMal NVARCHAR(200),
    PoznamkaMal NVARCHAR(500),
    Poznamka2Mal NVARCHAR(500),
    StavMal NVARCHAR(100),
    KodSkupinyMal INT,
    KodDodavateleMal INT,
    FaCisloMal NVARCHAR(100),
    UctovalMal NVARCHAR(100),
    DokladMal NVARCHAR(100),
    NakupMalBezDPH MONEY,
    NakupMalDPH MONEY,
    NakupMalSDPH MONEY,
    NakupMalBezDPHc MONEY,
    NakupMalDPHc MONEY,
    NakupMalSDPHc MONEY,
    KusuMal MONEY,
    ProdejMalBezDPH MONEY,
    ProdejMalDPH MONEY,
    ProdejMalSPDH MONEY,
    ProdejMalBezDPHc MONEY,
    ProdejMalDPHc MONEY,
    ProdejMalSDPHc MONEY,
    DokladMalNakup NVARCHAR(100),
    EanMal NVARCHAR(200)
);

CREATE TABLE MaloobchodDodavatele (
    [ID-Dod] INTEGER PRIMARY KEY,
    NazevDod NVARCHAR(100),
    AdresaDod NVARCHAR(100),
    ICODod NVARCHAR(100),
    DICDod NVARCHAR(100),
    CisloUctuDod NVARCHAR(100),
    KodBankyDod NVARCHAR(100),
    BankaDod NVARCHAR(100)
);

CREATE TABLE MaloobchodSkupiny (
    [ID-Skupiny] INTEGER PRIMARY KEY,
    Nazev NVARCHAR(100)
);

CREATE TABLE MaloobchodKosik (
    [ID-Kosik] INTEGER PRIMARY KEY,
    NazevKosik NVARCHAR(100),
    KsKosik MONEY,
    ZaKsKosik MONEY,
    CelkemKosik MONEY,
    EANKosik NVARCHAR(100)
);

CREATE TABLE Skupiny (
    [ID-Skupin] INTEGER PRIMARY KEY,
    Skupiny NVARCHAR(100)
);

-- Pořadí sloupců Pokladny platí: PokladnaEET popisuje SELECT * podle pozic 0-15.
CREATE TABLE Pokladna (
    [ID-Pokladny] INTEGER PRIMARY KEY,
    TypPlatbyPokladna NVARCHAR(200),
    CisloDokladuPokladna NVARCHAR(100),
    CisloSmluvPokladna NVARCHAR(100),
    DatumZaplaceniPokladna DATETIME,
    CastkaPokladna MONEY,
    NaPokladnePokladna MONEY,
    PoznamkaPokladna NVARCHAR(500),
    UctovalPokladna NVARCHAR(100),
    StavPokladna NVARCHAR(100),
    fik NVARCHAR(100),
    bkp NVARCHAR(100),
    pkp NVARCHAR(400),
    DatumOdeslaniEET DATETIME,
    DatumOdpovediEET DATETIME,
    StavEET INT
);

CREATE TABLE PokladnaPoznamky (
    [ID-PokladnaPoznamky] INTEGER PRIMARY KEY,
    PokladnaText NVARCHAR(100)
);

CREATE TABLE Nastaveni (
    [ID-Nastaveni] INTEGER PRIMARY KEY,
    ZSmlouvaNastaveni INT,
    ZDokladNastaveni INT,
    ZPoplatekNastaveni MONEY,
    ZPoplatekPrNastaveni MONEY,
    ZPoplatekDenNastaveni MONEY,
    ZZlatoNastaveni MONEY,
    ZZlatoZlokyNastaveni MONEY,
    ZStribroNastaveni MONEY,
    ZStribroZlomkyNastaveni MONEY,
    ZPropadnutiNastaveni INT,
    ZPrevodDoVaPNastaveni INT,
    ZUrokZUrokuNastaveni NVARCHAR(100),
    ZVIPNastaveni NVARCHAR(100),
    ZOstatniNastaveni NVARCHAR(100),
    ZOstatni2Nastaveni NVARCHAR(100),
    ZZlatoMaxNastaveni MONEY,
    VSmlouvaNastaveni INT,
    VDokladNastaveni INT,
    VZlatoVykupNastaveni MONEY,
    VStribroVykupNastaveni MONEY,
    VZlatoProdejNastaveni MONEY,
    VZlatoZlomkyProdejNastaveni MONEY,
    VStribroProdejNastaveni MONEY,
    KSmlouvaNastaveni INT,
    KDokladNastaveni INT,
    KProvizeNastaveni MONEY,
    KMinPoplatekNastaveni MONEY,
    KPrevodDoVaPNastaveni INT,
    KSkladneNastaveni MONEY,
    KSkladeVPrNastaveni INT,
    KReklamaceNastaveni INT,
    KOstatniNastaveni NVARCHAR(100),
    KOstatni2Nastaveni NVARCHAR(100),
    MSmlouvaNastaveni INT,
    MDokladNastaveni INT,
    MOstatniNastaveni NVARCHAR(100),
    MOstatni2Nastaveni NVARCHAR(100),
    OVydajovyNastaveni INT,
    OPrijmovyNastaveni INT,
    ONaPokladne MONEY,
    OZtrataSmlNastaveni MONEY,
    ODPHMensiNastaveni MONEY,
    ODPHVetsiNastaveni MONEY,
    OCestaZalozyNastaveni NVARCHAR(100),
    OCestaZalohy2Nastaveni NVARCHAR(100),
    OOstatniNastaveni NVARCHAR(100),
    OOstatni2Nastaveni NVARCHAR(100),
    OPrevodDoVaPNastaveni INT,
    OOstatni3Nastaveni INT,
    OOPVydalNastaveni NVARCHAR(100),
    OReklamacniLhuta INT,
    MProvizeProdej MONEY,
    OInternet1 NVARCHAR(200),
    OInternet2 NVARCHAR(200),
    OVIP NVARCHAR(10),
    OVIPMinCastka MONEY,
    OVIPSkupina INT,
    OVIPPocetSmluv INT,
    ODatumPoslednihoO DATETIME,
    dleZakona NVARCHAR(500),
    smlouvaZ NTEXT,
    smlouvaV NTEXT,
    smlouvaK NTEXT,
    VaPdoklad NTEXT,
    cisloPoklZ NVARCHAR(100),
    oznaceniPr NVARCHAR(100),
    eet NVARCHAR(100),
    platciDph NVARCHAR(100),
    rezimUcto NVARCHAR(100),
    cestaCrt NVARCHAR(500),
    hesloCrt NVARCHAR(100),
    stavLicence NVARCHAR(100)
);

CREATE TABLE InfoFy (
    [ID-Fy] INTEGER PRIMARY KEY,
    Nazev NVARCHAR(100),
    Web NVARCHAR(100),
    KodBanky NVARCHAR(100),
    Ucet NVARCHAR(100),
    Banka NVARCHAR(100),
    Telefon NVARCHAR(100),
    Email NVARCHAR(100),
    DIC NVARCHAR(100),
    ICO NVARCHAR(100),
    PSC NVARCHAR(100),
    Mesto NVARCHAR(100),
    Ulice NVARCHAR(100),
    SpisovaZnacka NVARCHAR(200),
    Pobocka NVARCHAR(100),
    UliceP NVARCHAR(200),
    MestoP NVARCHAR(100),
    PSCP NVARCHAR(100),
    ICP NVARCHAR(100),
    Sidlo NVARCHAR(100)
);

CREATE TABLE Opravneni (
    ID INTEGER PRIMARY KEY,
    Opravneni NVARCHAR(100),
    Jmeno NVARCHAR(100),
    Heslo NVARCHAR(100),
    Aktivace DATETIME
);

CREATE TABLE DnuZastavy (
    [ID-Dnu] INTEGER PRIMARY KEY,
    Dnu INT,
    Procent INT,
    ProcentVIP INT
);

CREATE TABLE DnuZastavyVIP (
    [ID-DnuVIP] INTEGER PRIMARY KEY,
    DnuVIP INT,
    ProcentVIP INT
);

CREATE TABLE Dochazka (
    [ID-Dochazky] INTEGER PRIMARY KEY,
    Jmeno NVARCHAR(100),
    Zacatek DATETIME,
    Konec DATETIME,
    Hodin MONEY,
    Minuty MONEY
);

CREATE TABLE Hodnoceni (
    [ID-Hodnoceni] INTEGER PRIMARY KEY,
    PoziceHodnoceni INT,
    ProcentHodnoceni INT
);

CREATE TABLE Sluzby (
    [ID-Sluzby] INTEGER PRIMARY KEY,
    Poznamka NVARCHAR(500),
    Nazev NVARCHAR(100),
    Produkt NVARCHAR(100),
    [Datum prodeje] DATETIME,
    Kusu INT,
    [Cena za ks] MONEY,
    [Cena celkem] MONEY,
    DokladSluzby NVARCHAR(100)
);

CREATE TABLE SluzbySoupis (
    [ID-SluzbyS] INTEGER PRIMARY KEY,
    [Cena za ks] MONEY,
    Produkt NVARCHAR(100),
    Nazev NVARCHAR(100)
);

CREATE TABLE SluzbyKosik (
    [ID-SluzbyKosik] INTEGER PRIMARY KEY,
    Nazev NVARCHAR(100),
    Popis NVARCHAR(100),
    Kusu INT,
    CenaZaks MONEY,
    CenaCelkem MONEY
);

CREATE TABLE ZastavarnaSmlTyp (
    [ID-SmlTyp] INTEGER PRIMARY KEY,
    SmlTyp NVARCHAR(100)
);

CREATE TABLE PrehratDatabazi (
    [ID-Data] INTEGER PRIMARY KEY,
    CestaZalohy NVARCHAR(1000),
    DatumZalohy DATETIME,
    VelikostZalohy MONEY
);

CREATE TABLE [ID-Cisla] (
    ID INTEGER PRIMARY KEY,
    Adresar INT,
    Pokladna INT,
    Zastavarna INT,
    VaP INT,
    Komise INT,
    Maloobchod INT
);

-- Řádky, které program čeká.

INSERT INTO Nastaveni ([ID-Nastaveni],
    ZSmlouvaNastaveni, ZDokladNastaveni, ZPoplatekNastaveni, ZPoplatekPrNastaveni, ZPoplatekDenNastaveni,
    ZZlatoNastaveni, ZZlatoZlokyNastaveni, ZStribroNastaveni, ZStribroZlomkyNastaveni,
    ZPropadnutiNastaveni, ZPrevodDoVaPNastaveni, ZUrokZUrokuNastaveni, ZVIPNastaveni, ZOstatniNastaveni, ZOstatni2Nastaveni, ZZlatoMaxNastaveni,
    VSmlouvaNastaveni, VDokladNastaveni, VZlatoVykupNastaveni, VStribroVykupNastaveni, VZlatoProdejNastaveni, VZlatoZlomkyProdejNastaveni, VStribroProdejNastaveni,
    KSmlouvaNastaveni, KDokladNastaveni, KProvizeNastaveni, KMinPoplatekNastaveni, KPrevodDoVaPNastaveni, KSkladneNastaveni, KSkladeVPrNastaveni, KReklamaceNastaveni, KOstatniNastaveni, KOstatni2Nastaveni,
    MSmlouvaNastaveni, MDokladNastaveni, MOstatniNastaveni, MOstatni2Nastaveni,
    OVydajovyNastaveni, OPrijmovyNastaveni, ONaPokladne, OZtrataSmlNastaveni, ODPHMensiNastaveni, ODPHVetsiNastaveni,
    OCestaZalozyNastaveni, OCestaZalohy2Nastaveni, OOstatniNastaveni, OOstatni2Nastaveni, OPrevodDoVaPNastaveni, OOstatni3Nastaveni, OOPVydalNastaveni, OReklamacniLhuta,
    MProvizeProdej, OInternet1, OInternet2, OVIP, OVIPMinCastka, OVIPSkupina, OVIPPocetSmluv, ODatumPoslednihoO, dleZakona,
    smlouvaZ, smlouvaV, smlouvaK, VaPdoklad, cisloPoklZ, oznaceniPr, eet, platciDph, rezimUcto, cestaCrt, hesloCrt, stavLicence)
VALUES (1,
    10000000, 1, 100, 50, 0,
    1000, 900, 10, 8,
    30, 30, 'NE', 'NE', 'NE', 'ANO', 1200,
    20000000, 1, 1100, 12, 1500, 1300, 18,
    30000000, 1, 20, 100, 90, 10, 30, 30, '', '35',
    40000000, 1, '', '',
    50000000, 60000000, 10000, 20, 12, 21,
    'G:\GardeLor zalohy', 'd:\GardeLor zalohy', 'admin', '', 30, 0, '', 24,
    20, 'https://search.seznam.cz/?q=', '', 'NE', 10000, 3, 5, NULL, 'Zastavní smlouva',
    'Zástavce prohlašuje, že zastavená věc je jeho vlastnictvím. Nevyplacená zástava propadá po uplynutí lhůty splatnosti.',
    'Prodávající prohlašuje, že prodávaná věc je jeho vlastnictvím a nemá právní vady.',
    'Komitent prohlašuje, že věc svěřená do komisního prodeje je jeho vlastnictvím.',
    'Zboží bylo převzato bez vad.',
    '1', '11', '1', '2', 'běžný', 'C:\Program Files (x86)\bralelix\TELSALIA-Money\EET_CA1_Playground-CZ00000019.p12', 'eet', '1');

INSERT INTO InfoFy ([ID-Fy], Nazev, Ulice, Mesto, PSC, ICO, DIC, Email, Telefon, Banka, Ucet, KodBanky, Web, SpisovaZnacka, Pobocka, UliceP, MestoP, PSCP, ICP, Sidlo)
VALUES (2, 'bralelix.example', 'ulice', 'město', '111 11', '12345678', 'CZ0000000000', 'registrace@bralelix.example', '700 000 000', '', '', '', '', '', '', '', '', '', '', '');

-- Ukázkové přihlášení: jméno admin, heslo admin.
INSERT INTO Opravneni (ID, Opravneni, Jmeno, Heslo, Aktivace) VALUES (1, 'Admin', 'admin', 'admin', '2025-01-01 00:00:00');

INSERT INTO DnuZastavy ([ID-Dnu], Dnu, Procent, ProcentVIP) VALUES (1, 7, 5, 4);
INSERT INTO DnuZastavy ([ID-Dnu], Dnu, Procent, ProcentVIP) VALUES (2, 14, 10, 8);
INSERT INTO DnuZastavy ([ID-Dnu], Dnu, Procent, ProcentVIP) VALUES (3, 30, 15, 12);

INSERT INTO Hodnoceni ([ID-Hodnoceni], PoziceHodnoceni, ProcentHodnoceni) VALUES (1, 1, 5);
INSERT INTO Hodnoceni ([ID-Hodnoceni], PoziceHodnoceni, ProcentHodnoceni) VALUES (2, 2, 10);
INSERT INTO Hodnoceni ([ID-Hodnoceni], PoziceHodnoceni, ProcentHodnoceni) VALUES (3, 3, 20);
INSERT INTO Hodnoceni ([ID-Hodnoceni], PoziceHodnoceni, ProcentHodnoceni) VALUES (4, 4, 30);
INSERT INTO Hodnoceni ([ID-Hodnoceni], PoziceHodnoceni, ProcentHodnoceni) VALUES (5, 5, 50);
INSERT INTO Hodnoceni ([ID-Hodnoceni], PoziceHodnoceni, ProcentHodnoceni) VALUES (6, 6, 70);

INSERT INTO Skupiny ([ID-Skupin], Skupiny) VALUES (1, 'Mobilní telefony');
INSERT INTO Skupiny ([ID-Skupin], Skupiny) VALUES (2, 'Elektro');
INSERT INTO Skupiny ([ID-Skupin], Skupiny) VALUES (3, 'Audio video');
INSERT INTO Skupiny ([ID-Skupin], Skupiny) VALUES (4, 'Počítače');
INSERT INTO Skupiny ([ID-Skupin], Skupiny) VALUES (5, 'Kazety, CD');
INSERT INTO Skupiny ([ID-Skupin], Skupiny) VALUES (6, 'Hry');
INSERT INTO Skupiny ([ID-Skupin], Skupiny) VALUES (7, 'Sportovní potřeby');
INSERT INTO Skupiny ([ID-Skupin], Skupiny) VALUES (8, 'Nářadí');
INSERT INTO Skupiny ([ID-Skupin], Skupiny) VALUES (9, 'Ostatní');
INSERT INTO Skupiny ([ID-Skupin], Skupiny) VALUES (10, 'Zlato');
INSERT INTO Skupiny ([ID-Skupin], Skupiny) VALUES (11, 'Zlato zlomky');
INSERT INTO Skupiny ([ID-Skupin], Skupiny) VALUES (12, 'Stříbro');
INSERT INTO Skupiny ([ID-Skupin], Skupiny) VALUES (13, 'Stříbro zlomky');

INSERT INTO MaloobchodSkupiny ([ID-Skupiny], Nazev) VALUES (1, 'Ostatní');
INSERT INTO MaloobchodSkupiny ([ID-Skupiny], Nazev) VALUES (2, 'Šperky');
INSERT INTO MaloobchodSkupiny ([ID-Skupiny], Nazev) VALUES (3, 'Elektro');

INSERT INTO MaloobchodDodavatele ([ID-Dod], NazevDod, AdresaDod, ICODod, DICDod, CisloUctuDod, KodBankyDod, BankaDod)
VALUES (1, 'Vlastní nákup', '', '', '', '', '', '');

INSERT INTO ZastavarnaSmlTyp ([ID-SmlTyp], SmlTyp) VALUES (1, 'Zastavní smlouva');
INSERT INTO ZastavarnaSmlTyp ([ID-SmlTyp], SmlTyp) VALUES (2, 'Kupní smlouva');
INSERT INTO ZastavarnaSmlTyp ([ID-SmlTyp], SmlTyp) VALUES (3, 'Komisní smlouva');
