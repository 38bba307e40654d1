-- SmartEstate database: the tables that SmartEstateDataSet's TableAdapters query, and the rows
-- that no window creates (property types, offer types, one agency).

CREATE TABLE [dbo].[TipoImmobile] (
    [CodiceTipoImmobile] varchar(200) NOT NULL PRIMARY KEY,
    [Descrizione] varchar(200) NULL,
    [SysTimestamp] timestamp NOT NULL
)
GO

CREATE TABLE [dbo].[TipoOffertaImmobile] (
    [CodiceTipoOffertaImmobile] varchar(200) NOT NULL PRIMARY KEY,
    [Descrizione] varchar(200) NULL
)
GO

CREATE TABLE [dbo].[Agenzie] (
    [IdAgenzia] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [RagioneSociale] varchar(200) NULL,
    [Indirizzo] varchar(200) NULL,
    [CAP] char(5) NULL,
    [Citta] varchar(200) NULL,
    [PartitaIVA] varchar(200) NULL,
    [TelefonoNumero] varchar(200) NULL,
    [TelefonoPrefisso] varchar(200) NULL,
    [FaxPrefisso] varchar(200) NULL,
    [FaxNumero] varchar(200) NULL,
    [IndirizzoWeb] varchar(200) NULL,
    [Email] varchar(200) NULL
)
GO

CREATE TABLE [dbo].[Agenti] (
    [IdAgente] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Indirizzo] varchar(200) NULL,
    [CAP] char(5) NOT NULL,
    [Citta] varchar(200) NULL,
    [IdAgenzia] int NULL CONSTRAINT [FK__Agenti__IdAgenzi__117F9D94] REFERENCES [dbo].[Agenzie] ([IdAgenzia]),
    [TelefonoNumero] varchar(200) NULL,
    [Nome] varchar(200) NULL,
    [TelefonoPrefisso] varchar(200) NULL,
    [Cognome] varchar(200) NULL,
    [Email] varchar(200) NULL
)
GO

CREATE TABLE [dbo].[Clienti] (
    [IdCliente] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [IdAgenzia] int NOT NULL CONSTRAINT [FK__Clienti__IdAgenz__1273C1CD] REFERENCES [dbo].[Agenzie] ([IdAgenzia]),
    [Nome] varchar(200) NULL,
    [Cognome] varchar(200) NULL,
    [Indirizzo] varchar(200) NULL,
    [CAP] varchar(200) NULL,
    [Citta] varchar(200) NULL,
    [TelefonoPrefisso] varchar(200) NULL,
    [TelefonoNumero] varchar(200) NULL
)
GO

CREATE TABLE [dbo].[Immobili] (
    [IdImmobile] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [IdAgenzia] int NOT NULL CONSTRAINT [FK__Immobili__IdAgen__164452B1] REFERENCES [dbo].[Agenzie] ([IdAgenzia]),
    [CodiceImmobile] varchar(200) NULL,
    [CodiceTipoImmobile] varchar(200) NULL CONSTRAINT [FK__Immobili__Codice__15502E78] REFERENCES [dbo].[TipoImmobile] ([CodiceTipoImmobile]),
    [RiferimentoInterno] varchar(200) NULL,
    [DescrizioneLunga] varchar(200) NULL,
    [DescrizioneBreve] varchar(200) NULL,
    [Dimensione] int NULL,
    [Indirizzo] varchar(200) NULL,
    [CAP] char(5) NULL,
    [Zona] varchar(200) NULL,
    [Citta] varchar(200) NULL,
    [Foto] image NULL,
    [Planimetria] image NULL,
    [PrezzoMin] int NULL,
    [PrezzoMax] int NULL,
    [SpeseCondominiali] int NULL,
    [Valutazione] int NULL,
    [SysTimestamp] timestamp NOT NULL
)
GO

CREATE TABLE [dbo].[Preventivi] (
    [IdPreventivo] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [IdCliente] int NOT NULL CONSTRAINT [FK__Preventiv__IdCli__1920BF5C] REFERENCES [dbo].[Clienti] ([IdCliente]),
    [IdImmobile] int NOT NULL CONSTRAINT [FK__Preventivi] REFERENCES [dbo].[Immobili] ([IdImmobile]),
    [IdAgente] int NOT NULL CONSTRAINT [FK__Preventiv__IdAge__1B0907CE] REFERENCES [dbo].[Agenti] ([IdAgente]),
    [Appuntamento] datetime NULL,
    [PreventivoDoc] xml NULL,
    [CodiceTipoOffertaImmobile] varchar(200) NULL CONSTRAINT [FK__Preventiv__Codic__117F9D94] REFERENCES [dbo].[TipoOffertaImmobile] ([CodiceTipoOffertaImmobile]),
    [SysTimestamp] timestamp NOT NULL
)
GO

INSERT INTO [dbo].[TipoImmobile] ([CodiceTipoImmobile], [Descrizione]) VALUES ('APP', 'Appartamento');
INSERT INTO [dbo].[TipoImmobile] ([CodiceTipoImmobile], [Descrizione]) VALUES ('VIL', 'Villa');
INSERT INTO [dbo].[TipoImmobile] ([CodiceTipoImmobile], [Descrizione]) VALUES ('UFF', 'Ufficio');
INSERT INTO [dbo].[TipoImmobile] ([CodiceTipoImmobile], [Descrizione]) VALUES ('NEG', 'Negozio');
INSERT INTO [dbo].[TipoOffertaImmobile] ([CodiceTipoOffertaImmobile], [Descrizione]) VALUES ('VEN', 'Vendita');
INSERT INTO [dbo].[TipoOffertaImmobile] ([CodiceTipoOffertaImmobile], [Descrizione]) VALUES ('AFF', 'Affitto');
INSERT INTO [dbo].[Agenzie] ([RagioneSociale], [Indirizzo], [CAP], [Citta]) VALUES ('SmartEstate', 'Via Roma 1', '20100', 'Milano');
GO
