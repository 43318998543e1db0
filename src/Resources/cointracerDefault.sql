-- Schema of the default database (cointracerDefault.db).
-- Build: sqlite3 cointracerDefault.db < cointracerDefault.sql
-- Declared types follow the DataSet: INTEGER = Long, DATETIME = Date, BOOLEAN = Boolean,
-- DECIMAL = Decimal, TEXT/VARCHAR = String. Foreign keys are declared but not enforced.

-- ---------------------------------------------------------------------------
-- Tables
-- ---------------------------------------------------------------------------

CREATE TABLE [_Versions] (
    [ID]        INTEGER PRIMARY KEY,
    [Major]     INTEGER NOT NULL,
    [Minor]     INTEGER NOT NULL,
    [Revision]  INTEGER NOT NULL,
    [Datum]     DATETIME,
    [Bemerkung] TEXT
);

CREATE TABLE [Plattformen] (
    [ID]              INTEGER PRIMARY KEY,
    [Bezeichnung]     TEXT,
    [Code]            TEXT,
    [Beschreibung]    TEXT,
    [SortID]          INTEGER,
    [Fix]             BOOLEAN,
    [Boerse]          BOOLEAN,
    [Eigen]           BOOLEAN,
    [ApiBaseUrl]      TEXT,
    [IstDown]         BOOLEAN,
    [DownSeit]        DATETIME,
    [ImportZiel]      BOOLEAN,
    [ImportEindeutig] BOOLEAN
);

CREATE TABLE [Konten] (
    [ID]             INTEGER PRIMARY KEY,
    [Bezeichnung]    TEXT,
    [Code]           TEXT,
    [Beschreibung]   TEXT,
    [Fiat]           BOOLEAN,
    [Eigen]          BOOLEAN,
    [SortID]         INTEGER,
    [Fix]            BOOLEAN,
    [IstGebuehr]     BOOLEAN,
    [GebuehrKontoID] INTEGER
);

CREATE TABLE [KontenAliases] (
    [Code]  TEXT NOT NULL,
    [Alias] TEXT NOT NULL,
    PRIMARY KEY ([Code], [Alias])
);

CREATE TABLE [TradeTypen] (
    [ID]           INTEGER PRIMARY KEY,
    [Bezeichnung]  TEXT,
    [Code]         TEXT,
    [Beschreibung] TEXT,
    [SortID]       INTEGER
);

CREATE TABLE [Szenarien] (
    [ID]          INTEGER PRIMARY KEY,
    [Bezeichnung] TEXT,
    [CVS]         VARCHAR(150),
    [Coins4Coins] BOOLEAN
);

CREATE TABLE [Kalkulationen] (
    [ID]         INTEGER PRIMARY KEY,
    [SzenarioID] INTEGER REFERENCES [Szenarien] ([ID]),
    [Zeitpunkt]  DATETIME NOT NULL,
    [CVS]        TEXT
);

CREATE TABLE [ApiDaten] (
    [ID]                  INTEGER PRIMARY KEY,
    [PlattformID]         INTEGER REFERENCES [Plattformen] ([ID]),
    [Zeitpunkt]           DATETIME NOT NULL,
    [Bezeichnung]         VARCHAR(150),
    [ApiKey]              VARCHAR(250),
    [ApiSecret]           VARCHAR(350),
    [Salt]                VARCHAR(250),
    [Aktiv]               BOOLEAN,
    [LastImportTimestamp] INTEGER,
    [ExtendedInfo]        VARCHAR(2048),
    [CallDelay]           INTEGER
);

CREATE TABLE [Importe] (
    [ID]                  INTEGER PRIMARY KEY,
    [PlattformID]         INTEGER REFERENCES [Plattformen] ([ID]),
    [Dateiname]           TEXT,
    [PfadDateiname]       TEXT,
    [Zeitpunkt]           DATETIME NOT NULL,
    [Eingelesen]          INTEGER,
    [NichtEingelesen]     INTEGER,
    [LastImportTimestamp] INTEGER DEFAULT 0,
    [ApiDatenID]          INTEGER DEFAULT 0
);

