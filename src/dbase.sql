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

-- League manager: the country's leagues not loaded yet (b; a league with stages is loaded once a stage is) and those loaded (c).
CREATE VIEW leagues_b AS SELECT * FROM leagues WHERE NOT EXISTS (SELECT 1 FROM local_leagues l WHERE l.kelias = leagues.cemp OR instr(l.kelias, leagues.cemp || '/results/?stage=') = 1);
CREATE VIEW leagues_c AS SELECT * FROM local_leagues WHERE country IN (SELECT country FROM leagues);

-- views of the other forms

-- Next matches: the fixtures with each team's Avg in its league's table (t1, t2; empty for a team
-- without one; a fixture without a league is of the current league) and no picture (pixx).
CREATE VIEW next_games_ AS
SELECT g.idis, g.country, g.dat, g.tim, NULL AS pixx, a1.Avg AS t1, g.kom1, g.kom2, a2.Avg AS t2, g.koef1, g.koefx, g.koef2, g.league
FROM next_games g
LEFT JOIN st_sum a1 ON a1.kind = 'all' AND a1.lyg = IFNULL(g.league, (SELECT lygaa FROM filtr)) AND a1.team = g.kom1
LEFT JOIN st_sum a2 ON a2.kind = 'all' AND a2.lyg = IFNULL(g.league, (SELECT lygaa FROM filtr)) AND a2.team = g.kom2
ORDER BY g.dat, g.tim;
-- The fixtures starting in the next 4 hours of the clock (the day listing stamps dat with the day
-- asked for, so only the time is compared).
CREATE VIEW next_2_hours AS
SELECT * FROM next_games_
WHERE substr(tim, 1, 2) * 60 + substr(tim, 4, 2) - (strftime('%H', 'now', 'localtime') * 60 + strftime('%M', 'now', 'localtime')) BETWEEN 0 AND 240;
-- The fixture of filtr.team1 against filtr.team2 (Prognosis reads the odds at 5-7).
CREATE VIEW today AS SELECT next_games.* FROM next_games, filtr WHERE next_games.kom1 = filtr.team1 AND next_games.kom2 = filtr.team2;
-- The day's fixtures of the loaded leagues, read by position; the country (7) as in the results
-- table's name "#New-Zealand".
CREATE VIEW next_games_by_date AS
SELECT g.dat, g.tim, g.kom1, g.kom2, g.koef1, g.koefx, g.koef2, replace(g.country, ' ', '-') AS country, g.league
FROM next_games g
WHERE EXISTS (SELECT 1 FROM local_leagues l WHERE l.league = g.league AND l.country = g.country COLLATE NOCASE)
ORDER BY g.dat, g.tim;

-- Head-to-head of filtr.team1 and filtr.team2 (h2h, Vs, Prognosis). h2h_games: their meetings in
-- any league of the country, g1/g2 the goals of team1/team2; h2h_grp the totals of all meetings
-- and h2h_grp_top of the last 10, read by position: 0 meetings, 1-3 team1 wins, draws, team2 wins,
-- 4-6 goals of team1, of team2, per game, 7-9 games over 1.5/2.5/3.5, 10-12 under.
CREATE VIEW h2h_games AS
SELECT r.dat, CASE WHEN r.team1 = f.team1 THEN r.iv1 ELSE r.iv2 END AS g1, CASE WHEN r.team1 = f.team1 THEN r.iv2 ELSE r.iv1 END AS g2
FROM rez r, filtr f WHERE (r.team1 = f.team1 AND r.team2 = f.team2) OR (r.team1 = f.team2 AND r.team2 = f.team1);
CREATE VIEW h2h_count_all AS SELECT COUNT(*) AS n FROM h2h_games;
CREATE VIEW h2h_grp AS
SELECT COUNT(*) AS games, SUM(g1 > g2) AS wins1, SUM(g1 = g2) AS draws, SUM(g1 < g2) AS wins2, SUM(g1) AS goals1, SUM(g2) AS goals2, ROUND(AVG(g1 + g2), 2) AS per_game,
  SUM(g1 + g2 > 1.5) AS o15, SUM(g1 + g2 > 2.5) AS o25, SUM(g1 + g2 > 3.5) AS o35, SUM(g1 + g2 < 1.5) AS u15, SUM(g1 + g2 < 2.5) AS u25, SUM(g1 + g2 < 3.5) AS u35
