-- Database of the desk program (environment AIS212), SQL Server dialect.
-- Every table and column here is one the program's SQL reads or writes (src/AIS, src/PRIDALIN).
-- Text columns are varchar: SQL Server compares them ignoring trailing blanks, as the code's
-- rtrim() calls expect. Types follow the reads that are strict about them (GetInt32, GetDecimal,
-- GetString, DirectCast): see the notes at the tables.

-- ===== Customers =====
-- Customer master. KDKDN is the 7-digit customer number.
CREATE TABLE KUNDEN (
    KDKDN int,
    KDNAM varchar(40),
    KDNAM2 varchar(40),
    KDNAM3 varchar(40),
    KDSTR varchar(40),
    KDLND varchar(3),
    KDSTATE varchar(40),
    KDPLZ varchar(10),
    KDORT varchar(40),
    KDPOSTF varchar(20),
    KDPOSTFPLZ varchar(10),
    KDWWW varchar(80),
    KDHVEMAIL varchar(80),
    KDRCHEMAIL varchar(80),
    KDKP1EMAIL varchar(80),
    KDKP2EMAIL varchar(80),
    KDFIBUKENN varchar(10),
    KDGEOLAT decimal(9,6),
    KDGEOLNG decimal(9,6),
    KDAKTDAT datetime,
    PRIMARY KEY (KDKDN)
)
GO

-- Customer per product area (PBR). frmKundendatenblatt reads KPVBN, KPPRL, KPVALUTA and KPRABATT
-- with GetDecimal, so they are decimal. KPSTORNOKZ is J/N.
CREATE TABLE KUNDEN_PBR (
    KPFIR int,
    KPKDN int,
    KPPBR int,
    KPANSPR varchar(40),
    KPTELVW varchar(10),
    KPTELNR varchar(20),
    KPFAXNR varchar(20),
    KPGEBIET int,
    KPVTR1 int,
    KPVTR2 int,
    KPAISUSR1 int,
    KPAISUSR2 int,
    KPVBN decimal(5,0),
    KPVBNMGL varchar(20),
    KPKDNGRP varchar(1),
    KPSPERRE int,
    KPPRIO int,
    KPSPRACHE int,
    KPSOPO varchar(10),
    KPZBD int,
    KPVALUTA decimal(3,0),
    KPRABATT decimal(5,2),
    KPPRL decimal(3,0),
    KPWAE varchar(3),
    KPILN varchar(13),
    KPSORTGRP int,
    KPAUSWERTKZ varchar(1),
    KPWERBEKZ varchar(5),
    KPINTERNETKZ varchar(1),
    KPSTORNOKZ varchar(1),
    KPAKTDAT datetime,
    KPUID varchar(20),
    PRIMARY KEY (KPFIR, KPKDN, KPPBR)
)
GO

-- Accounting totals per customer (open amount, dunning levels).
CREATE TABLE KUNDENFIBU (
    KFFIR int,
    KFKDN int,
    KFOFFEN decimal(12,2),
    KFWAE varchar(3),
    KFMAHNST1 decimal(12,2),
    KFMAHNST2 decimal(12,2),
    KFMAHNST3 decimal(12,2),
    KFMAHNST4 decimal(12,2),
    KFGUTHABEN decimal(12,2),
    KFLMAHNDAT datetime,
    KFAKTDAT datetime,
    PRIMARY KEY (KFFIR, KFKDN)
)
GO

-- Open items (OPPKNR = customer number). OPWAER is the amount in foreign currency, 0 for EUR.
CREATE TABLE KUNDENFIBUOP (
    OPFIR int,
    OPPKNR int,
    OPBUKR varchar(2),
    OPBLNR decimal(10,0),
    OPXTSC varchar(4),
    OPYRCH datetime,
    OPYBCH datetime,
    OPYFLG datetime,
    OPYVLT datetime,
    OPBETR decimal(12,2),
    OPMWS1 varchar(4),
    OPWAER decimal(12,2),
    OPWESL varchar(3),
    OPKURS decimal(9,5),
    OPVRTR varchar(10),
    OPZABD varchar(20),
    OPZTXT varchar(60),
    OPMSTF decimal(2,0),
    OPYMAN datetime,
    OPAKTDAT datetime,
    PRIMARY KEY (OPFIR, OPPKNR, OPBLNR)
)
GO

-- B2B shop use per customer.
CREATE TABLE KUNDEN_B2B (
    KBFIR int,
    KBKDN int,
    KBB2B bit,
    KBANZ int,
    KBLASTDAT datetime,
    PRIMARY KEY (KBFIR, KBKDN)
)
GO

-- Delivery address per customer and product area (PBR 0 = all).
CREATE TABLE KUNDENVERSAND (
    KVFIR int,
    KVKDN int,
    KVPBR int,
    KVNAM varchar(40),
    KVNAM2 varchar(40),
    KVNAM3 varchar(40),
    KVSTR varchar(40),
    KVLND varchar(3),
    KVPLZ varchar(10),
    KVORT varchar(40),
    PRIMARY KEY (KVFIR, KVKDN, KVPBR)
)
GO

