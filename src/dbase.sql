-- The program's database (C:\sport-analyzer\dbase.mdb) as SQLite: its tables, the rows they start
-- with, and its saved queries as views under the names the code uses.
-- Column order matters where the code reads by position (reader(n)).

-- One-row parameter holder; every UPDATE of it has no WHERE. Stats reads h2h at position 4.
CREATE TABLE filtr (ID INTEGER PRIMARY KEY, countryy TEXT, lygaa TEXT, team1 TEXT, h2h TEXT, team2 TEXT, streak_team TEXT, roundss INTEGER, yn INTEGER);
INSERT INTO filtr VALUES (1, 'England', '', '', '123', '', '', 0, 0);

CREATE TABLE country (name TEXT PRIMARY KEY);
INSERT INTO country VALUES ('England'), ('Spain'), ('Germany'), ('Italy'), ('New Zealand'), ('Argentina');

-- One results table per country, named "#" & country with spaces turned to "-".
-- dat is text "yyyy.MM.dd"; the goals are whole numbers.
CREATE TABLE "#England" (dat TEXT, team1 TEXT, team2 TEXT, iv1 INTEGER, iv2 INTEGER, koef_1 REAL, koef_x REAL, koef_2 REAL, lyg TEXT, round TEXT, HT1IV1 INTEGER, HT1IV2 INTEGER, HT2IV1 INTEGER, HT2IV2 INTEGER);
CREATE TABLE "#Spain" (dat TEXT, team1 TEXT, team2 TEXT, iv1 INTEGER, iv2 INTEGER, koef_1 REAL, koef_x REAL, koef_2 REAL, lyg TEXT, round TEXT, HT1IV1 INTEGER, HT1IV2 INTEGER, HT2IV1 INTEGER, HT2IV2 INTEGER);
CREATE TABLE "#Germany" (dat TEXT, team1 TEXT, team2 TEXT, iv1 INTEGER, iv2 INTEGER, koef_1 REAL, koef_x REAL, koef_2 REAL, lyg TEXT, round TEXT, HT1IV1 INTEGER, HT1IV2 INTEGER, HT2IV1 INTEGER, HT2IV2 INTEGER);
CREATE TABLE "#Italy" (dat TEXT, team1 TEXT, team2 TEXT, iv1 INTEGER, iv2 INTEGER, koef_1 REAL, koef_x REAL, koef_2 REAL, lyg TEXT, round TEXT, HT1IV1 INTEGER, HT1IV2 INTEGER, HT2IV1 INTEGER, HT2IV2 INTEGER);
CREATE TABLE "#New-Zealand" (dat TEXT, team1 TEXT, team2 TEXT, iv1 INTEGER, iv2 INTEGER, koef_1 REAL, koef_x REAL, koef_2 REAL, lyg TEXT, round TEXT, HT1IV1 INTEGER, HT1IV2 INTEGER, HT2IV1 INTEGER, HT2IV2 INTEGER);
CREATE TABLE "#Argentina" (dat TEXT, team1 TEXT, team2 TEXT, iv1 INTEGER, iv2 INTEGER, koef_1 REAL, koef_x REAL, koef_2 REAL, lyg TEXT, round TEXT, HT1IV1 INTEGER, HT1IV2 INTEGER, HT2IV1 INTEGER, HT2IV2 INTEGER);

-- The league list of the last country chosen in the league manager, and the leagues loaded.
CREATE TABLE leagues (pav TEXT, cemp TEXT, nr INTEGER, country TEXT, y TEXT, y2 TEXT);
CREATE TABLE local_leagues (sport TEXT, country TEXT, league TEXT, y TEXT, y2 TEXT, numer INTEGER, kelias TEXT);
CREATE TABLE teams (ID TEXT, team_name TEXT, league TEXT, country TEXT, sport TEXT);

-- League table places with their colour (hex "F9F766"); the code inserts through "places+".
CREATE TABLE places (vieta INTEGER, lyga TEXT, spalva TEXT, saliss TEXT, salis2 TEXT);
CREATE VIEW "places+" AS SELECT * FROM places;
CREATE TRIGGER "places+ insert" INSTEAD OF INSERT ON "places+"
BEGIN INSERT INTO places VALUES (NEW.vieta, NEW.lyga, NEW.spalva, NEW.saliss, NEW.salis2); END;