FROM h2h_games;
CREATE VIEW h2h_grp_top AS
SELECT COUNT(*) AS games, SUM(g1 > g2) AS wins1, SUM(g1 = g2) AS draws, SUM(g1 < g2) AS wins2, SUM(g1) AS goals1, SUM(g2) AS goals2, ROUND(AVG(g1 + g2), 2) AS per_game,
  SUM(g1 + g2 > 1.5) AS o15, SUM(g1 + g2 > 2.5) AS o25, SUM(g1 + g2 > 3.5) AS o35, SUM(g1 + g2 < 1.5) AS u15, SUM(g1 + g2 < 2.5) AS u25, SUM(g1 + g2 < 3.5) AS u35
FROM (SELECT * FROM h2h_games ORDER BY dat DESC LIMIT 10);

-- Each team's games in the current league in date order, read by position: 3 its goals, 4 the
-- opponent's. series: the running scores h2h writes into series1/series2, side by side.
CREATE VIEW w_home_u AS
SELECT dat, team1 AS team, team2 AS opponent, iv1 AS gf, iv2 AS ga FROM rez WHERE lyg = (SELECT lygaa FROM filtr) AND team1 = (SELECT team1 FROM filtr)
UNION ALL SELECT dat, team2, team1, iv2, iv1 FROM rez WHERE lyg = (SELECT lygaa FROM filtr) AND team2 = (SELECT team1 FROM filtr) ORDER BY dat;
CREATE VIEW w_home_u2 AS
SELECT dat, team1 AS team, team2 AS opponent, iv1 AS gf, iv2 AS ga FROM rez WHERE lyg = (SELECT lygaa FROM filtr) AND team1 = (SELECT team2 FROM filtr)
UNION ALL SELECT dat, team2, team1, iv2, iv1 FROM rez WHERE lyg = (SELECT lygaa FROM filtr) AND team2 = (SELECT team2 FROM filtr) ORDER BY dat;
CREATE VIEW series AS
SELECT n.nom, s1.points AS points1, s2.points AS points2
FROM (SELECT nom FROM series1 UNION SELECT nom FROM series2) n
LEFT JOIN series1 s1 ON s1.nom = n.nom LEFT JOIN series2 s2 ON s2.nom = n.nom ORDER BY n.nom;

-- Games of filtr.team1/team2 (team) in the current league against the top eight of its table,
-- with both sides' Avg and the team's points; the sums give the share of points won (prox) and
-- the goals per game (tot).
CREATE VIEW top8 AS
SELECT t.team, r.dat, a.Avg AS avg1, r.team1, r.iv1 || ':' || r.iv2 AS sc, r.team2, b.Avg AS avg2, r.iv1, r.iv2,
  CASE WHEN t.team = r.team1 THEN 3 * (r.iv1 > r.iv2) ELSE 3 * (r.iv2 > r.iv1) END + (r.iv1 = r.iv2) AS pts
FROM rez r
JOIN st_sum a ON a.kind = 'all' AND a.lyg = r.lyg AND a.team = r.team1
JOIN st_sum b ON b.kind = 'all' AND b.lyg = r.lyg AND b.team = r.team2
JOIN (SELECT team1 AS team FROM filtr UNION SELECT team2 FROM filtr) t ON (t.team = r.team1 AND b.Nr <= 8) OR (t.team = r.team2 AND a.Nr <= 8)
WHERE r.lyg = (SELECT lygaa FROM filtr);
CREATE VIEW top8_1 AS SELECT dat, avg1, team1, sc, team2, avg2, iv1, iv2 FROM top8 WHERE team = (SELECT team1 FROM filtr) ORDER BY dat DESC;
CREATE VIEW top8_2 AS SELECT dat, avg1, team1, sc, team2, avg2, iv1, iv2 FROM top8 WHERE team = (SELECT team2 FROM filtr) ORDER BY dat DESC;
CREATE VIEW top8_1sum AS
SELECT IFNULL(ROUND(SUM(pts) * 100.0 / (3 * COUNT(*)), 2), 0) AS prox, IFNULL(ROUND(AVG(iv1 + iv2), 2), 0) AS tot FROM top8 WHERE team = (SELECT team1 FROM filtr);
CREATE VIEW top8_2sum AS
SELECT IFNULL(ROUND(SUM(pts) * 100.0 / (3 * COUNT(*)), 2), 0) AS prox, IFNULL(ROUND(AVG(iv1 + iv2), 2), 0) AS tot FROM top8 WHERE team = (SELECT team2 FROM filtr);