-- Customer notes; the program reads KTTXTART 'AIS'.
CREATE TABLE KUNDENTEXT (
    KTFIR int,
    KTKDN int,
    KTTXTART varchar(3),
    KTVRGDAT datetime,
    KTZEILE int,
    KTTEXT varchar(80),
    PRIMARY KEY (KTFIR, KTKDN, KTTXTART, KTVRGDAT, KTZEILE)
)
GO

-- Customer groups.
CREATE TABLE KUNDENGRUPPE (
    KGKDNGRP varchar(1),
    KGBEZ varchar(40),
    PRIMARY KEY (KGKDNGRP)
)
GO

-- Customer data sheets entered in the program (frmKundendatenblatt inserts and deletes).
-- Column order = the insert's order: mDrucken reads "select *" by ordinal, 29 = K2KDNGRP (string),
-- 30 = K2PRIO (decimal). K2VBN is text: both inserts send @VBN as VarChar, also empty.
-- K2ERFDAT is cut to the minute by the program.
CREATE TABLE AISKUNDEN (
    K2USR int,
    K2FIR int,
    K2KDN int,
    K2PBR int,
    K2ERFDAT datetime,
    K2PBRRANGE varchar(10),
    K2RCHNAM varchar(40),
    K2RCHNAM2 varchar(40),
    K2RCHNAM3 varchar(40),
    K2RCHSTR varchar(40),
    K2RCHLND varchar(3),
    K2RCHPLZ varchar(10),
    K2RCHORT varchar(40),
    K2PFPLZ varchar(10),
    K2PF varchar(20),
    K2LIFNAM varchar(40),
    K2LIFNAM2 varchar(40),
    K2LIFNAM3 varchar(40),
    K2LIFSTR varchar(40),
    K2LIFLND varchar(3),
    K2LIFPLZ varchar(10),
    K2LIFORT varchar(40),
    K2ANREDE varchar(20),
    K2ANSPR varchar(40),
    K2TELVW varchar(10),
    K2TEL varchar(20),
    K2FAX varchar(20),
    K2VBN varchar(40),
    K2VBNMGL varchar(20),
    K2KDNGRP varchar(1),
    K2PRIO decimal(3,0),
    K2BONITAET decimal(3,0),
    K2UID varchar(20),
    K2ILN varchar(13),
    K2EMAIL varchar(80),
    K2URL varchar(80),
    K2BEMTXT1 varchar(80),
    K2BEMTXT2 varchar(80),
    K2BEMTXT3 varchar(80),
    K2BEMTXT4 varchar(80),
    K2BEMTXT5 varchar(80),
    K2KDINFO varchar(1),
    K2BKEINZUG varchar(1),
    K2BLZ varchar(12),
    K2KTO varchar(20),
    K2SWIFT varchar(11),
    K2IBAN varchar(34),
    K2KZSTATUS varchar(1),
    PRIMARY KEY (K2USR, K2FIR, K2KDN, K2PBR, K2ERFDAT)
)
GO

-- Same layout as AISKUNDEN; PRIDALIN/frmRechnungsemail inserts invoice e-mail changes here.
CREATE TABLE PRIDALINKUNDEN (
    K2USR int,
    K2FIR int,
    K2KDN int,
    K2PBR int,
    K2ERFDAT datetime,
    K2PBRRANGE varchar(10),
    K2RCHNAM varchar(40),
    K2RCHNAM2 varchar(40),
    K2RCHNAM3 varchar(40),
    K2RCHSTR varchar(40),
    K2RCHLND varchar(3),
    K2RCHPLZ varchar(10),
    K2RCHORT varchar(40),
    K2PFPLZ varchar(10),
    K2PF varchar(20),
    K2LIFNAM varchar(40),
    K2LIFNAM2 varchar(40),
    K2LIFNAM3 varchar(40),
    K2LIFSTR varchar(40),
    K2LIFLND varchar(3),
    K2LIFPLZ varchar(10),
    K2LIFORT varchar(40),
    K2ANREDE varchar(20),
    K2ANSPR varchar(40),
    K2TELVW varchar(10),
    K2TEL varchar(20),
    K2FAX varchar(20),
    K2VBN varchar(40),
    K2VBNMGL varchar(20),
    K2KDNGRP varchar(1),
    K2PRIO decimal(3,0),
    K2BONITAET decimal(3,0),
    K2UID varchar(20),
    K2ILN varchar(13),
    K2EMAIL varchar(80),
    K2URL varchar(80),
    K2BEMTXT1 varchar(80),
    K2BEMTXT2 varchar(80),
    K2BEMTXT3 varchar(80),
    K2BEMTXT4 varchar(80),
    K2BEMTXT5 varchar(80),
    K2KDINFO varchar(1),
    K2BKEINZUG varchar(1),
    K2BLZ varchar(12),
    K2KTO varchar(20),
    K2SWIFT varchar(11),
    K2IBAN varchar(34),
    K2KZSTATUS varchar(1),
    PRIMARY KEY (K2USR, K2FIR, K2KDN, K2PBR, K2ERFDAT)
)
GO