-- Current (1) and previous (2) rank per team; numbering2 takes numbering1's rows by position.
CREATE TABLE numbering1 (nr1 INTEGER, team1 TEXT);
CREATE TABLE numbering2 (nr1 INTEGER, team1 TEXT);

-- Exactly the insert list, read by position.
CREATE TABLE streaks (team_name TEXT, wins INTEGER, draw INTEGER, lost INTEGER, nowins INTEGER, nodraws INTEGER, nolosses INTEGER, "Over" INTEGER, "Under" INTEGER, goal_a_plus INTEGER, goal_a_minus INTEGER, goal_b_plus INTEGER, goal_b_minus INTEGER);

-- Fixtures; read by position with http first.
CREATE TABLE next_games (http TEXT, dat TEXT, tim TEXT, kom1 TEXT, kom2 TEXT, koef1 REAL, koefx REAL, koef2 REAL, country TEXT, league TEXT, td25 REAL, tm25 REAL, idis INTEGER PRIMARY KEY);

CREATE TABLE prognosis (ID INTEGER PRIMARY KEY,
  a1 REAL DEFAULT 0, a2 REAL DEFAULT 0, a3 REAL DEFAULT 0, a4 REAL DEFAULT 0, a5 REAL DEFAULT 0, a6 REAL DEFAULT 0,
  a7 REAL DEFAULT 0, a8 REAL DEFAULT 0, a9 REAL DEFAULT 0, a10 REAL DEFAULT 0, a11 REAL DEFAULT 0,
  b1 REAL DEFAULT 0, b2 REAL DEFAULT 0, b3 REAL DEFAULT 0, b4 REAL DEFAULT 0, b5 REAL DEFAULT 0, b6 REAL DEFAULT 0,
  b7 REAL DEFAULT 0, b8 REAL DEFAULT 0, b9 REAL DEFAULT 0, b10 REAL DEFAULT 0, b11 REAL DEFAULT 0);
INSERT INTO prognosis (ID) VALUES (1);

CREATE TABLE total_prognosis (ID INTEGER PRIMARY KEY,
  h_over1 INTEGER DEFAULT 0, h_under1 INTEGER DEFAULT 0, h_over2 INTEGER DEFAULT 0, h_under2 INTEGER DEFAULT 0,
  h_scored INTEGER DEFAULT 0, h_noscored INTEGER DEFAULT 0, h_cleansheet INTEGER DEFAULT 0, h_missedgoal INTEGER DEFAULT 0,
  a_over1 INTEGER DEFAULT 0, a_under1 INTEGER DEFAULT 0, a_over2 INTEGER DEFAULT 0, a_under2 INTEGER DEFAULT 0,
  a_scored INTEGER DEFAULT 0, a_noscored INTEGER DEFAULT 0, a_cleansheet INTEGER DEFAULT 0, a_missedgoal INTEGER DEFAULT 0);
INSERT INTO total_prognosis (ID) VALUES (1);

CREATE TABLE prognosis_rez (numbr INTEGER, iv1 INTEGER, iv2 INTEGER, k1 REAL, k2 REAL, wdlost TEXT);
-- next_prognosis_save takes next_prognosis's rows, so both have the same columns.
CREATE TABLE next_prognosis (dat TEXT, tim TEXT, kom1 TEXT, kom2 TEXT, koef1 REAL, koefx REAL, koef2 REAL, rez1 INTEGER, rez2 INTEGER, units INTEGER, lyga TEXT, country TEXT, wdl TEXT);
CREATE TABLE next_prognosis_save (dat TEXT, tim TEXT, kom1 TEXT, kom2 TEXT, koef1 REAL, koefx REAL, koef2 REAL, rez1 INTEGER, rez2 INTEGER, units INTEGER, lyga TEXT, country TEXT, wdl TEXT);

CREATE TABLE series1 (nom INTEGER, points REAL);
CREATE TABLE series2 (nom INTEGER, points REAL);

-- Rebuilt by Chess with one column per team.
CREATE TABLE matrix (tbl single, k1 single, team1 TEXT(80));

-- The current country's results; the code rebuilds it when the country changes.
CREATE VIEW rez AS SELECT * FROM "#England";

