-- The MLT-2 back-end database (MLT-2_be.mdb): its tables, the saved queries the jobs use (as
-- views), and the one default Globals row. The Jet stand-in in stubs/ runs this file to make the
-- database when the file does not exist.

-- Stock records, imported from the LX02 sheet.
CREATE TABLE LX02 (
    RecordID INTEGER PRIMARY KEY AUTOINCREMENT,
    Material TEXT,
    Plant TEXT,
    [Storage Location] TEXT,
    [Stock Category] TEXT,
    Batch TEXT,
    [Special Stock] TEXT,
    [Special Stock Number] TEXT,
    [Material Description] TEXT,
    [Storage Type] TEXT,
    [Storage Bin] TEXT,
    [Available stock] DOUBLE,
    [Base Unit of Measure] TEXT,
    [Storage Unit] TEXT,
    [SLED/BBD] TEXT,
    SLAC TEXT,
    [Group] TEXT,
    FSC TEXT,
    SMIC TEXT,
    COG TEXT,
    MCC TEXT,
    SMCC TEXT,
    CIIC TEXT,
    CCI TEXT,
    [Material Doc] TEXT,
    Whse TEXT,
    SType TEXT,
    SSection TEXT
);

-- One random number per stock record, remade by RandomizeLX02.
CREATE TABLE LX02_Randomizer (
    RecordID INTEGER,
    RandomNumber DOUBLE
);

-- The inventory queue: stock records by their LX02 RecordID, each at most once.
CREATE TABLE Samples2 (
    RecordID INTEGER PRIMARY KEY,
    Material TEXT,
    Plant TEXT,
    [Storage Location] TEXT,
    [Stock Category] TEXT,
    Batch TEXT,
    [Special Stock] TEXT,
    [Special Stock Number] TEXT,
    [Material Description] TEXT,
    [Storage Type] TEXT,
    [Storage Bin] TEXT,
    [Available stock] DOUBLE,
    [Base Unit of Measure] TEXT,
    [Storage Unit] TEXT,
    [SLED/BBD] TEXT,
    [Group] TEXT
);

-- Counted items, scanned or typed in.
CREATE TABLE Scanned (
    RecordID INTEGER PRIMARY KEY AUTOINCREMENT,
    quantity DOUBLE,
    Material TEXT,
    [Storage Bin] TEXT,
    Plant TEXT,
    [Storage Location] TEXT,
    Batch TEXT,
    [Special Stock] TEXT,
    [Special Stock Number] TEXT,
    [Storage Unit] TEXT,
    scan_timestamp TEXT,
    CurrentUser TEXT,
    Remarks TEXT
);

-- Settings: label size (1 = 3x1, 2 = 4x2, 3 = 3x5), print offsets, sampling parameters.
CREATE TABLE Globals (
    Labelsize INTEGER,
    XOffset INTEGER,
    YOffset INTEGER,
    printertype TEXT,
    Confidence DOUBLE,
    MOE DOUBLE,
    Estimate DOUBLE,
    Oversample DOUBLE,
    Strategy TEXT,
    SampleSize INTEGER,
    CurrrentBin TEXT,
    CurrentUser TEXT
);

INSERT INTO Globals (Labelsize, XOffset, YOffset, Confidence, MOE, Estimate, Oversample, SampleSize)
VALUES (1, 0, 0, 0.95, 0.05, 0.5, 0.01, 0);

-- The subscription. Form1 reads the first row's key without checking that there is one, so the
-- table holds one row with no key: the program runs as DEMO. Form4 replaces it.
CREATE TABLE License (
    License_key TEXT,
    License_type TEXT,
    Expiration TEXT,
    Customer_name TEXT
);

INSERT INTO License (License_key) VALUES (NULL);

-- The export template of the stock records, read back by the stock import.
CREATE VIEW qryLX02 AS
SELECT Material, Plant, [Storage Location], [Stock Category], Batch, [Special Stock],
       [Special Stock Number], [Material Description], [Storage Type], [Storage Bin],
       [Available stock], [Base Unit of Measure], [Storage Unit], [SLED/BBD], SLAC, [Group], FSC,
       SMIC, COG, MCC, SMCC, CIIC, CCI, [Material Doc], Whse, SType, SSection
FROM LX02;

-- Stock records in Samples2's column order, for INSERT INTO Samples2 SELECT qryQueueLX02.*.
CREATE VIEW qryQueueLX02 AS
SELECT RecordID, Material, Plant, [Storage Location], [Stock Category], Batch, [Special Stock],
       [Special Stock Number], [Material Description], [Storage Type], [Storage Bin],
       [Available stock], [Base Unit of Measure], [Storage Unit], [SLED/BBD], [Group]
FROM LX02;

-- Stock records in random order, so that the first n are a random sample of n.
CREATE VIEW qryRandomizedPopulation2 AS
SELECT LX02.RecordID, LX02_Randomizer.RandomNumber AS randomnumber, LX02.Material, LX02.Plant,
       LX02.[Storage Location], LX02.[Stock Category], LX02.Batch, LX02.[Special Stock],
       LX02.[Special Stock Number], LX02.[Material Description], LX02.[Storage Type],
       LX02.[Storage Bin], LX02.[Available stock], LX02.[Base Unit of Measure],
       LX02.[Storage Unit], LX02.[SLED/BBD], LX02.SLAC, LX02.[Group], LX02.FSC, LX02.SMIC,
       LX02.COG, LX02.MCC, LX02.SMCC, LX02.CIIC, LX02.CCI, LX02.[Material Doc], LX02.Whse,
       LX02.SType, LX02.SSection