-- Notes per customer, season and article.
CREATE TABLE AISINFO (
    AIFIR int,
    AIKDN int,
    AISAI int,
    AIART int,
    AIINFO varchar(500),
    PRIMARY KEY (AIFIR, AIKDN, AISAI, AIART)
)
GO

-- ===== Articles =====
-- Article master; natural key SAI, FIR, PBR, KOL, ART, VAR and the key text ARARTKEY that order,
-- invoice, stock, size, colour, EAN and price rows refer to. ARART is int (min(ARART) is read
-- with GetInt32). The feature flags are 0/1.
CREATE TABLE ARTIKEL (
    ARSAI int,
    ARFIR int,
    ARPBR int,
    ARKOL int,
    ARART int,
    ARVAR int,
    ARARTKEY varchar(20),
    ARMAR int,
    ARPGR int,
    ARSER int,
    ARNAME varchar(30),
    ARBEZ varchar(40),
    ARBEZ2 varchar(40),
    ARDESSIN varchar(20),
    ARQUAL1 varchar(20),
    ARQUAL2 varchar(20),
    ARQUAL3 varchar(20),
    ARSCHNITT varchar(20),
    ARSCHNITT2 varchar(20),
    ARMATZUS varchar(20),
    ARHBUKZ varchar(1),
    ARKATSEITE int,
    ARRANGVAR1 int,
    ARLIEFDATVON datetime,
    ARLIEFDATBIS datetime,
    ARSPERRKZ varchar(1),
    ARFLY bit,
    ARFL2 bit,
    AREZT bit,
    ARCAB bit,
    ARCUL bit,
    ARMAC bit,
    ARUNI bit,
    ARNOS bit,
    ARMAS bit,
    ARMAT bit,
    ARBEA bit,
    ARALO bit,
    ARANI bit,
    ARBLU bit,
    ARBLW bit,
    ARBUN bit,
    ARETH bit,
    ARFOT bit,
    ARGRA bit,
    ARKAR bit,
    ARMARI bit,
    ARPAI bit,
    ARPLA bit,
    ARSTK bit,
    ARSTR bit,
    ARTUP bit,
    ARBAN bit,
    ARBLA bit,
    ARTRI bit,
    ARPUP bit,
    ARBUS bit,
    ARBUE bit,
    ARIBU bit,
    ARHUE bit,
    ARTSL bit,
    ARVSH bit,
    ARTRV bit,
    ARTAU bit,
    ARTAB bit,
    ARTWA bit,
    ARSCL bit,
    ARHSC bit,
    ARSPC bit,
    ARSUC bit,
    ARSTU bit,
    ARHST bit,
    ARHRU bit,
    ARTRU bit,
    ARKRU bit,
    ARSRU bit,
    ARKMV bit,
    ARPRDEND bit,
    AR12C bit,
    ARWEI bit,
    ARWEN bit,
    ARSOE bit,
    ARHTP bit,
    ARTIT bit,
    ARVFU bit,
    ARSST bit,
    ARVSA bit,
    PRIMARY KEY (ARSAI, ARFIR, ARPBR, ARKOL, ARART, ARVAR)
)
GO

-- Stock per article, colour, size and cup (ABCUP ' ' = no cup).
CREATE TABLE ARTIKELBESTAND (
    ABSAI int,
    ABFIR int,
    ABPBR int,
    ABART int,
    ABVAR int,
    ABARTKEY varchar(20),
    ABFARBE int,
    ABGROESSE varchar(5),
    ABCUP varchar(2),
    ABFREIEMNG int,
    ABTERMINMNG int,
    ABTERMINDAT datetime,
    ABAKTDAT datetime,
    PRIMARY KEY (ABARTKEY, ABFARBE, ABGROESSE, ABCUP)
)
GO

-- Size grid per article and cup (15 slots, unused slots are empty text).
CREATE TABLE ARTIKELGROESSE (
    AGSAI int,
    AGFIR int,
    AGPBR int,
    AGART int,
    AGVAR int,
    AGARTKEY varchar(20),
    AGCUP varchar(2),
    AGGROESSE01 varchar(5),
    AGGROESSE02 varchar(5),
    AGGROESSE03 varchar(5),
    AGGROESSE04 varchar(5),
    AGGROESSE05 varchar(5),
    AGGROESSE06 varchar(5),
    AGGROESSE07 varchar(5),
    AGGROESSE08 varchar(5),
    AGGROESSE09 varchar(5),
    AGGROESSE10 varchar(5),
    AGGROESSE11 varchar(5),
    AGGROESSE12 varchar(5),
    AGGROESSE13 varchar(5),
    AGGROESSE14 varchar(5),
    AGGROESSE15 varchar(5),
    PRIMARY KEY (AGARTKEY, AGCUP)
)
GO

-- Colours per article.
CREATE TABLE ARTIKELFARBE (
    AFSAI int,
    AFFIR int,
    AFPBR int,
    AFART int,
    AFVAR int,
    AFARTKEY varchar(20),
    AFFARBE int,
    PRIMARY KEY (AFARTKEY, AFFARBE)
)
GO