-- League tables. st_games has one row per team and game in each form a table is shown in (kind):
-- all, home and away games of every league, and for the current league (filtr.lygaa) also
-- first half, second half, after filtr.roundss rounds, and before the last round.
CREATE VIEW st_games AS
SELECT 'all' AS kind, lyg, team1 AS team, iv1 AS gf, iv2 AS ga FROM rez
UNION ALL SELECT 'all', lyg, team2, iv2, iv1 FROM rez
UNION ALL SELECT 'home', lyg, team1, iv1, iv2 FROM rez
UNION ALL SELECT 'away', lyg, team2, iv2, iv1 FROM rez
UNION ALL SELECT '1HT', lyg, team1, HT1IV1, HT1IV2 FROM rez WHERE lyg = (SELECT lygaa FROM filtr)
UNION ALL SELECT '1HT', lyg, team2, HT1IV2, HT1IV1 FROM rez WHERE lyg = (SELECT lygaa FROM filtr)
UNION ALL SELECT '2HT', lyg, team1, HT2IV1, HT2IV2 FROM rez WHERE lyg = (SELECT lygaa FROM filtr)
UNION ALL SELECT '2HT', lyg, team2, HT2IV2, HT2IV1 FROM rez WHERE lyg = (SELECT lygaa FROM filtr)
UNION ALL SELECT 'rounds', lyg, team1, iv1, iv2 FROM rez WHERE lyg = (SELECT lygaa FROM filtr) AND CAST(round AS INTEGER) BETWEEN 1 AND (SELECT roundss FROM filtr)
UNION ALL SELECT 'rounds', lyg, team2, iv2, iv1 FROM rez WHERE lyg = (SELECT lygaa FROM filtr) AND CAST(round AS INTEGER) BETWEEN 1 AND (SELECT roundss FROM filtr)
UNION ALL SELECT 'last', lyg, team1, iv1, iv2 FROM rez WHERE lyg = (SELECT lygaa FROM filtr) AND CAST(round AS INTEGER) < (SELECT MAX(CAST(round AS INTEGER)) FROM rez WHERE lyg = (SELECT lygaa FROM filtr))
UNION ALL SELECT 'last', lyg, team2, iv2, iv1 FROM rez WHERE lyg = (SELECT lygaa FROM filtr) AND CAST(round AS INTEGER) < (SELECT MAX(CAST(round AS INTEGER)) FROM rez WHERE lyg = (SELECT lygaa FROM filtr));

-- Totals per kind, league and team; Nr is the place (points, goal difference, goals for).
-- "Avg%" is the share of the possible points, Avg the same out of 100, T the goals per game.
CREATE VIEW st_sum AS
SELECT kind, lyg, team, P, W, D, L, F, A, PO,
  ROUND(PO * 1.0 / (3 * P), 4) AS "Avg%", ROUND(PO * 100.0 / (3 * P), 2) AS Avg, ROUND((F + A) * 1.0 / P, 2) AS T,
  ROW_NUMBER() OVER (PARTITION BY kind, lyg ORDER BY PO DESC, F - A DESC, F DESC) AS Nr
FROM (SELECT kind, lyg, team, COUNT(*) AS P, SUM(gf > ga) AS W, SUM(gf = ga) AS D, SUM(gf < ga) AS L,
        SUM(gf) AS F, SUM(ga) AS A, 3 * SUM(gf > ga) + SUM(gf = ga) AS PO
      FROM st_games GROUP BY kind, lyg, team);

-- The place colours as nine digits "RRRGGGBBB".
CREATE VIEW places_rgb AS
SELECT lyga, vieta, CASE WHEN length(s) = 6 THEN printf('%03d%03d%03d',
  16 * (instr('0123456789ABCDEF', upper(substr(s, 1, 1))) - 1) + instr('0123456789ABCDEF', upper(substr(s, 2, 1))) - 1,
  16 * (instr('0123456789ABCDEF', upper(substr(s, 3, 1))) - 1) + instr('0123456789ABCDEF', upper(substr(s, 4, 1))) - 1,
  16 * (instr('0123456789ABCDEF', upper(substr(s, 5, 1))) - 1) + instr('0123456789ABCDEF', upper(substr(s, 6, 1))) - 1) END AS spalva