CREATE TABLE [Trades] (
    [ID]                     INTEGER PRIMARY KEY,
    [SourceID]               TEXT,
    [Zeitpunkt]              DATETIME,
    [TradeTypID]             INTEGER DEFAULT 0 REFERENCES [TradeTypen] ([ID]),
    [QuellPlattformID]       INTEGER REFERENCES [Plattformen] ([ID]),
    [QuellBetrag]            DECIMAL,
    [QuellBetragNachGebuehr] DECIMAL,
    [QuellKontoID]           INTEGER REFERENCES [Konten] ([ID]),
    [ZielPlattformID]        INTEGER REFERENCES [Plattformen] ([ID]),
    [ZielBetrag]             DECIMAL,
    [ZielKontoID]            INTEGER REFERENCES [Konten] ([ID]),
    [WertEUR]                DECIMAL,
    [Info]                   TEXT,
    [BetragNachGebuehr]      DECIMAL,
    [ImportPlattformID]      INTEGER REFERENCES [Plattformen] ([ID]),
    [ImportID]               INTEGER,
    [RefTradeID]             INTEGER,
    [InTradeID]              INTEGER,
    [OutTradeID]             INTEGER,
    [ZeitpunktZiel]          DATETIME,
    [Entwertet]              BOOLEAN,
    [Steuerirrelevant]       BOOLEAN,
    [Kommentar]              VARCHAR(200),
    [InZeitpunkt]            DATETIME
);

CREATE TABLE [TradesWerte] (
    [ID]                  INTEGER PRIMARY KEY,
    [TradeID]             INTEGER NOT NULL REFERENCES [Trades] ([ID]),
    [WertEUR]             DECIMAL,
    [SzenarioID]          INTEGER NOT NULL,
    [AnlageKalkulationID] INTEGER
);

CREATE TABLE [TradeTx] (
    [TxID]              INTEGER PRIMARY KEY,
    [SzenarioID]        INTEGER NOT NULL,
    [InKalkulationID]   INTEGER NOT NULL,
    [InTradeID]         INTEGER NOT NULL DEFAULT 0,
    [InTransferID]      INTEGER NOT NULL DEFAULT 0,
    [TransferIDHistory] VARCHAR(500),
    [PlattformID]       INTEGER NOT NULL,
    [KontoID]           INTEGER NOT NULL,
    [Zeitpunkt]         DATETIME,
    [KaufZeitpunkt]     DATETIME,
    [Betrag]            DECIMAL,
    [WertEUR]           DECIMAL DEFAULT 0,
    [ParentTxID]        INTEGER NOT NULL DEFAULT 0,
    [IstRest]           BOOLEAN,
    [OutKalkulationID]  INTEGER NOT NULL DEFAULT 0,
    [OutTradeID]        INTEGER NOT NULL DEFAULT 0,
    [Entwertet]         BOOLEAN,
    [IstLangzeit]       BOOLEAN,
    [Gebuehr]           DECIMAL DEFAULT 0
);

CREATE TABLE [Kurse] (
    [ID]           INTEGER PRIMARY KEY,
    [Zeitpunkt]    DATETIME,
    [QuellBetrag]  DECIMAL,
    [QuellKontoID] INTEGER REFERENCES [Konten] ([ID]),
    [ZielBetrag]   DECIMAL,
    [ZielKontoID]  INTEGER REFERENCES [Konten] ([ID]),
    [ImportID]     INTEGER,
    [Calculated]   BOOLEAN
);

