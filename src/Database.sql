-- Schema of Database.sdf, the program's database (SQLite file read through stubs/SqlServerCe).
CREATE TABLE [Timbro] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Co] nvarchar(100),
  [Chir] nvarchar(100),
  [Spec] nvarchar(100),
  [Indir] nvarchar(200),
  [Cf] nvarchar(50),
  [Numero] int DEFAULT 0,
  [Printer] nvarchar(200),
  [Firma] nvarchar(260),
  [Firmat] nvarchar(260),
  [Sopra] float DEFAULT 0,
  [Sinistra] float DEFAULT 0,
  [Destra] float DEFAULT 0
);
CREATE TABLE [Storico] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [N] int,
  [Data] datetime,
  [Tipo] nvarchar(100),
  [Cognome] nvarchar(100),
  [Nome] nvarchar(100),
  [Via] nvarchar(100),
  [Num] nvarchar(20),
  [Localita] nvarchar(100),
  [Prov] nvarchar(10),
  [CodFisc] nvarchar(20),
  [Costo] money,
  [Totale] money,
  [Iva] money,
  [Pagato] money,
  [Riten] money,
  [Medico] nvarchar(100),
  [Indirizzo] nvarchar(200),
  [Piva] nvarchar(50)
);
CREATE TABLE [Costo] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Ricevuta] nvarchar(100),
  [Tariffa] money DEFAULT 0,
  [Iva] money DEFAULT 0
);
CREATE TABLE [Segretaria] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Cognome] nvarchar(100),
  [Nome] nvarchar(100),
  [Via] nvarchar(100),
  [Localita] nvarchar(100),
  [Prov] nvarchar(10),
  [CodFisc] nvarchar(20),
  [Num] nvarchar(20)
);
INSERT INTO [Costo] ([Ricevuta], [Tariffa], [Iva]) VALUES ('CERTIFICATO INAIL', 0, 0);
INSERT INTO [Costo] ([Ricevuta], [Tariffa], [Iva]) VALUES ('CERTIFICATO PATENTE', 0, 0);
INSERT INTO [Costo] ([Ricevuta], [Tariffa], [Iva]) VALUES ('QUOTA INDIVIDUALE RIPARTIZIONE SPESE', 0, 0);