FROM (SELECT lyga, vieta, MAX(spalva) AS s FROM places GROUP BY lyga, vieta);

-- The grid's columns: R1/R2 current/previous rank (numbering1/2), R3 the place coloured spalva.
CREATE VIEW standings AS
SELECT s.Nr, n1.nr1 AS R1, s.team AS Teams, p.vieta AS R3, NULL AS IMG, s."Avg%", s.Avg, s.P, s.W, s.D, s.L,
  s.F AS "F+", s.A AS "A-", s.F - s.A AS Diff, s.T, s.PO, n2.nr1 AS R2, p.spalva, s.lyg, s.kind
FROM st_sum s
LEFT JOIN numbering1 n1 ON n1.team1 = s.team
LEFT JOIN numbering2 n2 ON n2.team1 = s.team
LEFT JOIN places_rgb p ON p.lyga = s.lyg AND p.vieta = n1.nr1;

CREATE VIEW All_table AS SELECT * FROM standings WHERE kind = 'all' AND lyg = (SELECT lygaa FROM filtr) ORDER BY Nr;
CREATE VIEW All_table_all AS SELECT * FROM standings WHERE kind = 'all' ORDER BY lyg, Nr;
CREATE VIEW All_table_home AS SELECT * FROM standings WHERE kind = 'home' ORDER BY lyg, Nr;
CREATE VIEW All_table_away AS SELECT * FROM standings WHERE kind = 'away' ORDER BY lyg, Nr;
CREATE VIEW All_table_1HT AS SELECT * FROM standings WHERE kind = '1HT' ORDER BY Nr;
CREATE VIEW All_table_2HT AS SELECT * FROM standings WHERE kind = '2HT' ORDER BY Nr;
CREATE VIEW All_table_rounds AS SELECT * FROM standings WHERE kind = 'rounds' ORDER BY Nr;
CREATE VIEW All_table_last AS SELECT team AS Teams, Nr, PO FROM st_sum WHERE kind = 'last' ORDER BY Nr;

-- How many rows numbering2 has (0: no previous table, so numbering1 is copied).
CREATE VIEW numbering3 AS SELECT COUNT(*) AS n FROM numbering2;

-- A team's home games (team1) and away games (team2) in the current league, latest first, with
-- the score from its side and the opponent's strength (Avg, "Avg%").
CREATE VIEW Home_all AS
SELECT r.dat, r.team1, r.team2, o.Avg, r.iv1 || ':' || r.iv2 AS iv, r.iv1 - r.iv2 AS Diff, r.iv1 + r.iv2 AS T, o."Avg%"
FROM rez r LEFT JOIN st_sum o ON o.kind = 'all' AND o.lyg = r.lyg AND o.team = r.team2
WHERE r.lyg = (SELECT lygaa FROM filtr) ORDER BY r.dat DESC;
CREATE VIEW Home_all_1HT AS
SELECT r.dat, r.team1, r.team2, o.Avg, r.HT1IV1 || ':' || r.HT1IV2 AS iv, r.HT1IV1 - r.HT1IV2 AS Diff, r.HT1IV1 + r.HT1IV2 AS T, o."Avg%"
FROM rez r LEFT JOIN st_sum o ON o.kind = 'all' AND o.lyg = r.lyg AND o.team = r.team2
WHERE r.lyg = (SELECT lygaa FROM filtr) ORDER BY r.dat DESC;
CREATE VIEW Home_all_2HT AS
SELECT r.dat, r.team1, r.team2, o.Avg, r.HT2IV1 || ':' || r.HT2IV2 AS iv, r.HT2IV1 - r.HT2IV2 AS Diff, r.HT2IV1 + r.HT2IV2 AS T, o."Avg%"
FROM rez r LEFT JOIN st_sum o ON o.kind = 'all' AND o.lyg = r.lyg AND o.team = r.team2
WHERE r.lyg = (SELECT lygaa FROM filtr) ORDER BY r.dat DESC;
CREATE VIEW Guest_all AS
SELECT r.dat, r.team1, r.team2, o.Avg, r.iv1 || ':' || r.iv2 AS iv, r.iv2 - r.iv1 AS Diff, r.iv1 + r.iv2 AS T, o."Avg%"
FROM rez r LEFT JOIN st_sum o ON o.kind = 'all' AND o.lyg = r.lyg AND o.team = r.team1
WHERE r.lyg = (SELECT lygaa FROM filtr) ORDER BY r.dat DESC;
CREATE VIEW Guest_all_1HT AS
SELECT r.dat, r.team1, r.team2, o.Avg, r.HT1IV1 || ':' || r.HT1IV2 AS iv, r.HT1IV2 - r.HT1IV1 AS Diff, r.HT1IV1 + r.HT1IV2 AS T, o."Avg%"
FROM rez r LEFT JOIN st_sum o ON o.kind = 'all' AND o.lyg = r.lyg AND o.team = r.team1
WHERE r.lyg = (SELECT lygaa FROM filtr) ORDER BY r.dat DESC;
CREATE VIEW Guest_all_2HT AS
SELECT r.dat, r.team1, r.team2, o.Avg, r.HT2IV1 || ':' || r.HT2IV2 AS iv, r.HT2IV2 - r.HT2IV1 AS Diff, r.HT2IV1 + r.HT2IV2 AS T, o."Avg%"
FROM rez r LEFT JOIN st_sum o ON o.kind = 'all' AND o.lyg = r.lyg AND o.team = r.team1
WHERE r.lyg = (SELECT lygaa FROM filtr) ORDER BY r.dat DESC;

