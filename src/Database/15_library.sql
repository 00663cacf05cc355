-- The ERP library's own tables (ObredexCommon): users, rights, departments, currencies and rates,
-- delivery kinds, notifications, module switches, parameters and field captions, with the reference rows the start needs.

USE SELVAMASTER
GO

-- Users. KULYETKIKOD names the rights code (YETKI.YETKOD); KULDEPARTMAN a DEPARTMAN.DEPKOD.
CREATE TABLE KULLANICI (
    KULKOD       NVARCHAR(20)  NOT NULL PRIMARY KEY,
    KULADI       NVARCHAR(100) NOT NULL DEFAULT '',
    KULYETKIKOD  NVARCHAR(20)  NOT NULL DEFAULT '',
    KULDEPARTMAN NVARCHAR(20)  NOT NULL DEFAULT '',
    KULEPOSTA    NVARCHAR(100) NOT NULL DEFAULT '',
    KULSEVNO     NVARCHAR(20)  NOT NULL DEFAULT '',
    KULAKTIF     BIT           NOT NULL DEFAULT 1
)
GO

INSERT INTO KULLANICI (KULKOD, KULADI, KULYETKIKOD, KULDEPARTMAN, KULEPOSTA, KULSEVNO, KULAKTIF) VALUES
    ('ADMIN', N'Yönetici', 'ADMIN', 'SATINALMA', '', '1', 1),
    ('KULLANICI', N'Yetkisiz Kullanıcı', 'YETKISIZ', 'URETIM', '', '', 1)
GO

-- Rights: one row per allowed right of a rights code. YETMODUL is 'Satinalma' or 'Stok', YETNO the
-- value of ObredexCommon.Obredex.Yetki.Satinalma / .Stok. A right with no row (or YETIZIN 0) is refused.
CREATE TABLE YETKI (
    YETID    INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    YETKOD   NVARCHAR(20) NOT NULL,
    YETMODUL NVARCHAR(20) NOT NULL,
    YETNO    INT          NOT NULL,
    YETIZIN  BIT          NOT NULL DEFAULT 1
)
GO

INSERT INTO YETKI (YETKOD, YETMODUL, YETNO, YETIZIN) VALUES
    ('ADMIN', 'Satinalma', 1, 1), ('ADMIN', 'Satinalma', 2, 1), ('ADMIN', 'Satinalma', 3, 1),
    ('ADMIN', 'Satinalma', 4, 1), ('ADMIN', 'Satinalma', 5, 1), ('ADMIN', 'Satinalma', 6, 1),
    ('ADMIN', 'Satinalma', 7, 1), ('ADMIN', 'Satinalma', 8, 1), ('ADMIN', 'Satinalma', 9, 1),
    ('ADMIN', 'Satinalma', 10, 1), ('ADMIN', 'Satinalma', 11, 1), ('ADMIN', 'Satinalma', 12, 1),
    ('ADMIN', 'Satinalma', 13, 1), ('ADMIN', 'Satinalma', 14, 1), ('ADMIN', 'Satinalma', 15, 1),
    ('ADMIN', 'Satinalma', 16, 1), ('ADMIN', 'Satinalma', 17, 1), ('ADMIN', 'Satinalma', 18, 1),
    ('ADMIN', 'Satinalma', 19, 1), ('ADMIN', 'Satinalma', 20, 1), ('ADMIN', 'Satinalma', 21, 1),
    ('ADMIN', 'Stok', 1, 1), ('ADMIN', 'Stok', 2, 1), ('ADMIN', 'Stok', 3, 1),
    ('ADMIN', 'Stok', 4, 1), ('ADMIN', 'Stok', 5, 1)
GO

CREATE TABLE DEPARTMAN (
    DEPKOD NVARCHAR(20)  NOT NULL PRIMARY KEY,
    DEPADI NVARCHAR(100) NOT NULL DEFAULT ''
)
GO

INSERT INTO DEPARTMAN (DEPKOD, DEPADI) VALUES
    ('SATINALMA', N'Satınalma'), ('URETIM', N'Üretim'), ('DEPO', N'Depo'), ('IDARI', N'İdari İşler')
GO

-- Currencies and their daily rates (the latest day up to today is in force).
CREATE TABLE DOVIZ (
    DOVKOD NVARCHAR(10) NOT NULL PRIMARY KEY,
    DOVADI NVARCHAR(50) NOT NULL DEFAULT ''
)
GO

INSERT INTO DOVIZ (DOVKOD, DOVADI) VALUES ('TL', N'Türk Lirası'), ('USD', N'Amerikan Doları'), ('EURO', N'Euro')
GO

CREATE TABLE DOVIZKUR (
    DOVKURID INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    DOVKOD   NVARCHAR(10)   NOT NULL,
    DOVTAR   DATETIME       NOT NULL,
    DOVALIS  DECIMAL(18, 6) NOT NULL DEFAULT 0,
    DOVSATIS DECIMAL(18, 6) NOT NULL DEFAULT 0
)
GO

INSERT INTO DOVIZKUR (DOVKOD, DOVTAR, DOVALIS, DOVSATIS) VALUES
    ('TL', '20250101', 1, 1),
    ('USD', '20250101', 35.2000, 35.3500),
    ('EURO', '20250101', 36.5000, 36.6500)
GO

-- Delivery kinds (the integer kept in SATTEKFIS.SATTEKFISTESLIMAT and similar columns).
CREATE TABLE TESLIMATTIP (
    TESID  INT          NOT NULL PRIMARY KEY,
    TESADI NVARCHAR(50) NOT NULL DEFAULT ''
)
GO