-- EAN per article, colour and size+cup (AEGROCUP as in AP2GROCUP, e.g. 38 or 75B).
CREATE TABLE ARTIKELEAN (
    AESAI int,
    AEVAR int,
    AEARTKEY varchar(20),
    AEFARBE int,
    AEGROCUP varchar(7),
    AEEAN varchar(13),
    PRIMARY KEY (AEARTKEY, AEFARBE, AEGROCUP)
)
GO

-- Prices per article and price list (PLVKP purchase price for the retailer, PLLP01 retail price).
CREATE TABLE PREISLISTE_AIS (
    PLSAI int,
    PLFIR int,
    PLPBR int,
    PLART int,
    PLVAR int,
    PLARTKEY varchar(20),
    PLLND varchar(3),
    PLWAE varchar(3),
    PLPRL int,
    PLVKP decimal(9,2),
    PLLP01 decimal(9,2),
    PRIMARY KEY (PLARTKEY, PLLND, PLWAE, PLPRL)
)
GO

-- Price list redirection: country/list -> the list that is printed.
CREATE TABLE PREISLISTENREFERENZ (
    PRFIR int,
    PRPBR int,
    PRLND varchar(3),
    PRWAE varchar(3),
    PRPRL int,
    PRREFLND varchar(3),
    PRREFPRL int,
    PRIMARY KEY (PRFIR, PRPBR, PRLND, PRWAE, PRPRL)
)
GO

-- ===== Lookup tables =====
-- Product groups; the main group of APPGR is cast(APPGR/100 as int)*100.
CREATE TABLE PRODUKTGRUPPE (
    PGPGR int,
    PGBEZ varchar(40),
    PRIMARY KEY (PGPGR)
)
GO

-- Product areas.
CREATE TABLE PRODUKTBEREICH (
    PBPBR int,
    PBBEZ varchar(40),
    PRIMARY KEY (PBPBR)
)
GO

-- Brands 1..6.
CREATE TABLE MARKE (
    MAMAR int,
    MABEZ varchar(40),
    PRIMARY KEY (MAMAR)
)
GO

-- Colours.
CREATE TABLE FARBE (
    FBFARBE int,
    FBBEZ varchar(40),
    PRIMARY KEY (FBFARBE)
)
GO

-- Series.
CREATE TABLE SERIE (
    SESER int,
    SEBEZ varchar(40),
    PRIMARY KEY (SESER)
)
GO

-- One row: SASAIVV = oldest season shown (the year before last), SASAIVJ = first season of the
-- previous year.
CREATE TABLE SAISON (
    SASAIVV int,
    SASAIVJ int
)
GO

-- Seasons; SASAIKZ names the table family of the season: LJ (this year), VJ, HJ.
CREATE TABLE SAISON2 (
    SASAI int,
    SABEZ varchar(40),
    SASAIKZ varchar(2),
    SAAKTRAB int,
    PRIMARY KEY (SASAI)
)
GO

-- Company.
CREATE TABLE FIRMA (
    FAFIR int,
    FANAM varchar(40),
    PRIMARY KEY (FAFIR)
)
GO

-- Print header lines.
CREATE TABLE FIRMENTEXT (
    FTFIR int,
    FTZEILE int,
    FTTEXT varchar(80),
    PRIMARY KEY (FTFIR, FTZEILE)
)
GO

-- Size tables: 15 labels; mDrucken reads them with GetString, so unused labels are empty text.
CREATE TABLE GROESSENTABELLE (
    GTFIR int,
    GTPBR int,
    GTGROTAB int,
    GTGROESS01 varchar(5),
    GTGROESS02 varchar(5),
    GTGROESS03 varchar(5),
    GTGROESS04 varchar(5),
    GTGROESS05 varchar(5),
    GTGROESS06 varchar(5),
    GTGROESS07 varchar(5),
    GTGROESS08 varchar(5),
    GTGROESS09 varchar(5),
    GTGROESS10 varchar(5),
    GTGROESS11 varchar(5),
    GTGROESS12 varchar(5),
    GTGROESS13 varchar(5),
    GTGROESS14 varchar(5),
    GTGROESS15 varchar(5),
    PRIMARY KEY (GTFIR, GTPBR, GTGROTAB)
)
GO

-- Order intake channels.
CREATE TABLE AUFTRAGSEINGANGSWEG (
    AWAEW int,
    AWBEZ varchar(40),
    PRIMARY KEY (AWAEW)
)
GO

-- Buying associations.
CREATE TABLE VERBAND (
    VBFIR int,
    VBPBR int,
    VBVBN int,
    VBNAM varchar(40),
    PRIMARY KEY (VBFIR, VBPBR, VBVBN)
)
GO

-- Return reasons.
CREATE TABLE RETOURENGRUND (
    RGRETOURKZ int,
    RGBEZ varchar(40),
    PRIMARY KEY (RGRETOURKZ)
)
GO

-- Return decisions.
CREATE TABLE RETOURENENTSCHEID (
    REENTSCHKZ int,
    REBEZ varchar(40),
    PRIMARY KEY (REENTSCHKZ)
)
GO

