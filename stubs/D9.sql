-- Sample logbook database for the stand-in Jet provider (stubs/OleDb.vb). The start command
-- makes data/D9.mdb from it with: sqlite3 data/D9.mdb < stubs/D9.sql
-- Items and TrackPoints carry the columns and types of BRAVANIADataSet's tables of those names.
-- Items.Type: 0 diver, 33 dive start, 35 gear; a dive's and a gear item's UserID is its diver's
-- ItemID, a track point's LogID its dive's ItemID. Yes/No (BIT) columns are never null, as in Jet.
-- DatabasePassword holds the file's password.

CREATE TABLE DatabasePassword (Password VARCHAR(255));
INSERT INTO DatabasePassword VALUES ('BRAVANIA_DB_PASSWORD');

CREATE TABLE Items (
    ItemID INTEGER PRIMARY KEY AUTOINCREMENT, Type INT, IconID SMALLINT, Parent INT, UserID INT,
    Name VARCHAR(255), StartTime DATETIME, EndTime DATETIME, Latitude DOUBLE, Longitude DOUBLE,
    AvgSpeed DOUBLE, Distance DOUBLE, MaxSpeed DOUBLE, Altitude DOUBLE, Notes TEXT,
    AllowDelete BIT NOT NULL DEFAULT 0, AllowMove BIT NOT NULL DEFAULT 0,
    i_custom1 INT, i_custom2 INT, i_custom3 INT, i_custom4 INT, i_custom5 INT, i_custom6 INT,
    i_custom7 INT, i_custom8 INT, i_custom9 INT, i_custom10 INT, i_custom11 INT, i_custom12 INT,
    i_custom13 INT, i_custom14 INT, i_custom15 INT, i_custom16 INT, i_custom17 INT, i_custom18 INT,
    i_custom19 INT, i_custom20 INT, i_custom21 INT, i_custom22 INT,
    t_custom1 VARCHAR(255), t_custom2 VARCHAR(255), t_custom3 VARCHAR(255), t_custom4 VARCHAR(255),
    t_custom5 VARCHAR(255), t_custom6 VARCHAR(255), t_custom7 VARCHAR(255), t_custom8 VARCHAR(255),
    t_custom9 VARCHAR(255), t_custom10 VARCHAR(255), t_custom11 VARCHAR(255),
    d_custom1 DOUBLE, d_custom2 DOUBLE, d_custom3 DOUBLE, d_custom4 DOUBLE, d_custom5 DOUBLE,
    d_custom6 DOUBLE, d_custom7 DOUBLE, d_custom8 DOUBLE, d_custom9 DOUBLE, d_custom10 DOUBLE,
    d_custom11 DOUBLE, d_custom12 DOUBLE, d_custom13 DOUBLE, d_custom14 DOUBLE,
    b_custom1 BIT NOT NULL DEFAULT 0, b_custom2 BIT NOT NULL DEFAULT 0, b_custom3 BIT NOT NULL DEFAULT 0,
    b_custom4 BIT NOT NULL DEFAULT 0, b_custom5 BIT NOT NULL DEFAULT 0,
    memo TEXT, d_custom15 DOUBLE, d_custom16 DOUBLE, d_custom17 DOUBLE, t_custom12 VARCHAR(255),
    i_custom23 INT, i_custom24 INT, i_custom25 INT, i_custom26 INT,
    d_custom18 DOUBLE, d_custom19 DOUBLE, d_custom20 DOUBLE, d_custom21 DOUBLE, d_custom22 DOUBLE,
    i_custom27 INT, i_custom28 INT, i_custom29 INT, i_custom30 INT, i_custom31 INT,
    t_custom13 VARCHAR(255), t_custom14 VARCHAR(255), t_custom15 VARCHAR(255),
    d_custom23 DOUBLE, d_custom24 DOUBLE, d_custom25 DOUBLE,
    i_custom32 INT, i_custom33 INT, i_custom34 INT, i_custom35 INT, i_custom36 INT,
    T_CUSTOM16 VARCHAR(255));

CREATE TABLE TrackPoints (
    TrackPointID INTEGER PRIMARY KEY AUTOINCREMENT, LogID INT, PointTime DATETIME,
    SampleTime DOUBLE, Latitude DOUBLE, Longitude DOUBLE, Altitude DOUBLE, VertSpeed DOUBLE,
    HorizSpeed DOUBLE, TrueHeading DOUBLE, FOM INT, Inclination DOUBLE, Note VARCHAR(30), Type INT,
    d_custom1 DOUBLE, d_custom2 DOUBLE, d_custom3 DOUBLE, Temperature SMALLINT, i_custom1 INT,
    d_custom4 DOUBLE, d_custom5 DOUBLE);