CREATE TABLE [Bestaende] (
    [ID]          INTEGER PRIMARY KEY,
    [TradeID]     INTEGER,
    [Zeitpunkt]   DATETIME,
    [PlattformID] INTEGER REFERENCES [Plattformen] ([ID]),
    [Bestand]     DECIMAL,
    [KontoID]     INTEGER REFERENCES [Konten] ([ID]),
    [BestandEUR]  DECIMAL DEFAULT 0
);

CREATE TABLE [Konfiguration] (
    [ID]          INTEGER PRIMARY KEY,
    [Bezeichnung] VARCHAR(150),
    [Wert]        VARCHAR(250)
);

-- ---------------------------------------------------------------------------
-- Views
-- ---------------------------------------------------------------------------

CREATE VIEW [VW_Plattformen] AS
SELECT p.[ID]              AS [ID],
       p.[Bezeichnung]     AS [Bezeichnung],
       p.[Code]            AS [Code],
       p.[Beschreibung]    AS [Beschreibung],
       p.[Eigen]           AS [Eigenbesitz],
       p.[SortID]          AS [SortierNr],
       p.[Boerse]          AS [IstBörse],
       p.[ImportZiel]      AS [Importziel],
       p.[ImportEindeutig] AS [ImportEindeutig],
       p.[DownSeit]        AS [IstDownSeit],
       p.[Fix]             AS [IstFix]
FROM [Plattformen] p;

CREATE VIEW [VW_Konten] AS
SELECT k.[ID]             AS [ID],
       k.[Bezeichnung]    AS [Bezeichnung],
       k.[Code]           AS [Code],
       k.[Beschreibung]   AS [Beschreibung],
       k.[Fiat]           AS [Fiat],
       k.[Eigen]          AS [Eigenbesitz],
       k.[SortID]         AS [SortierNr],
       k.[Fix]            AS [IstFix],
       k.[IstGebuehr]     AS [IstGebühr],
       k.[GebuehrKontoID] AS [GebührKontoID]
FROM [Konten] k;

CREATE VIEW [VW_Importe] AS
SELECT i.[ID]              AS [ID],
       p.[Bezeichnung]     AS [Plattform],
       i.[Zeitpunkt]       AS [Zeitpunkt],
       i.[Dateiname]       AS [Dateiname],
       i.[PfadDateiname]   AS [Pfad],
       i.[Eingelesen]      AS [Eingelesen],
       i.[NichtEingelesen] AS [Übersprungen],
       i.[ApiDatenID]      AS [ApiDatenID]
FROM [Importe] i
LEFT JOIN [Plattformen] p ON p.[ID] = i.[PlattformID];

CREATE VIEW [VW_Trades] AS
SELECT t.[ID]                     AS [ID],
       t.[Zeitpunkt]              AS [Zeitpunkt],
       tt.[Bezeichnung]           AS [Transaktion],
       qp.[Bezeichnung]           AS [QuellPlattform],
       qk.[Code]                  AS [QuellKonto],
       t.[QuellBetrag]            AS [QuellBetrag],
       t.[QuellBetragNachGebuehr] AS [QuellBetragNetto],
       zp.[Bezeichnung]           AS [ZielPlattform],
       zk.[Code]                  AS [ZielKonto],
       t.[ZielBetrag]             AS [ZielBetrag],
       t.[BetragNachGebuehr]      AS [ZielBetragNetto],
       t.[WertEUR]                AS [WertEUR],
       t.[SourceID]               AS [Referenz],
       t.[Info]                   AS [Info],
       t.[Steuerirrelevant]       AS [SteuerIgnorieren],
       t.[Kommentar]              AS [Kommentar]
FROM [Trades] t
LEFT JOIN [TradeTypen]  tt ON tt.[ID] = t.[TradeTypID]
LEFT JOIN [Plattformen] qp ON qp.[ID] = t.[QuellPlattformID]
LEFT JOIN [Konten]      qk ON qk.[ID] = t.[QuellKontoID]
LEFT JOIN [Plattformen] zp ON zp.[ID] = t.[ZielPlattformID]
LEFT JOIN [Konten]      zk ON zk.[ID] = t.[ZielKontoID];