-- ===== Representatives, commissions, users =====
-- Sales representatives.
CREATE TABLE VERTRETER (
    VTFIR int,
    VTVTR int,
    VTPBR int,
    VTNAM varchar(40),
    VTSTR varchar(40),
    VTLND varchar(3),
    VTPLZ varchar(10),
    VTORT varchar(40),
    VTTELEFONVW varchar(10),
    VTTELEFONNR varchar(20),
    VTEMAIL1 varchar(80),
    VTREGION varchar(40),
    VTGEBIET varchar(10),
    VTGEBNAM varchar(40),
    VTUID varchar(20),
    VTUSTKEY decimal(5,2),
    VTUSTPRZ decimal(5,2),
    PRIMARY KEY (VTFIR, VTVTR)
)
GO

-- Commissions per settlement date (VPABRDAT) and document. VPBELPRVPR is the rate in percent.
CREATE TABLE VERTRETERPROVISION (
    VPFIR int,
    VPVTR int,
    VPPBR int,
    VPABRDAT datetime,
    VPBELDAT datetime,
    VPBELNR bigint,
    VPSAI int,
    VPKDN int,
    VPBELEUR decimal(12,2),
    VPBELWHR decimal(12,2),
    VPBELWHRBZ varchar(3),
    VPBELPRVPR decimal(7,2),
    VPPRVEUR decimal(12,2),
    VPPRVWHR decimal(12,2),
    VPPRVWHRBZ varchar(3),
    VPAKTDAT datetime,
    PRIMARY KEY (VPFIR, VPVTR, VPABRDAT, VPBELNR)
)
GO

-- Program users. The login compares usnam and convert(char,USPWD) with what is typed.
-- USUMGEBUNG starting with E = live; USBER* hold '*all' or lists.
CREATE TABLE [USER] (
    USUSR int,
    USNAM varchar(30),
    USPWD varchar(30),
    USANREDE varchar(40),
    USAISGRUPPE int,
    USBERPBR varchar(40),
    USBERVTR varchar(40),
    USBERPGM varchar(80),
    USUMGEBUNG varchar(10),
    PRIMARY KEY (USUSR)
)
GO

-- ===== Parcels, returns, deleted order positions =====
-- Parcels shipped (PALSN delivery note, PAPAK parcel number).
CREATE TABLE PAKET (
    PAFIR int,
    PAKDN int,
    PANAM varchar(40),
    PANAM2 varchar(40),
    PANAM3 varchar(40),
    PASTR varchar(40),
    PALND varchar(3),
    PAPLZ varchar(10),
    PAORT varchar(40),
    PALSN varchar(20),
    PAPAK varchar(30),
    PAGEW decimal(7,2),
    PAVAN int,
    PAVER varchar(20),
    PAMNG int,
    PATIM datetime,
    PRIMARY KEY (PAFIR, PAPAK)
)
GO

-- Returns: one row per returned article with up to 9 colour/size slots (quantities 0 when unused).
CREATE TABLE RETOUREN (
    RTFIR int,
    RTKDN int,
    RTRET int,
    RTRETDAT datetime,
    RTRETOURKZ int,
    RTENTSCHKZ int,
    RTSAI int,
    RTPBR int,
    RTART int,
    RTARTKEY varchar(20),
    RTFARBE01 int,
    RTGROESSE01 varchar(7),
    RTMENGE01 int,
    RTPREIS01 decimal(9,2),
    RTFARBE02 int,
    RTGROESSE02 varchar(7),
    RTMENGE02 int,
    RTPREIS02 decimal(9,2),
    RTFARBE03 int,
    RTGROESSE03 varchar(7),
    RTMENGE03 int,
    RTPREIS03 decimal(9,2),
    RTFARBE04 int,
    RTGROESSE04 varchar(7),
    RTMENGE04 int,
    RTPREIS04 decimal(9,2),
    RTFARBE05 int,
    RTGROESSE05 varchar(7),
    RTMENGE05 int,
    RTPREIS05 decimal(9,2),
    RTFARBE06 int,
    RTGROESSE06 varchar(7),
    RTMENGE06 int,
    RTPREIS06 decimal(9,2),
    RTFARBE07 int,
    RTGROESSE07 varchar(7),
    RTMENGE07 int,
    RTPREIS07 decimal(9,2),
    RTFARBE08 int,
    RTGROESSE08 varchar(7),
    RTMENGE08 int,
    RTPREIS08 decimal(9,2),
    RTFARBE09 int,
    RTGROESSE09 varchar(7),
    RTMENGE09 int,
    RTPREIS09 decimal(9,2),
    RTMENGE10 int,
    PRIMARY KEY (RTFIR, RTRET, RTARTKEY)
)
GO

-- Deleted order positions (per size).
CREATE TABLE AUFPOSDEL (
    ADAUFKEY varchar(20),
    ADFIR int,
    ADKDN int,
    ADAUF int,
    ADSAI int,
    ADKOL int,
    ADPBR int,
    ADPOS int,
    ADART int,
    ADVAR int,
    ADARTKEY varchar(20),
    ADFARBE int,
    ADGROTAB int,
    ADGROCUP varchar(7),
    ADGROESSE varchar(5),
    ADCUP varchar(2),
    ADAUFMNG int,
    ADDELMNG int,
    ADDELEUR decimal(12,2),
    ADDELDAT datetime,
    ADDELUSR varchar(20),
    PRIMARY KEY (ADAUFKEY, ADPOS, ADGROCUP)
)
GO

