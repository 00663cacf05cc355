-- Stands in for the SQL Server databases of the ERP: the shared master database and the company database (each becomes a schema).
CREATE DATABASE SELVAMASTER
GO

CREATE DATABASE SELVA01
GO
