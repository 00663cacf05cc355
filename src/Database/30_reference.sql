-- Stands in for the ERP's set-up data the purchasing jobs need on a fresh database: units, depots, price-type titles,
-- document-number series, one purchase-order slip type and a few materials. No cards or documents: tests make their own.

USE SELVA01
GO

INSERT INTO STKBIRIM (STKBIRIMKOD) VALUES
    ('ADET'), ('KG'), ('GR'), ('TON'), ('MT'), ('M2'), ('M3'), ('LT'), ('PAKET'), ('KOLI'), ('TAKIM'), ('SAAT')
GO

INSERT INTO DEPO (DEPKOD, DEPADI) VALUES
    ('01', N'Merkez Depo'),
    ('02', N'Hammadde Deposu'),
    ('03', N'Sarf Malzeme Deposu')
GO

-- The ten price types of a quote line (captions of SATTEKHARFIYAT .. SATTEKHARFIYAT10, payment days in BASTANINT).
-- A caption must not start with "Fiyat": such a slot counts as unused and its column is hidden.
-- Module 106 is read by the quote, the quote approval captions and the price-comparison report; module 43 by the
-- quote approval's price escalation table (days per price type).
INSERT INTO BASLIKTANIM (BASTANMODUL, BASTANKONU, BASTANKULKOD, BASTANITEMNO, BASTANSTR, BASTANINT) VALUES
    (106, 1, '', 1, N'Peşin', 0),
    (106, 1, '', 2, N'15 Gün Vadeli', 15),
    (106, 1, '', 3, N'30 Gün Vadeli', 30),
    (106, 1, '', 4, N'45 Gün Vadeli', 45),
    (106, 1, '', 5, N'60 Gün Vadeli', 60),
    (106, 1, '', 6, N'75 Gün Vadeli', 75),
    (106, 1, '', 7, N'90 Gün Vadeli', 90),
    (106, 1, '', 8, N'120 Gün Vadeli', 120),
    (106, 1, '', 9, N'150 Gün Vadeli', 150),
    (106, 1, '', 10, N'180 Gün Vadeli', 180),
    (43, 1, '', 1, N'Peşin', 0),
    (43, 1, '', 2, N'15 Gün Vadeli', 15),
    (43, 1, '', 3, N'30 Gün Vadeli', 30),
    (43, 1, '', 4, N'45 Gün Vadeli', 45),
    (43, 1, '', 5, N'60 Gün Vadeli', 60),
    (43, 1, '', 6, N'75 Gün Vadeli', 75),
    (43, 1, '', 7, N'90 Gün Vadeli', 90),
    (43, 1, '', 8, N'120 Gün Vadeli', 120),
    (43, 1, '', 9, N'150 Gün Vadeli', 150),
    (43, 1, '', 10, N'180 Gün Vadeli', 180)
GO

-- Document-number series (EVRNOMODUL): 41 request no, 42 tracking no, 43 supplier quote no, 44 purchase order no.
INSERT INTO EVRAKNO (EVRNOMODUL, EVRSIRANO, EVRONTAKI, EVRNO, EVRHANEBOY) VALUES
    (41, 1, 'TLP', 1, 6),
    (42, 1, 'TKP', 1, 6),
    (43, 1, 'TKL', 1, 6),
    (44, 1, 'SAS', 1, 6)
GO

-- The purchase-order slip type (module 5 = orders); its general row is in the master database below.
INSERT INTO SIPFISTIP (SIPFTNO, SIPFTACIKLAMA, SIPFTONAY, SIPFTMODUL) VALUES (1, N'Satınalma Siparişi', 1, 5)
GO

USE SELVAMASTER
GO

INSERT INTO SIPGENFISTIP (SIPGENFTNO, SIPGENFTTIP, SIPGENFTACKAPA) VALUES (1, 1, 1)
GO

-- Materials and their density in g/cm3.
INSERT INTO alloys (alloy, density) VALUES
    (N'Yapı Çeliği (S235)', 7.8500),
    (N'Paslanmaz Çelik (AISI 304)', 7.9300),
    (N'Alüminyum (6061)', 2.7000),
    (N'Bakır', 8.9600),
    (N'Pirinç', 8.5000),
    (N'Dökme Demir', 7.2000)
GO