-- ===== Orders and invoices: one table set per season family LJ, VJ, HJ =====
-- APMNG, AP2MNG, RPMNG, RP2MNG are int (sum(APMNG) is read as Integer); money columns are decimal.
-- Positions are numbered x100: APPOS 100, 200; AP2POS/RP2POS = position + size index.

CREATE TABLE LJAUFKOPF (
    AKAUFKEY varchar(20),
    AKFIR int,
    AKAUF int,
    AKKDN int,
    AKPBR int,
    AKAEW int,
    AKKDNGRP varchar(1),
    AKVBN decimal(5,0),
    AKKDAUFNR varchar(20),
    AKAISUSR int,
    AKAISBST int,
    AKWAEKZ varchar(3),
    AKBESTDAT datetime,
    AKERFDAT datetime,
    AKAUSLIFDAT datetime,
    AKZUTMNG int,
    PRIMARY KEY (AKAUFKEY)
)
GO

CREATE TABLE LJAUFPOS (
    APAUFKEY varchar(20),
    APFIR int,
    APAUF int,
    APPOS int,
    APSAI int,
    APSAIKZ varchar(2),
    APPBR int,
    APPGR int,
    APART int,
    APVAR int,
    APARTKEY varchar(20),
    APFARBE int,
    APKDWDATV datetime,
    APKDWDATB datetime,
    APMNG int,
    APFAKTMNG int,
    APEUR decimal(12,2),
    APWAE decimal(12,2),
    APGESCHLKZ varchar(1),
    PRIMARY KEY (APAUFKEY, APPOS)
)
GO

CREATE TABLE LJAUFPOS2 (
    AP2AUFKEY varchar(20),
    AP2AUF int,
    AP2POS int,
    AP2SAI int,
    AP2PBR int,
    AP2PGR int,
    AP2ART int,
    AP2VAR int,
    AP2ARTKEY varchar(20),
    AP2FARBE int,
    AP2GROESSE varchar(5),
    AP2CUP varchar(2),
    AP2GROCUP varchar(7),
    AP2KDWDATV datetime,
    AP2KDWDATB datetime,
    AP2MNG int,
    AP2FAKTMNG int,
    AP2LPREUR decimal(12,2),
    AP2EUR decimal(12,2),
    AP2WAE decimal(12,2),
    PRIMARY KEY (AP2AUFKEY, AP2POS)
)
GO

-- RKRCHKEY holds numeric text; RKRCHART 10 = invoice, 20 = credit note.
CREATE TABLE LJRECHKOPF (
    RKRCHKEY varchar(10),
    RKFIR int,
    RKKDN int,
    RKPBR int,
    RKRCH varchar(10),
    RKRCHART int,
    RKRCHDAT datetime,
    RKVALDAT datetime,
    RKAEW int,
    RKWAEKZ varchar(3),
    PRIMARY KEY (RKRCHKEY)
)
GO

CREATE TABLE LJRECHPOS (
    RPRCHKEY varchar(10),
    RPFIR int,
    RPPOS int,
    RPSAI int,
    RPSAIKZ varchar(2),
    RPPBR int,
    RPPGR int,
    RPART int,
    RPARTKEY varchar(20),
    RPFARBE int,
    RPAUF int,
    RPAUFPOS int,
    RPMNG int,
    RPEUR decimal(12,2),
    RPWAE decimal(12,2),
    PRIMARY KEY (RPRCHKEY, RPPOS)
)
GO

CREATE TABLE LJRECHPOS2 (
    RP2RCHKEY varchar(10),
    RP2POS int,
    RP2GROCUP varchar(7),
    RP2MNG int,
    RP2WAE decimal(12,2),
    PRIMARY KEY (RP2RCHKEY, RP2POS)
)
GO

CREATE TABLE VJAUFKOPF (
    AKAUFKEY varchar(20),
    AKFIR int,
    AKAUF int,
    AKKDN int,
    AKPBR int,
    AKAEW int,
    AKKDNGRP varchar(1),
    AKVBN decimal(5,0),
    AKKDAUFNR varchar(20),
    AKAISUSR int,
    AKAISBST int,
    AKWAEKZ varchar(3),
    AKBESTDAT datetime,
    AKERFDAT datetime,
    AKAUSLIFDAT datetime,
    AKZUTMNG int,
    PRIMARY KEY (AKAUFKEY)
)
GO

CREATE TABLE VJAUFPOS (
    APAUFKEY varchar(20),
    APFIR int,
    APAUF int,
    APPOS int,
    APSAI int,
    APSAIKZ varchar(2),
    APPBR int,
    APPGR int,
    APART int,
    APVAR int,
    APARTKEY varchar(20),
    APFARBE int,
    APKDWDATV datetime,
    APKDWDATB datetime,
    APMNG int,
    APFAKTMNG int,
    APEUR decimal(12,2),
    APWAE decimal(12,2),
    APGESCHLKZ varchar(1),
    PRIMARY KEY (APAUFKEY, APPOS)
)
GO