-- The current league's table row of filtr.team1 (stats_h2h) and filtr.team2 (stats_h2h2), with
-- hh/gg the share of points won at home/away out of 100.
CREATE VIEW stats_h2h_all AS
SELECT s.R1, s.R3, s.IMG, s.Teams, s."Avg%", s.Avg, IFNULL(h.Avg, 0) AS hh, IFNULL(g.Avg, 0) AS gg, s.P, s.W, s.D, s.L, s."F+", s."A-", s.Diff, s.T, s.PO, s.R2, s.spalva
FROM All_table s
LEFT JOIN st_sum h ON h.kind = 'home' AND h.lyg = s.lyg AND h.team = s.Teams
LEFT JOIN st_sum g ON g.kind = 'away' AND g.lyg = s.lyg AND g.team = s.Teams;
CREATE VIEW stats_h2h AS SELECT * FROM stats_h2h_all WHERE Teams = (SELECT team1 FROM filtr);
CREATE VIEW stats_h2h2 AS SELECT * FROM stats_h2h_all WHERE Teams = (SELECT team2 FROM filtr);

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

-- Streaks: the games of filtr.streak_team in the current league, oldest first, so the runs the code counts
-- are the current ones. Read by position: 3 and 4 the goals, 12 the result code for the team (3 win,
-- 1 draw, 0 loss), 13 the goals it scored, 14 those it conceded.
CREATE VIEW ztreaks_home AS
SELECT dat, team1, team2, iv1, iv2, koef_1, koef_x, koef_2, lyg, round, HT1IV1, HT1IV2,
  CASE WHEN iv1 > iv2 THEN 3 WHEN iv1 = iv2 THEN 1 ELSE 0 END AS code, iv1 AS scored, iv2 AS conceded
FROM rez WHERE lyg = (SELECT lygaa FROM filtr) AND team1 = (SELECT streak_team FROM filtr) ORDER BY dat;
CREATE VIEW ztreaks_away AS
SELECT dat, team1, team2, iv1, iv2, koef_1, koef_x, koef_2, lyg, round, HT1IV1, HT1IV2,
  CASE WHEN iv2 > iv1 THEN 3 WHEN iv2 = iv1 THEN 1 ELSE 0 END AS code, iv2 AS scored, iv1 AS conceded
FROM rez WHERE lyg = (SELECT lygaa FROM filtr) AND team2 = (SELECT streak_team FROM filtr) ORDER BY dat;
CREATE VIEW ztreaks AS SELECT * FROM ztreaks_home UNION ALL SELECT * FROM ztreaks_away ORDER BY dat;
-- Module2's versions: the code reads them at the same positions with the same filter, and nothing in it
-- tells them apart from those above, so they are the same.
CREATE VIEW ztreaks_ AS SELECT * FROM ztreaks;
CREATE VIEW ztreaks_home_ AS SELECT * FROM ztreaks_home;
CREATE VIEW ztreaks_away_ AS SELECT * FROM ztreaks_away;

-- The Streak grid: streaks under the grid's column names.
CREATE VIEW ztreakss AS
SELECT team_name AS Team, wins AS Wins, draw AS Draws, lost AS Losses, nowins AS "No Wins", nodraws AS "No Draws",
  nolosses AS "No Losses", "Over", "Under", goal_a_plus AS Scored, goal_a_minus AS "No Scored",
  goal_b_minus AS "Clean Sheet", goal_b_plus AS "Missed Goal"
FROM streaks ORDER BY team_name;

-- The streaks row of filtr.team1 (tot_a1) and of filtr.team2 (tot_a2), in the streaks column order.
CREATE VIEW tot_a1 AS SELECT * FROM streaks WHERE team_name = (SELECT team1 FROM filtr);
CREATE VIEW tot_a2 AS SELECT * FROM streaks WHERE team_name = (SELECT team2 FROM filtr);