-- divers
INSERT INTO Items (ItemID, Type, UserID, Name, AllowDelete, AllowMove, t_custom7)
VALUES (1, 0, 0, 'Jan Novák', 1, 1, 'jan.novak@example.org'),
       (2, 0, 0, 'Petra Svobodová', 1, 1, 'petra.svobodova@example.org');

-- dives: i_custom11 number, t_custom3 locality, Distance length (s), d_custom9/d_custom10 maximum and
-- average depth (m), i_custom13/14/15 temperatures at start, at maximum depth and at end,
-- i_custom4 timer interval (s), t_custom8 buddy, t_custom10 visibility, t_custom11 weather,
-- d_custom5 weight, d_custom6 pO2 maximum, d_custom11 cylinder size, d_custom12/13/14 working,
-- start and end pressure (bar x 1000), d_custom1 surface time (s), memo comments
INSERT INTO Items (ItemID, Type, UserID, Name, StartTime, EndTime, AllowDelete, AllowMove,
                   i_custom11, t_custom3, Distance, d_custom9, d_custom10, i_custom13, i_custom14, i_custom15,
                   i_custom4, t_custom8, t_custom10, t_custom11, d_custom5, d_custom6, d_custom11,
                   d_custom12, d_custom13, d_custom14, d_custom1, memo)
VALUES (3, 33, 1, 'Ponor 12', '2024-05-18 09:30:00', '2024-05-18 10:12:00', 1, 1,
        12, 'Lom Borek', 2520, 18.4, 9.7, 16, 7, 12,
        20, 'Petr Dvořák', '6 m', 'polojasno', 6, 1.4, 12,
        232000, 200000, 60000, 86400, 'Štiky u potopeného člunu.'),
       (4, 33, 1, 'Ponor 13', '2024-06-22 14:05:00', '2024-06-22 14:50:00', 1, 1,
        13, 'Jezero Milada', 2700, 12.6, 7.2, 21, 11, 19,
        20, 'Petr Dvořák', '4 m', 'slunečno', 5, 1.4, 10,
        232000, 210000, 70000, 5400, NULL),
       (5, 33, 1, 'Ponor 14', '2024-08-10 11:15:00', '2024-08-10 11:53:00', 1, 1,
        14, 'Lom Jesenný', 2280, 24.8, 13.1, 22, 6, 18,
        20, 'Eva Malá', '10 m', 'zataženo', 7, 1.6, 12,
        232000, 200000, 50000, 3600, 'Hluboký ponor ke skalní stěně.'),
       (6, 33, 2, 'Ponor 3', '2024-07-06 10:00:00', '2024-07-06 10:35:00', 1, 1,
        3, 'Lom Hády', 2100, 15.2, 8.9, 20, 9, 17,
        20, 'Jan Novák', '5 m', 'slunečno', 4, 1.4, 10,
        232000, 200000, 80000, 7200, 'Nácvik výstupu.');

-- gear of the first diver: t_custom2 manufacturer
INSERT INTO Items (ItemID, Type, UserID, Name, t_custom2, AllowDelete, AllowMove)
VALUES (7, 35, 1, 'Maska', 'Cressi', 1, 1),
       (8, 35, 1, 'Ploutve', 'Mares', 1, 1),
       (9, 35, 1, 'Nůž', NULL, 1, 1);

-- track points every 20 s: descent in 5 min, ascent in the last 10 min. Dives 3 and 6 carry
-- their PointTime (time since the start of the dive), dives 4 and 5 none.
WITH RECURSIVE n(i) AS (SELECT 0 UNION ALL SELECT i + 1 FROM n WHERE i < 200)
INSERT INTO TrackPoints (LogID, PointTime, SampleTime, Altitude, Temperature)
SELECT ItemID,
       CASE WHEN ItemID IN (3, 6) THEN datetime('1899-12-30 00:00:00', '+' || (i * 20) || ' seconds') END,
       i * 20,
       round(MAX(0, MIN(1.0, i * 20 / 300.0, (Distance - i * 20) / 600.0)) * d_custom9 - (i % 3) * 0.2 * (i * 20 > 300), 1),
       i_custom14
FROM Items JOIN n ON i * 20 <= Distance
WHERE Type = 33
ORDER BY ItemID, i;