CREATE TABLE VJAUFPOS2 (
    AP2AUFKEY varchar(20),
    AP2AUF int,
    AP2POS int,
    AP2SAI int,
    AP2PBR int,
    AP2PGR int,
    AP2ART int,
    AP2VAR int,
    AP2ARTKEY varchar(20),
    AP2FARBE int,
    AP2GROESSE varchar(5),
    AP2CUP varchar(2),
    AP2GROCUP varchar(7),
    AP2KDWDATV datetime,
    AP2KDWDATB datetime,
    AP2MNG int,
    AP2FAKTMNG int,
    AP2LPREUR decimal(12,2),
    AP2EUR decimal(12,2),
    AP2WAE decimal(12,2),
    PRIMARY KEY (AP2AUFKEY, AP2POS)
)
GO

CREATE TABLE VJRECHKOPF (
    RKRCHKEY varchar(10),
    RKFIR int,
    RKKDN int,
    RKPBR int,
    RKRCH varchar(10),
    RKRCHART int,
    RKRCHDAT datetime,
    RKVALDAT datetime,
    RKAEW int,
    RKWAEKZ varchar(3),
    PRIMARY KEY (RKRCHKEY)
)
GO

CREATE TABLE VJRECHPOS (
    RPRCHKEY varchar(10),
    RPFIR int,
    RPPOS int,
    RPSAI int,
    RPSAIKZ varchar(2),
    RPPBR int,
    RPPGR int,
    RPART int,
    RPARTKEY varchar(20),
    RPFARBE int,
    RPAUF int,
    RPAUFPOS int,
    RPMNG int,
    RPEUR decimal(12,2),
    RPWAE decimal(12,2),
    PRIMARY KEY (RPRCHKEY, RPPOS)
)
GO

CREATE TABLE VJRECHPOS2 (
    RP2RCHKEY varchar(10),
    RP2POS int,
    RP2GROCUP varchar(7),
    RP2MNG int,
    RP2WAE decimal(12,2),
    PRIMARY KEY (RP2RCHKEY, RP2POS)
)
GO

CREATE TABLE HJAUFKOPF (
    AKAUFKEY varchar(20),
    AKFIR int,
    AKAUF int,
    AKKDN int,
    AKPBR int,
    AKAEW int,
    AKKDNGRP varchar(1),
    AKVBN decimal(5,0),
    AKKDAUFNR varchar(20),
    AKAISUSR int,
    AKAISBST int,
    AKWAEKZ varchar(3),
    AKBESTDAT datetime,
    AKERFDAT datetime,
    AKAUSLIFDAT datetime,
    AKZUTMNG int,
    PRIMARY KEY (AKAUFKEY)
)
GO

CREATE TABLE HJAUFPOS (
    APAUFKEY varchar(20),
    APFIR int,
    APAUF int,
    APPOS int,
    APSAI int,
    APSAIKZ varchar(2),
    APPBR int,
    APPGR int,
    APART int,
    APVAR int,
    APARTKEY varchar(20),
    APFARBE int,
    APKDWDATV datetime,
    APKDWDATB datetime,
    APMNG int,
    APFAKTMNG int,
    APEUR decimal(12,2),
    APWAE decimal(12,2),
    APGESCHLKZ varchar(1),
    PRIMARY KEY (APAUFKEY, APPOS)
)
GO

CREATE TABLE HJAUFPOS2 (
    AP2AUFKEY varchar(20),
    AP2AUF int,
    AP2POS int,
    AP2SAI int,
    AP2PBR int,
    AP2PGR int,
    AP2ART int,
    AP2VAR int,
    AP2ARTKEY varchar(20),
    AP2FARBE int,
    AP2GROESSE varchar(5),
    AP2CUP varchar(2),
    AP2GROCUP varchar(7),
    AP2KDWDATV datetime,
    AP2KDWDATB datetime,
    AP2MNG int,
    AP2FAKTMNG int,
    AP2LPREUR decimal(12,2),
    AP2EUR decimal(12,2),
    AP2WAE decimal(12,2),
    PRIMARY KEY (AP2AUFKEY, AP2POS)
)
GO

CREATE TABLE HJRECHKOPF (
    RKRCHKEY varchar(10),
    RKFIR int,
    RKKDN int,
    RKPBR int,
    RKRCH varchar(10),
    RKRCHART int,
    RKRCHDAT datetime,
    RKVALDAT datetime,
    RKAEW int,
    RKWAEKZ varchar(3),
    PRIMARY KEY (RKRCHKEY)
)
GO

CREATE TABLE HJRECHPOS (
    RPRCHKEY varchar(10),
    RPFIR int,
    RPPOS int,
    RPSAI int,
    RPSAIKZ varchar(2),
    RPPBR int,
    RPPGR int,
    RPART int,
    RPARTKEY varchar(20),
    RPFARBE int,
    RPAUF int,
    RPAUFPOS int,
    RPMNG int,
    RPEUR decimal(12,2),
    RPWAE decimal(12,2),
    PRIMARY KEY (RPRCHKEY, RPPOS)
)
GO