-- Prediction (Module1.prognoze, Prognosis.vb). Each value the prediction averages is a number of
-- goals of filtr.team1 (a, at home) or filtr.team2 (b, away) in the current league.
-- zz_prognoz_games: each game of the current league from each side (team, opp, home 1/0, gf its
-- goals, ga the opponent's), n its place among the team's games and nv among its home or away
-- games, latest first.
CREATE VIEW zz_prognoz_games AS
SELECT *, ROW_NUMBER() OVER (PARTITION BY team ORDER BY dat DESC) AS n, ROW_NUMBER() OVER (PARTITION BY team, home ORDER BY dat DESC) AS nv
FROM (SELECT dat, team1 AS team, team2 AS opp, 1 AS home, iv1 AS gf, iv2 AS ga FROM rez WHERE lyg = (SELECT lygaa FROM filtr)
      UNION ALL SELECT dat, team2, team1, 0, iv2, iv1 FROM rez WHERE lyg = (SELECT lygaa FROM filtr));
-- 1 Team rating (1): the goals the team scores a game times those its opponent concedes a game,
-- over the league's goals a team and game.
CREATE VIEW zz_prognoz_1a AS
SELECT f.team1 AS team, IFNULL(ROUND(a.F * 1.0 / a.P * b.A / b.P / (SELECT SUM(F) * 1.0 / SUM(P) FROM st_sum WHERE kind = 'all' AND lyg = f.lygaa), 2), 0) AS rating
FROM filtr f
LEFT JOIN st_sum a ON a.kind = 'all' AND a.lyg = f.lygaa AND a.team = f.team1
LEFT JOIN st_sum b ON b.kind = 'all' AND b.lyg = f.lygaa AND b.team = f.team2;
CREATE VIEW zz_prognoz_1b AS
SELECT f.team2 AS team, IFNULL(ROUND(a.F * 1.0 / a.P * b.A / b.P / (SELECT SUM(F) * 1.0 / SUM(P) FROM st_sum WHERE kind = 'all' AND lyg = f.lygaa), 2), 0) AS rating
FROM filtr f
LEFT JOIN st_sum a ON a.kind = 'all' AND a.lyg = f.lygaa AND a.team = f.team2
LEFT JOIN st_sum b ON b.kind = 'all' AND b.lyg = f.lygaa AND b.team = f.team1;
-- 2 Read right after the home runs (2a) or away runs (2b) are put in streaks: the team's runs
-- (1-3), then (4-7) the goals it scored in its last four home (2a) or away (2b) games, 0 for a
-- game it has not played.
CREATE VIEW zz_prognoz_2a AS
SELECT s.team_name, s.wins, s.draw, s.lost, TOTAL(CASE WHEN g.nv = 1 THEN g.gf END) AS last1, TOTAL(CASE WHEN g.nv = 2 THEN g.gf END) AS last2,
  TOTAL(CASE WHEN g.nv = 3 THEN g.gf END) AS last3, TOTAL(CASE WHEN g.nv = 4 THEN g.gf END) AS last4
FROM streaks s LEFT JOIN zz_prognoz_games g ON g.team = s.team_name AND g.home = 1
WHERE s.team_name = (SELECT team1 FROM filtr) GROUP BY s.team_name;
CREATE VIEW zz_prognoz_2b AS
SELECT s.team_name, s.wins, s.draw, s.lost, TOTAL(CASE WHEN g.nv = 1 THEN g.gf END) AS last1, TOTAL(CASE WHEN g.nv = 2 THEN g.gf END) AS last2,
  TOTAL(CASE WHEN g.nv = 3 THEN g.gf END) AS last3, TOTAL(CASE WHEN g.nv = 4 THEN g.gf END) AS last4
FROM streaks s LEFT JOIN zz_prognoz_games g ON g.team = s.team_name AND g.home = 0
WHERE s.team_name = (SELECT team2 FROM filtr) GROUP BY s.team_name;
-- 4 (shown, not summed): the goals a game of team1 (0) and team2 (1) over their last three games.
CREATE VIEW zz_prognoz_4b AS
SELECT IFNULL((SELECT ROUND(AVG(gf), 2) FROM zz_prognoz_games WHERE team = f.team1 AND n <= 3), 0) AS goals1,
  IFNULL((SELECT ROUND(AVG(gf), 2) FROM zz_prognoz_games WHERE team = f.team2 AND n <= 3), 0) AS goals2
FROM filtr f;
-- 8 The team's home (8a, team1) or away (8b, team2) record: games, wins, draws, losses, goalless
-- draws, and (6) its goals a game there.
CREATE VIEW zz_prognoz_8a AS
SELECT f.team1 AS team, COUNT(g.dat) AS P, TOTAL(g.gf > g.ga) AS W, TOTAL(g.gf = g.ga) AS D, TOTAL(g.gf < g.ga) AS L,
  TOTAL(g.gf + g.ga = 0) AS nil_draws, IFNULL(ROUND(AVG(g.gf), 2), 0) AS goals
FROM filtr f LEFT JOIN zz_prognoz_games g ON g.team = f.team1 AND g.home = 1;
CREATE VIEW zz_prognoz_8b AS
SELECT f.team2 AS team, COUNT(g.dat) AS P, TOTAL(g.gf > g.ga) AS W, TOTAL(g.gf = g.ga) AS D, TOTAL(g.gf < g.ga) AS L,
  TOTAL(g.gf + g.ga = 0) AS nil_draws, IFNULL(ROUND(AVG(g.gf), 2), 0) AS goals
FROM filtr f LEFT JOIN zz_prognoz_games g ON g.team = f.team2 AND g.home = 0;
-- 9 Quarter: the goals a game the team scored against the teams in its opponent's quarter of the
-- league table (9a team1, 9b team2); 0 without such games.
CREATE VIEW zz_prognoz_quarter AS
SELECT team, (Nr - 1) * 4 / (SELECT COUNT(*) FROM st_sum WHERE kind = 'all' AND lyg = s.lyg) AS q FROM st_sum s
WHERE kind = 'all' AND lyg = (SELECT lygaa FROM filtr);
CREATE VIEW zz_prognoz_9a_11 AS
SELECT IFNULL(ROUND(AVG(g.gf), 2), 0) AS goals, COUNT(*) AS games FROM zz_prognoz_games g JOIN zz_prognoz_quarter q ON q.team = g.opp
WHERE g.team = (SELECT team1 FROM filtr) AND q.q = (SELECT q FROM zz_prognoz_quarter WHERE team = (SELECT team2 FROM filtr));
CREATE VIEW zz_prognoz_9b_11 AS
SELECT IFNULL(ROUND(AVG(g.gf), 2), 0) AS goals, COUNT(*) AS games FROM zz_prognoz_games g JOIN zz_prognoz_quarter q ON q.team = g.opp
WHERE g.team = (SELECT team2 FROM filtr) AND q.q = (SELECT q FROM zz_prognoz_quarter WHERE team = (SELECT team1 FROM filtr));
-- 10 Common opponents: the games of team1 (kom 1) and team2 (kom 2) against the teams both have
-- played; their counts, and the goals a game team1 (iv1) and team2 (iv2) scored in them.
CREATE VIEW q_kom_games AS
SELECT CASE WHEN g.team = f.team1 THEN 1 ELSE 2 END AS kom, g.* FROM zz_prognoz_games g, filtr f
WHERE g.team IN (f.team1, f.team2) AND g.opp NOT IN (f.team1, f.team2)
  AND g.opp IN (SELECT opp FROM zz_prognoz_games WHERE team = f.team1) AND g.opp IN (SELECT opp FROM zz_prognoz_games WHERE team = f.team2);
CREATE VIEW q_kom12_count AS SELECT COUNT(CASE WHEN kom = 1 THEN 1 END) AS kom1, COUNT(CASE WHEN kom = 2 THEN 1 END) AS kom2 FROM q_kom_games;
CREATE VIEW q_kom_iv1_sum AS SELECT IFNULL(ROUND(AVG(gf), 2), 0) AS iv1, TOTAL(gf) AS goals, COUNT(*) AS games FROM q_kom_games WHERE kom = 1;
CREATE VIEW q_kom_iv2_sum AS SELECT IFNULL(ROUND(AVG(gf), 2), 0) AS iv2, TOTAL(gf) AS goals, COUNT(*) AS games FROM q_kom_games WHERE kom = 2;
-- A new random number of goals, 0 to 3, each time it is read (2).
CREATE VIEW random_number2 AS SELECT 0 AS lo, 3 AS hi, ABS(RANDOM()) % 4 AS goals;
-- The scores of the ten passes with how many passes gave each (reliability), the commonest first;
-- q-score the commonest with the fixture of filtr.team1 and team2, dated today as the day's
-- fixtures are, read by position: 0 kom1, 1 kom2, 2-3 the score, 4 units, 5 league, 6 score text,
-- 7 country, 8-10 odds, 11 dat, 12 tim.
CREATE VIEW "q-score_sub" AS
SELECT iv1 || ':' || iv2 AS SCORE, COUNT(*) AS UNITS FROM prognosis_rez GROUP BY iv1, iv2 ORDER BY UNITS DESC, SCORE;
CREATE VIEW "q-score" AS
SELECT f.team1 AS kom1, f.team2 AS kom2, s.iv1 AS rez1, s.iv2 AS rez2, s.UNITS AS units, f.lygaa AS lyga, s.SCORE, f.countryy AS country,
  g.koef1, g.koefx, g.koef2, strftime('%Y.%m.%d', 'now', 'localtime') AS dat, g.tim
FROM (SELECT iv1, iv2, iv1 || ':' || iv2 AS SCORE, COUNT(*) AS UNITS FROM prognosis_rez GROUP BY iv1, iv2 ORDER BY UNITS DESC, SCORE LIMIT 1) s, filtr f LEFT JOIN next_games g ON g.kom1 = f.team1 AND g.kom2 = f.team2 LIMIT 1;

-- Bets (betting form): each saved prediction with its result from the results table of its country,
-- once played. WDL1 the result, WDL2 and rezz2 ("1", "X", "2") the pick, koof its odds, units the
-- stake, A 1 when the pick won and 0 when it lost, B the same for the exact score, pelnas the
-- profit (0 until played).
CREATE VIEW all_results AS
SELECT 'England' AS country, * FROM "#England" UNION ALL SELECT 'Spain', * FROM "#Spain" UNION ALL SELECT 'Germany', * FROM "#Germany"
UNION ALL SELECT 'Italy', * FROM "#Italy" UNION ALL SELECT 'New-Zealand', * FROM "#New-Zealand" UNION ALL SELECT 'Argentina', * FROM "#Argentina";
CREATE VIEW "q-prognoz" AS
SELECT dat, team1, rezz1, team2, iv1, iv2, WDL1, prognoz1, prognoz2, WDL2, koef_1, koef_x, koef_2, rezz2, koof, units,
  CASE WHEN WDL1 IS NULL THEN 0 WHEN WDL1 = WDL2 THEN ROUND(units * (koof - 1), 2) ELSE -units END AS pelnas,
  CASE WHEN WDL1 IS NOT NULL THEN WDL1 = WDL2 END AS A, CASE WHEN WDL1 IS NOT NULL THEN iv1 = prognoz1 AND iv2 = prognoz2 END AS B
FROM (SELECT s.dat, s.kom1 AS team1, r.iv1 || ':' || r.iv2 AS rezz1, s.kom2 AS team2, r.iv1, r.iv2,
        CASE WHEN r.iv1 > r.iv2 THEN 'W' WHEN r.iv1 = r.iv2 THEN 'D' WHEN r.iv1 < r.iv2 THEN 'L' END AS WDL1,
        s.rez1 AS prognoz1, s.rez2 AS prognoz2, CASE WHEN s.rez1 > s.rez2 THEN 'W' WHEN s.rez1 = s.rez2 THEN 'D' ELSE 'L' END AS WDL2,
        s.koef1 AS koef_1, s.koefx AS koef_x, s.koef2 AS koef_2, CASE WHEN s.rez1 > s.rez2 THEN '1' WHEN s.rez1 = s.rez2 THEN 'X' ELSE '2' END AS rezz2,
        CASE WHEN s.rez1 > s.rez2 THEN s.koef1 WHEN s.rez1 = s.rez2 THEN s.koefx ELSE s.koef2 END AS koof, s.units
      FROM next_prognosis_save s
      LEFT JOIN all_results r ON r.country = s.country AND r.team1 = s.kom1 AND r.team2 = s.kom2 AND r.dat = s.dat)
ORDER BY dat;
-- Their totals, over the bets played: bets, won, lost, stake, profit, yield and strike rate in %.
CREATE VIEW "q-prognoz_total" AS
SELECT COUNT(A) AS total, TOTAL(A = 1) AS wins, TOTAL(A = 0) AS lost, TOTAL(CASE WHEN A IS NOT NULL THEN units END) AS stake, ROUND(TOTAL(pelnas), 2) AS profit,
  IFNULL(ROUND(100 * TOTAL(pelnas) / SUM(CASE WHEN A IS NOT NULL THEN units END), 2), 0) AS yield, IFNULL(ROUND(100 * TOTAL(A = 1) / COUNT(A), 2), 0) AS strikerate
FROM "q-prognoz";

-- Matrix (Chess): each team of the current league's table, k1 its place, with its score against
-- the team in each place "1".."32", its own goals first: its home games in the first row (tbl 0,
-- w_chess_sub_cross_a), its away games in the second (tbl 1, w_chess_sub_cross_b).
CREATE VIEW w_chess_sub AS
SELECT t.tbl, p.Nr AS k1, p.team AS team1, o.Nr AS opp, CASE t.tbl WHEN 0 THEN r.iv1 || ':' || r.iv2 ELSE r.iv2 || ':' || r.iv1 END AS score
FROM st_sum p CROSS JOIN (SELECT 0 AS tbl UNION ALL SELECT 1) t
LEFT JOIN rez r ON r.lyg = p.lyg AND CASE t.tbl WHEN 0 THEN r.team1 ELSE r.team2 END = p.team
LEFT JOIN st_sum o ON o.kind = 'all' AND o.lyg = p.lyg AND o.team = CASE t.tbl WHEN 0 THEN r.team2 ELSE r.team1 END
WHERE p.kind = 'all' AND p.lyg = (SELECT lygaa FROM filtr);
CREATE VIEW w_chess_sub_cross AS
SELECT tbl, k1, team1,
  MAX(CASE opp WHEN 1 THEN score END) AS "1", MAX(CASE opp WHEN 2 THEN score END) AS "2", MAX(CASE opp WHEN 3 THEN score END) AS "3", MAX(CASE opp WHEN 4 THEN score END) AS "4",
  MAX(CASE opp WHEN 5 THEN score END) AS "5", MAX(CASE opp WHEN 6 THEN score END) AS "6", MAX(CASE opp WHEN 7 THEN score END) AS "7", MAX(CASE opp WHEN 8 THEN score END) AS "8",
  MAX(CASE opp WHEN 9 THEN score END) AS "9", MAX(CASE opp WHEN 10 THEN score END) AS "10", MAX(CASE opp WHEN 11 THEN score END) AS "11", MAX(CASE opp WHEN 12 THEN score END) AS "12",
  MAX(CASE opp WHEN 13 THEN score END) AS "13", MAX(CASE opp WHEN 14 THEN score END) AS "14", MAX(CASE opp WHEN 15 THEN score END) AS "15", MAX(CASE opp WHEN 16 THEN score END) AS "16",
  MAX(CASE opp WHEN 17 THEN score END) AS "17", MAX(CASE opp WHEN 18 THEN score END) AS "18", MAX(CASE opp WHEN 19 THEN score END) AS "19", MAX(CASE opp WHEN 20 THEN score END) AS "20",
  MAX(CASE opp WHEN 21 THEN score END) AS "21", MAX(CASE opp WHEN 22 THEN score END) AS "22", MAX(CASE opp WHEN 23 THEN score END) AS "23", MAX(CASE opp WHEN 24 THEN score END) AS "24",
  MAX(CASE opp WHEN 25 THEN score END) AS "25", MAX(CASE opp WHEN 26 THEN score END) AS "26", MAX(CASE opp WHEN 27 THEN score END) AS "27", MAX(CASE opp WHEN 28 THEN score END) AS "28",
  MAX(CASE opp WHEN 29 THEN score END) AS "29", MAX(CASE opp WHEN 30 THEN score END) AS "30", MAX(CASE opp WHEN 31 THEN score END) AS "31", MAX(CASE opp WHEN 32 THEN score END) AS "32"
FROM w_chess_sub GROUP BY tbl, k1, team1;
CREATE VIEW w_chess_sub_cross_a AS SELECT * FROM w_chess_sub_cross WHERE tbl = 0 ORDER BY k1;
CREATE VIEW w_chess_sub_cross_b AS SELECT * FROM w_chess_sub_cross WHERE tbl = 1 ORDER BY k1;