-- Transfers: trades that move one account's coins from one platform to another.
CREATE VIEW [VW_Transfers] AS
SELECT t.[ID]               AS [ID],
       t.[Zeitpunkt]        AS [Zeitpunkt],
       tt.[Bezeichnung]     AS [Transaktion],
       qk.[Code]            AS [QuellKonto],
       t.[QuellBetrag]      AS [QuellBetrag],
       qp.[Bezeichnung]     AS [QuellPlattform],
       t.[QuellPlattformID] AS [QuellPlattformID],
       zp.[Bezeichnung]     AS [ZielPlattform],
       t.[ZielPlattformID]  AS [ZielPlattformID],
       t.[Info]             AS [Info],
       t.[ImportID]         AS [ImportID]
FROM [Trades] t
LEFT JOIN [TradeTypen]  tt ON tt.[ID] = t.[TradeTypID]
LEFT JOIN [Konten]      qk ON qk.[ID] = t.[QuellKontoID]
LEFT JOIN [Plattformen] qp ON qp.[ID] = t.[QuellPlattformID]
LEFT JOIN [Plattformen] zp ON zp.[ID] = t.[ZielPlattformID]
WHERE t.[QuellKontoID] = t.[ZielKontoID] AND t.[QuellPlattformID] <> t.[ZielPlattformID];

CREATE VIEW [VW_Kurse] AS
SELECT k.[ID]          AS [ID],
       k.[Zeitpunkt]   AS [Zeitpunkt],
       qk.[Code]       AS [Konto],
       k.[QuellBetrag] AS [Betrag],
       zk.[Code]       AS [ZielKonto],
       k.[ZielBetrag]  AS [ZielBetrag],
       k.[Calculated]  AS [Errechnet]
FROM [Kurse] k
LEFT JOIN [Konten] qk ON qk.[ID] = k.[QuellKontoID]
LEFT JOIN [Konten] zk ON zk.[ID] = k.[ZielKontoID];

CREATE VIEW [VW_Berechnungen] AS
SELECT k.[ID]          AS [ID],
       k.[Zeitpunkt]   AS [Berechung bis],
       s.[Bezeichnung] AS [Szenario],
       k.[CVS]         AS [CVS]
FROM [Kalkulationen] k
LEFT JOIN [Szenarien] s ON s.[ID] = k.[SzenarioID];

-- One row per account movement: 'H' = Zugang (target side), 'S' = Abgang (source side).
CREATE VIEW [VW_ZugangAbgang] AS
SELECT t.[ZielBetrag]      AS [Betrag],
       t.[ZielKontoID]     AS [KontoID],
       t.[ZielPlattformID] AS [Plattform],
       t.[Zeitpunkt]       AS [Zeitpunkt],
       'H'                 AS [SollHaben]
FROM [Trades] t
WHERE t.[ZielKontoID] IS NOT NULL
UNION ALL
SELECT t.[QuellBetrag],
       t.[QuellKontoID],
       t.[QuellPlattformID],
       t.[Zeitpunkt],
       'S'
FROM [Trades] t
WHERE t.[QuellKontoID] IS NOT NULL;

-- Gains per sold lot: a TradeTx row with OutTradeID <> 0 left the account in trade OutTradeID.
-- Sale value = the lot's share (Betrag / QuellBetrag) of the trade's WertEUR,
-- purchase value = TradeTx.WertEUR.
CREATE VIEW [VW_Gainings] AS
SELECT t.[Zeitpunkt]   AS [Zeitpunkt],
       x.[SzenarioID]  AS [_SzenarioID],
       x.[PlattformID] AS [_QuellPlattformID],
       t.[WertEUR] * x.[Betrag] / CAST(t.[QuellBetrag] AS REAL) - x.[WertEUR]
                       AS [Gesamtgewinn EUR],
       CASE WHEN COALESCE(x.[IstLangzeit], 0) = 0
            THEN t.[WertEUR] * x.[Betrag] / CAST(t.[QuellBetrag] AS REAL) - x.[WertEUR]
            ELSE 0
       END             AS [Gewinn EUR steuerpflichtig]