CREATE TABLE HJRECHPOS2 (
    RP2RCHKEY varchar(10),
    RP2POS int,
    RP2GROCUP varchar(7),
    RP2MNG int,
    RP2WAE decimal(12,2),
    PRIMARY KEY (RP2RCHKEY, RP2POS)
)
GO

-- ===== Orders captured in the program (table prefix BST) =====
-- Order header; BKKZSTATUS 'L' = processed.
CREATE TABLE BSTKOPF (
    BKUSR int,
    BKFIR int,
    BKBST int,
    BKBSTART decimal(3,0),
    BKPBR int,
    BKVTR int,
    BKVBN decimal(5,0),
    BKKDN int,
    BKLND varchar(3),
    BKPRL int,
    BKWAE varchar(3),
    BKAEW int,
    BKGESCHLKZ varchar(1),
    BKKDWDATV datetime,
    BKKDWDATB datetime,
    BKKZNACHLIF varchar(1),
    BKAUSLIFDAT datetime,
    BKVALUTADAT datetime,
    BKVALUTATAGE decimal(3,0),
    BKKDAUFNR varchar(20),
    BKKZNEUKDN varchar(1),
    BKKZNEULIF varchar(1),
    BKKZVORORDER varchar(1),
    BKKZMANTFR varchar(1),
    BKKZMANPRC varchar(1),
    BKUSRNAM varchar(40),
    BKERFDAT datetime,
    BKKZSTATUS varchar(1),
    BKK2USR int,
    BKK2FIR int,
    BKK2KDN int,
    BKK2PBR int,
    BKK2ERFDAT datetime,
    PRIMARY KEY (BKUSR, BKFIR, BKBST)
)
GO

-- Order positions per article and colour, quantities and unit prices per size slot of
-- GROESSENTABELLE. BPBST and BPMNG are decimal (mDrucken and ctlBestellung read them with
-- GetDecimal); BPWRTnn are decimal, read by ordinal.
CREATE TABLE BSTPOS (
    BPUSR int,
    BPFIR int,
    BPBST decimal(9,0),
    BPPOS int,
    BPEAN bigint,
    BPSAI int,
    BPKOL int,
    BPPBR int,
    BPPGR int,
    BPART int,
    BPVAR int,
    BPFARBE int,
    BPGROTAB int,
    BPSET int,
    BPMNG decimal(9,0),
    BPMNG01 int,
    BPMNG02 int,
    BPMNG03 int,
    BPMNG04 int,
    BPMNG05 int,
    BPMNG06 int,
    BPMNG07 int,
    BPMNG08 int,
    BPMNG09 int,
    BPMNG10 int,
    BPMNG11 int,
    BPMNG12 int,
    BPMNG13 int,
    BPMNG14 int,
    BPMNG15 int,
    BPWRT decimal(12,2),
    BPWRT01 decimal(9,2),
    BPWRT02 decimal(9,2),
    BPWRT03 decimal(9,2),
    BPWRT04 decimal(9,2),
    BPWRT05 decimal(9,2),
    BPWRT06 decimal(9,2),
    BPWRT07 decimal(9,2),
    BPWRT08 decimal(9,2),
    BPWRT09 decimal(9,2),
    BPWRT10 decimal(9,2),
    BPWRT11 decimal(9,2),
    BPWRT12 decimal(9,2),
    BPWRT13 decimal(9,2),
    BPWRT14 decimal(9,2),
    BPWRT15 decimal(9,2),
    PRIMARY KEY (BPUSR, BPFIR, BPBST, BPPOS)
)
GO

-- Order texts; BTKEY ART (per article), KDN, LIF (5 address lines each), ANS, ABT, EML, WWW, BST.
CREATE TABLE BSTTEXT (
    BTUSR int,
    BTFIR int,
    BTBST int,
    BTKEY varchar(3),
    BTPOS int,
    BTSAI int,
    BTPBR int,
    BTKOL int,
    BTART int,
    BTVAR int,
    BTTEXT varchar(80),
    PRIMARY KEY (BTUSR, BTFIR, BTBST, BTKEY, BTPOS, BTART, BTVAR)
)
GO

-- Processed orders per season group, read by the order statistics of order management
-- (<season group>AISKopf / <season group>AISPos).
CREATE VIEW LJAISKOPF AS SELECT * FROM BSTKOPF WHERE BKKZSTATUS='L'
GO
CREATE VIEW LJAISPOS AS SELECT * FROM BSTPOS WHERE BPSAI IN (SELECT SASAI FROM SAISON2 WHERE SASAIKZ='LJ')
GO
CREATE VIEW VJAISKOPF AS SELECT * FROM BSTKOPF WHERE BKKZSTATUS='L'
GO
CREATE VIEW VJAISPOS AS SELECT * FROM BSTPOS WHERE BPSAI IN (SELECT SASAI FROM SAISON2 WHERE SASAIKZ='VJ')
GO
CREATE VIEW HJAISKOPF AS SELECT * FROM BSTKOPF WHERE BKKZSTATUS='L'
GO
CREATE VIEW HJAISPOS AS SELECT * FROM BSTPOS WHERE BPSAI IN (SELECT SASAI FROM SAISON2 WHERE SASAIKZ='HJ')
GO
