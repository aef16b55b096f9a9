#!/bin/sh
# Stand-in for the Bridgemate devices at the tables: writes into a .bws what they would send to
# BMPro, for the rounds and boards that its RoundData holds.
#   sh stubs/bridgemates.sh DATEI.bws [LETZTE_RUNDE]
# - PlayerNumbers: the players per seat N, S, E, W of every table (seating of round 1): the
#   members of PlayerNames in turn (number and name), then made-up names; Updated = $BM_UPDATED
#   (default 0).
# - ReceivedData: one result per table, round and board (up to LETZTE_RUNDE, default all): the
#   declarer's seat [NS/EW], the contract ("4 S", "3 NT x", "PASS") and the result ("=", "+1", "-2").
#   The results follow from board, table and round, so a movement always gets the same results.
# Rows already there stay as they are: run it again with a later round to go on playing.
set -e
bws="$(printf '%s' "$1" | tr '\\' '/')"
[ -f "$bws" ] || { echo "Keine .bws: $1" >&2; exit 1; }
sqlite3 -bail "$bws" <<SQL
WITH vorname(i, n) AS (VALUES (0,'Anna'),(1,'Bernd'),(2,'Clara'),(3,'Dieter'),(4,'Eva'),(5,'Frank'),
        (6,'Gisela'),(7,'Hans'),(8,'Inge'),(9,'Jürgen')),
    nachname(i, n) AS (VALUES (0,'Müller'),(1,'Schmidt'),(2,'Schneider'),(3,'Fischer'),(4,'Weber'),
        (5,'Meyer'),(6,'Wagner'),(7,'Becker'),(8,'Schulz'),(9,'Hoffmann'),(10,'Koch'),(11,'Richter'),
        (12,'Klein'),(13,'Wolf'),(14,'Neumann'),(15,'Schwarz'),(16,'Braun'),(17,'Zimmermann'),
        (18,'Krüger'),(19,'Hartmann')),
    sitz(r, d) AS (VALUES (0,'N'),(1,'S'),(2,'E'),(3,'W')),
    tisch AS (SELECT DISTINCT [Section] AS s, [Table] AS t FROM RoundData WHERE Round = 1),
    platz AS (SELECT s, t, d, ROW_NUMBER() OVER (ORDER BY s, t, r) - 1 AS k FROM tisch, sitz),
    mitglied AS (SELECT ID, Name, ROW_NUMBER() OVER (ORDER BY ID) - 1 AS k FROM PlayerNames)
INSERT INTO PlayerNumbers ([Section], [Table], Direction, Number, Name, Updated, TimeLog, Processed)
SELECT s, t, d, COALESCE(mitglied.ID, 1000 + platz.k), COALESCE(mitglied.Name, vorname.n || ' ' || nachname.n),
    ${BM_UPDATED:-0}, datetime('now'), 0
FROM platz JOIN vorname ON vorname.i = platz.k % 10 JOIN nachname ON nachname.i = (platz.k / 10 + platz.k) % 20
    LEFT JOIN mitglied ON mitglied.k = platz.k
WHERE NOT EXISTS (SELECT 1 FROM PlayerNumbers p WHERE p.[Section] = s AND p.[Table] = t AND p.Direction = d);

WITH RECURSIVE spiel(s, t, r, ns, ew, b, hoch) AS (
        SELECT [Section], [Table], Round, NSPair, EWPair, LowBoard, HighBoard FROM RoundData
        WHERE Round <= ${2:-9999} AND LowBoard > 0
        UNION ALL SELECT s, t, r, ns, ew, b + 1, hoch FROM spiel WHERE b < hoch),
    ergebnis(i, kontrakt, stiche) AS (VALUES (0,'4 S','='),(1,'3 NT','+1'),(2,'2 H','-1'),(3,'4 H x','-2'),
        (4,'3 NT x','='),(5,'1 NT','+2'),(6,'5 D','-1'),(7,'4 S','+1'),(8,'2 S','='),(9,'3 C','-2'),
        (10,'6 H','='),(11,'PASS',''))
INSERT INTO ReceivedData ([Section], [Table], Round, Board, PairNS, PairEW, Declarer, [NS/EW], Contract,
        Result, LeadCard, Remarks, DateLog, TimeLog)
SELECT s, t, r, b, ns, ew, CASE WHEN (b + t) % 4 IN (0, 2) THEN ns ELSE ew END,
    CASE WHEN kontrakt = 'PASS' THEN '' ELSE substr('NESW', (b + t) % 4 + 1, 1) END, kontrakt, stiche,
    '', '', date('now'), datetime('now')
FROM spiel JOIN ergebnis ON ergebnis.i = (b * 5 + t * 3 + r) % 12
WHERE NOT EXISTS (SELECT 1 FROM ReceivedData x WHERE x.[Section] = s AND x.[Table] = t AND x.Round = r AND x.Board = b);
SELECT 'Bridgemates (Stand-in): ' || (SELECT count(*) FROM PlayerNumbers) || ' Namen, '
    || (SELECT count(*) FROM ReceivedData) || ' Ergebnisse in der .bws';
SQL