-- Current league: date of the latest game, number of games, rounds played, teams.
CREATE VIEW last_date AS SELECT MAX(dat) AS dd FROM rez WHERE lyg = (SELECT lygaa FROM filtr);
CREATE VIEW Lyg_count AS SELECT COUNT(*) AS sk FROM rez WHERE lyg = (SELECT lygaa FROM filtr);
CREATE VIEW rounds AS
SELECT DISTINCT CAST(round AS INTEGER) AS roundas FROM rez
WHERE lyg = (SELECT lygaa FROM filtr) AND CAST(round AS INTEGER) > 0 ORDER BY roundas;
CREATE VIEW Team2New AS
SELECT team1 AS Teams FROM rez WHERE lyg = (SELECT lygaa FROM filtr)
UNION SELECT team2 FROM rez WHERE lyg = (SELECT lygaa FROM filtr) ORDER BY Teams;

-- The address of the league filtr.h2h.
CREATE VIEW kelias AS SELECT league, kelias FROM local_leagues WHERE league = (SELECT h2h FROM filtr);

-- Every loaded league, read by position: 1 country, 2 league, 3 address.
CREATE VIEW countrys AS SELECT sport, country, league, kelias FROM local_leagues;

-- League manager: the country's leagues not loaded yet (b) and those loaded (c).
CREATE VIEW leagues_b AS SELECT * FROM leagues WHERE NOT EXISTS (SELECT 1 FROM local_leagues l WHERE l.kelias = leagues.cemp);
CREATE VIEW leagues_c AS SELECT * FROM local_leagues WHERE country IN (SELECT country FROM leagues);

-- views of the other forms

-- Summary of the current league: games; home wins, draws and away wins with their shares;
-- goals with goals per game; games over 2.5 goals with their share.
CREATE VIEW scores AS
SELECT COUNT(*) AS games,
  TOTAL(iv1 > iv2) AS home_wins, ROUND(TOTAL(iv1 > iv2) * 100 / MAX(COUNT(*), 1), 1) AS "home%",
  TOTAL(iv1 = iv2) AS draws, ROUND(TOTAL(iv1 = iv2) * 100 / MAX(COUNT(*), 1), 1) AS "draw%",
  TOTAL(iv1 < iv2) AS away_wins, ROUND(TOTAL(iv1 < iv2) * 100 / MAX(COUNT(*), 1), 1) AS "away%",
  TOTAL(iv1 + iv2) AS goals, ROUND(TOTAL(iv1 + iv2) / MAX(COUNT(*), 1), 2) AS per_game,
  TOTAL(iv1 + iv2 > 2.5) AS over25, ROUND(TOTAL(iv1 + iv2 > 2.5) * 100 / MAX(COUNT(*), 1), 1) AS "over%"
FROM rez WHERE lyg = (SELECT lygaa FROM filtr);