FROM LX02 INNER JOIN LX02_Randomizer ON LX02.RecordID = LX02_Randomizer.RecordID
ORDER BY LX02_Randomizer.RandomNumber;

-- ---------------------------------------------------------------------------------------------
-- Reconciliation and summary (Form7, Form8, Form9). A count (a Scanned row) belongs to a stock
-- record when Material, Plant, Storage Location, Batch, Storage Bin, Storage Unit and Special
-- Stock Number agree, a blank and a Null counting as the same.
-- ---------------------------------------------------------------------------------------------

-- Counted items: the counts grouped by those fields (blank and Null alike), with the sum of their
-- quantities and the RecordID of the last count entered.
CREATE VIEW qry_counted_items AS
SELECT IFNULL(Material, '') AS Material, IFNULL(Plant, '') AS Plant,
       IFNULL([Storage Location], '') AS [Storage Location], IFNULL(Batch, '') AS Batch,
       IFNULL([Storage Bin], '') AS [Storage Bin], IFNULL([Storage Unit], '') AS [Storage Unit],
       IFNULL([Special Stock Number], '') AS [Special Stock Number],
       SUM(quantity) AS SumOfquantity, MAX(RecordID) AS LastID
FROM Scanned
GROUP BY IFNULL(Material, ''), IFNULL(Plant, ''), IFNULL([Storage Location], ''), IFNULL(Batch, ''),
         IFNULL([Storage Bin], ''), IFNULL([Storage Unit], ''), IFNULL([Special Stock Number], '');

-- Book to floor (Form7): each queued record with its last count's timestamp and the sum of its
-- counts (both Null when it has none).
CREATE VIEW qry_book_to_floor_3 AS
SELECT s.RecordID AS recordid, c.scan_timestamp AS LastOfscan_timestamp, g.SumOfquantity,
       s.Material, s.Plant, s.[Storage Location], s.[Stock Category], s.Batch, s.[Special Stock],
       s.[Special Stock Number], s.[Material Description], s.[Storage Type], s.[Storage Bin],
       s.[Available stock], s.[Base Unit of Measure], s.[Storage Unit], s.[SLED/BBD]
FROM Samples2 AS s
     LEFT JOIN qry_counted_items AS g
       ON g.Material = IFNULL(s.Material, '') AND g.Plant = IFNULL(s.Plant, '')
      AND g.[Storage Location] = IFNULL(s.[Storage Location], '') AND g.Batch = IFNULL(s.Batch, '')
      AND g.[Storage Bin] = IFNULL(s.[Storage Bin], '') AND g.[Storage Unit] = IFNULL(s.[Storage Unit], '')
      AND g.[Special Stock Number] = IFNULL(s.[Special Stock Number], '')
     LEFT JOIN Scanned AS c ON c.RecordID = g.LastID;

-- Floor to book (Form8): each counted item, as its last count names it, with the stock record it
-- belongs to (the first such record; all Null when there is none).
CREATE VIEW qry_floor_to_book AS
SELECT l.RecordID AS recordid, c.scan_timestamp AS LastOfscan_timestamp, g.SumOfquantity,
       c.Material, c.Plant, c.[Storage Location], c.Batch, c.[Special Stock Number] AS theWBS,
       l.[Material Description], l.[Storage Type], c.[Storage Bin], l.[Available stock],
       l.[Base Unit of Measure], c.[Storage Unit] AS theSerialNbr, l.[SLED/BBD]
FROM qry_counted_items AS g
     INNER JOIN Scanned AS c ON c.RecordID = g.LastID
     LEFT JOIN LX02 AS l ON l.RecordID =
       (SELECT MIN(x.RecordID) FROM LX02 AS x
        WHERE IFNULL(x.Material, '') = g.Material AND IFNULL(x.Plant, '') = g.Plant
          AND IFNULL(x.[Storage Location], '') = g.[Storage Location] AND IFNULL(x.Batch, '') = g.Batch
          AND IFNULL(x.[Storage Bin], '') = g.[Storage Bin] AND IFNULL(x.[Storage Unit], '') = g.[Storage Unit]
          AND IFNULL(x.[Special Stock Number], '') = g.[Special Stock Number]);

-- LAP Matches: queued records with at least one count.
CREATE VIEW qry_LAP_count AS
SELECT COUNT(*) AS LAPCount
FROM Samples2 AS s
     INNER JOIN qry_counted_items AS g
       ON g.Material = IFNULL(s.Material, '') AND g.Plant = IFNULL(s.Plant, '')
      AND g.[Storage Location] = IFNULL(s.[Storage Location], '') AND g.Batch = IFNULL(s.Batch, '')
      AND g.[Storage Bin] = IFNULL(s.[Storage Bin], '') AND g.[Storage Unit] = IFNULL(s.[Storage Unit], '')
      AND g.[Special Stock Number] = IFNULL(s.[Special Stock Number], '');

-- LAP Type II Errors: counted items on no stock record.
CREATE VIEW qry_LAP_Type2 AS
SELECT COUNT(*) AS LAPCount FROM qry_floor_to_book WHERE recordid IS NULL;

-- Inventory Matches: queued records whose counts add up to their available stock.
CREATE VIEW qry_IA_count AS
SELECT COUNT(*) AS MatchCount FROM qry_book_to_floor_3 WHERE SumOfquantity = [Available stock];