INSERT INTO TESLIMATTIP (TESID, TESADI) VALUES (1, N'Fabrika Teslim'), (2, N'Müşteri Teslim'), (3, N'Kargo')
GO

-- Notifications written by ManageBildirim.BildirimYaz.
CREATE TABLE BILDIRIM (
    BILID       INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    BILANAMODUL INT           NOT NULL DEFAULT 0,
    BILALTMODUL INT           NOT NULL DEFAULT 0,
    BILTIP      INT           NOT NULL DEFAULT 0,
    BILTAKIPNO  NVARCHAR(50)  NOT NULL DEFAULT '',
    BILREFNO    INT           NOT NULL DEFAULT 0,
    BILSIRKET   NVARCHAR(50)  NOT NULL DEFAULT '',
    BILKULKOD   NVARCHAR(20)  NOT NULL DEFAULT '',
    BILMETIN    NVARCHAR(500) NOT NULL DEFAULT '',
    BILTAR      DATETIME      NULL,
    BILOKUNDU   BIT           NOT NULL DEFAULT 0
)
GO

-- Module switches (Islemler.Config(0)): one row.
CREATE TABLE KONFIG (
    KNFID       INT NOT NULL PRIMARY KEY,
    MDLHIZMET   BIT NOT NULL DEFAULT 0,
    MDLURUN     BIT NOT NULL DEFAULT 0,
    MDLCARI     BIT NOT NULL DEFAULT 0,
    MDLCRM      BIT NOT NULL DEFAULT 0,
    MDLSIPARIS  BIT NOT NULL DEFAULT 0,
    MDLBILDIRIM BIT NOT NULL DEFAULT 0,
    MDLURETIM   BIT NOT NULL DEFAULT 0
)
GO

INSERT INTO KONFIG (KNFID, MDLHIZMET, MDLURUN, MDLCARI, MDLCRM, MDLSIPARIS, MDLBILDIRIM, MDLURETIM) VALUES (1, 1, 1, 1, 0, 1, 0, 0)
GO

USE SELVA01
GO

-- Company parameters read through ObredexCommon.Obredex.Params.ParamList (PARDEGER as text, read as a number).
CREATE TABLE PARAMETRE (
    PARID    INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    PARMODUL NVARCHAR(30)  NOT NULL,
    PARKOD   NVARCHAR(50)  NOT NULL,
    PARDEGER NVARCHAR(100) NOT NULL DEFAULT ''
)
GO

INSERT INTO PARAMETRE (PARMODUL, PARKOD, PARDEGER) VALUES
    ('Satinalma', 'GTalepStokKontrolKullan', '1'),
    ('Satinalma', 'GTalepOnayDokumanZorunlu', '0')
GO

-- Captions of the free text and special-code fields per module (ALBMODUL, an Enums.Moduller value) and group
-- (ALBKONU, a Titles.Type value: 2 = ACIKLAMA1-3, 3 = OZKOD1-5); ALBITEMNO is the field number. Read by Data.Eta.Titles.
CREATE TABLE ALANBASLIK (
    ALBID     INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ALBMODUL  INT           NOT NULL,
    ALBKONU   INT           NOT NULL,
    ALBITEMNO INT           NOT NULL,
    ALBSTR    NVARCHAR(100) NOT NULL DEFAULT ''
)
GO

INSERT INTO ALANBASLIK (ALBMODUL, ALBKONU, ALBITEMNO, ALBSTR) VALUES
    (43, 2, 1, N'Proje Kodu'), (43, 2, 2, N'Kullanım Yeri'), (43, 2, 3, N'Ek Açıklama'),
    (44, 2, 1, N'Proje Kodu'), (44, 2, 2, N'Kullanım Yeri'), (44, 2, 3, N'Ek Açıklama'),
    (46, 2, 1, N'Proje Kodu'), (46, 2, 2, N'Kullanım Yeri'), (46, 2, 3, N'Ek Açıklama'),
    (106, 3, 1, N'Teklif Grubu'), (106, 3, 2, N'Proje Kodu'), (106, 3, 3, N'Öncelik'),
    (43, 3, 1, N'Teklif Grubu'), (43, 3, 2, N'Proje Kodu'), (43, 3, 3, N'Öncelik'),
    (1, 3, 1, N'Ana Grup'), (1, 3, 2, N'Alt Grup'), (1, 3, 3, N'Marka'), (1, 3, 4, N'Model'), (1, 3, 5, N'Menşei')
GO

-- CRM activities of any record (ObredexCrmForms.FrmAktivite): AKTMODUL is the calling module (43 = bulk quote), AKTREFNO its record.
CREATE TABLE AKTIVITE (
    AKTID       INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    AKTMODUL    INT           NOT NULL DEFAULT 0,
    AKTREFNO    INT           NOT NULL DEFAULT 0,
    AKTTAR      DATETIME      NULL DEFAULT GETDATE(),
    AKTKULKOD   NVARCHAR(50)  NOT NULL DEFAULT '',
    AKTKONU     NVARCHAR(200) NOT NULL DEFAULT '',
    AKTACIKLAMA NVARCHAR(500) NOT NULL DEFAULT ''
)
GO

-- Special codes offered by the special-code pick list (ObredexForms.FrmListOzkod): per module and code slot.
CREATE TABLE OZELKOD (
    OZKID    INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    OZKMODUL INT           NOT NULL DEFAULT 0,
    OZKTIP   INT           NOT NULL DEFAULT 0,
    OZKKOD   NVARCHAR(50)  NOT NULL DEFAULT '',
    OZKADI   NVARCHAR(100) NOT NULL DEFAULT ''
)
GO