FROM [TradeTx] x
INNER JOIN [Trades] t ON t.[ID] = x.[OutTradeID]
WHERE x.[OutTradeID] <> 0;

-- Report lines, one per sold lot (same calculation as VW_Gainings).
-- Preis USD is the lot's share of the target amount when the trade was paid in USD.
CREATE VIEW [VW_GainingsReportDaily] AS
SELECT x.[SzenarioID]                        AS [SzenarioID],
       t.[Zeitpunkt]                         AS [Zeitpunkt],
       tt.[Bezeichnung]                      AS [Art],
       p.[Bezeichnung]                       AS [Plattform],
       x.[Betrag]                            AS [Menge Coins],
       k.[Code]                              AS [Art Coins],
       CASE WHEN zk.[Code] = 'USD'
            THEN t.[ZielBetrag] * x.[Betrag] / CAST(t.[QuellBetrag] AS REAL)
       END                                   AS [Preis USD],
       t.[WertEUR] * x.[Betrag] / CAST(t.[QuellBetrag] AS REAL)
                                             AS [Preis EUR],
       strftime('%d.%m.%Y', x.[KaufZeitpunkt]) AS [Kaufdatum Coins],
       x.[WertEUR]                           AS [Kaufpreis EUR],
       t.[WertEUR] * x.[Betrag] / CAST(t.[QuellBetrag] AS REAL) - x.[WertEUR]
                                             AS [Gewinn EUR],
       CASE WHEN COALESCE(x.[IstLangzeit], 0) = 0 THEN 'Nein' ELSE 'Ja' END
                                             AS [Steuerfrei]
FROM [TradeTx] x
INNER JOIN [Trades] t       ON t.[ID]  = x.[OutTradeID]
LEFT JOIN [TradeTypen] tt   ON tt.[ID] = t.[TradeTypID]
LEFT JOIN [Plattformen] p   ON p.[ID]  = x.[PlattformID]
LEFT JOIN [Konten] k        ON k.[ID]  = x.[KontoID]
LEFT JOIN [Konten] zk       ON zk.[ID] = t.[ZielKontoID]
WHERE x.[OutTradeID] <> 0;

-- ---------------------------------------------------------------------------
-- Rows named by the program
-- ---------------------------------------------------------------------------

-- Platforms selected by ID in the API platform list (IDs 202, 206, 207) and offered as import targets.
INSERT INTO [Plattformen] ([ID], [Bezeichnung], [Code], [Beschreibung], [SortID], [Fix], [Boerse], [Eigen], [ApiBaseUrl], [IstDown], [DownSeit], [ImportZiel], [ImportEindeutig])
VALUES (202, 'API-Plattform 202', 'API202', NULL, 202, 1, 0, 0, NULL, 0, NULL, 1, 0);
INSERT INTO [Plattformen] ([ID], [Bezeichnung], [Code], [Beschreibung], [SortID], [Fix], [Boerse], [Eigen], [ApiBaseUrl], [IstDown], [DownSeit], [ImportZiel], [ImportEindeutig])
VALUES (206, 'API-Plattform 206', 'API206', NULL, 206, 1, 0, 0, NULL, 0, NULL, 1, 0);
INSERT INTO [Plattformen] ([ID], [Bezeichnung], [Code], [Beschreibung], [SortID], [Fix], [Boerse], [Eigen], [ApiBaseUrl], [IstDown], [DownSeit], [ImportZiel], [ImportEindeutig])
VALUES (207, 'API-Plattform 207', 'API207', NULL, 207, 1, 0, 0, NULL, 0, NULL, 1, 0);
