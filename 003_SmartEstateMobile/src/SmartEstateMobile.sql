-- SmartEstate.sdf, the device's database: the tables that SmartEstateDataSet's TableAdapters
-- query. Off the device the SQL Server Compact stand-in keeps it in SQLite, so this is SQLite's SQL.

CREATE TABLE Agenti (
    IdAgente INTEGER PRIMARY KEY AUTOINCREMENT,
    Indirizzo nvarchar(200) NULL,
    CAP nchar(5) NOT NULL,
    Citta nvarchar(200) NULL,
    IdAgenzia int NULL,
    TelefonoNumero nvarchar(200) NULL,
    Nome nvarchar(200) NULL,
    TelefonoPrefisso nvarchar(200) NULL,
    Cognome nvarchar(200) NULL,
    Email nvarchar(200) NULL,
    SysDataInsert datetime NULL,
    SysIdUtenteInsert nvarchar(40) NULL,
    SysDataUpdate datetime NULL,
    SysIdUtenteUpdate nvarchar(40) NULL,
    SysGUID uniqueidentifier NULL,
    rowguid uniqueidentifier NOT NULL DEFAULT (randomblob(16))
);

CREATE TABLE Clienti (
    IdCliente INTEGER PRIMARY KEY AUTOINCREMENT,
    IdAgenzia int NOT NULL,
    Nome nvarchar(200) NULL,
    Cognome nvarchar(200) NULL,
    Indirizzo nvarchar(200) NULL,
    CAP nvarchar(200) NULL,
    Citta nvarchar(200) NULL,
    TelefonoPrefisso nvarchar(200) NULL,
    TelefonoNumero nvarchar(200) NULL,
    rowguid uniqueidentifier NOT NULL DEFAULT (randomblob(16))
);

CREATE TABLE Immobili (
    IdImmobile INTEGER PRIMARY KEY AUTOINCREMENT,
    IdAgenzia int NOT NULL,
    CodiceImmobile nvarchar(200) NULL,
    CodiceTipoImmobile nvarchar(200) NULL,
    RiferimentoInterno nvarchar(200) NULL,
    DescrizioneLunga nvarchar(200) NULL,
    DescrizioneBreve nvarchar(200) NULL,
    Dimensione int NULL,
    Indirizzo nvarchar(200) NULL,
    CAP nchar(5) NULL,
    Zona nvarchar(200) NULL,
    Citta nvarchar(200) NULL,
    Foto image NULL,
    Planimetria image NULL,
    PrezzoMin int NULL,
    PrezzoMax int NULL,
    SpeseCondominiali int NULL,
    Valutazione int NULL,
    rowguid uniqueidentifier NOT NULL DEFAULT (randomblob(16))
);

CREATE TABLE Preventivi (
    IdPreventivo INTEGER PRIMARY KEY AUTOINCREMENT,
    IdCliente int NOT NULL REFERENCES Clienti (IdCliente),
    IdImmobile int NOT NULL REFERENCES Immobili (IdImmobile),
    IdAgente int NOT NULL REFERENCES Agenti (IdAgente),
    Appuntamento datetime NULL,
    CodiceTipoOffertaImmobile nvarchar(200) NULL,
    rowguid uniqueidentifier NOT NULL DEFAULT (randomblob(16))
);
