-- Stands in for the master database's tables that the purchasing module itself names as MasterName..TABLE.

USE SELVAMASTER
GO

-- Materials with their density (g/cm3) for the weight calculator of the request entry (txtmateryal: id / alloy / density).
CREATE TABLE alloys (
    id      INT IDENTITY(1,1) NOT NULL PRIMARY KEY,
    alloy   NVARCHAR(100)  NOT NULL DEFAULT '',
    density DECIMAL(18, 4) NOT NULL DEFAULT 0
)
GO

-- General order slip types; a company slip type (SIPFISTIP.SIPFTNO) is usable for purchase orders when its general row
-- has SIPGENFTTIP 1 and SIPGENFTACKAPA 1.
CREATE TABLE SIPGENFISTIP (
    SIPGENFTNO     INT NOT NULL PRIMARY KEY,
    SIPGENFTTIP    INT NOT NULL DEFAULT 0,
    SIPGENFTACKAPA INT NOT NULL DEFAULT 0
)
GO
