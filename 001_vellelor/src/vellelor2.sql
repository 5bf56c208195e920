-- The database of vellelor: its tables, the views its entity classes read, and the rows a new
-- game starts from. The build runs this file into vellelor2.db beside vellelor.exe.
-- Dates are yyyyMMdd text; flags are 0 or -1. The line-up rows that the team draw inserts leave out
-- PointWon and Performance, which the games read before they set them: those start at 0.

CREATE TABLE Countries (CountryID INTEGER PRIMARY KEY, CountryName TEXT, CountryCode TEXT, Region TEXT);
CREATE TABLE Levels (ID INTEGER PRIMARY KEY, Level INTEGER, Name TEXT);
CREATE TABLE Players (PlayerID INTEGER PRIMARY KEY, PlayerName TEXT, Gender TEXT, Birthday TEXT, CountryID INTEGER, Injure INTEGER, Retire INTEGER);
CREATE TABLE MS (MSID INTEGER PRIMARY KEY, PlayerID INTEGER, Control TEXT, Speed INTEGER, Stamina INTEGER, Serve INTEGER, Warmup INTEGER, Consistence INTEGER, Netshot INTEGER, Defensive INTEGER, Performance INTEGER);
CREATE TABLE WS (WSID INTEGER PRIMARY KEY, PlayerID INTEGER, Control TEXT, Speed INTEGER, Stamina INTEGER, Serve INTEGER, Warmup INTEGER, Consistence INTEGER, Netshot INTEGER, Defensive INTEGER, Performance INTEGER);
CREATE TABLE MD (MDID INTEGER PRIMARY KEY, PlayerID1 INTEGER, PlayerID2 INTEGER, Control TEXT, MixCountry INTEGER, Speed INTEGER, Stamina INTEGER, Serve INTEGER, Warmup INTEGER, Consistence INTEGER, Netshot INTEGER, Defensive INTEGER, Performance INTEGER, EndParthner INTEGER);
CREATE TABLE WD (WDID INTEGER PRIMARY KEY, PlayerID1 INTEGER, PlayerID2 INTEGER, Control TEXT, MixCountry INTEGER, Speed INTEGER, Stamina INTEGER, Serve INTEGER, Warmup INTEGER, Consistence INTEGER, Netshot INTEGER, Defensive INTEGER, Performance INTEGER, EndParthner INTEGER);
CREATE TABLE XD (XDID INTEGER PRIMARY KEY, PlayerID1 INTEGER, PlayerID2 INTEGER, Control TEXT, MixCountry INTEGER, Speed INTEGER, Stamina INTEGER, Serve INTEGER, Warmup INTEGER, Consistence INTEGER, Netshot INTEGER, Defensive INTEGER, Performance INTEGER, EndParthner INTEGER);
CREATE TABLE TournamentOrg (OrgID INTEGER PRIMARY KEY, TournamentName TEXT, HostCountry INTEGER, Level INTEGER, Description TEXT);
CREATE TABLE Tournaments (TournamentID INTEGER PRIMARY KEY, OrgID INTEGER, StartDate TEXT, MSEvents INTEGER, MDEvents INTEGER, WSEvents INTEGER, WDEvents INTEGER, XDEvents INTEGER, HostCountry TEXT, HostCity TEXT, MSWin INTEGER, MDWin INTEGER, WSWin INTEGER, WDWin INTEGER, XDWin INTEGER, Status TEXT);
CREATE TABLE Matches (MatchID INTEGER PRIMARY KEY, TournamentID INTEGER, Events TEXT, GameNo INTEGER, MatchNo INTEGER, Round TEXT, ID1 INTEGER, ID2 INTEGER, Score1 TEXT, Score2 TEXT, Score3 TEXT, WinID INTEGER, PlayType TEXT);
CREATE TABLE Seeds (SeedID INTEGER PRIMARY KEY, TournamentID INTEGER, Events TEXT, ID INTEGER, SeedNo INTEGER);
CREATE TABLE Statistics (StatID INTEGER PRIMARY KEY, TournamentID INTEGER, MatchID INTEGER, Events TEXT, ID1 INTEGER, Smash1 INTEGER, Net1 INTEGER, Clear1 INTEGER, Other1 INTEGER, Unforced1 INTEGER, Service1 INTEGER, ID2 INTEGER, Smash2 INTEGER, Net2 INTEGER, Clear2 INTEGER, Other2 INTEGER, Unforced2 INTEGER, Service2 INTEGER);
CREATE TABLE RankSystem (ID INTEGER PRIMARY KEY, Level INTEGER, Round TEXT, Point INTEGER);
CREATE TABLE Ranking (RankID INTEGER PRIMARY KEY, RankDate TEXT, Events TEXT, ID INTEGER, Point INTEGER, Total INTEGER);
CREATE TABLE PointsWon (WonID INTEGER PRIMARY KEY, TournamentID INTEGER, CompletedDate TEXT, Events TEXT, ID INTEGER, Points INTEGER, Round TEXT);
CREATE TABLE Teams (TeamID INTEGER PRIMARY KEY, TournamentID INTEGER, CountryID INTEGER, Zone TEXT, Seed INTEGER, GroupName TEXT, MatchPlay INTEGER, MatchWin INTEGER, MatchLost INTEGER, GameWin INTEGER, GameLost INTEGER, PointWin INTEGER, PointLost INTEGER, Score INTEGER, Control TEXT);
CREATE TABLE TeamPlayers (TournamentID INTEGER, CountryID INTEGER, PlayerID INTEGER, PlayinSingle INTEGER, PlayInDouble INTEGER);
CREATE TABLE TeamLineUp (LineUpID INTEGER PRIMARY KEY, TournamentID INTEGER, CountryID INTEGER, ExistID INTEGER, Events TEXT, PlayerID1 INTEGER, PlayerID2 INTEGER, Ranking INTEGER, Speed INTEGER, Stamina INTEGER, Serve INTEGER, Warmup INTEGER, Consistence INTEGER, NetShot INTEGER, Defensive INTEGER, Performance INTEGER DEFAULT 0, AVGSkills INTEGER, PointWon INTEGER DEFAULT 0, TeamRanking INTEGER, Round TEXT);
CREATE TABLE TeamMatches (MatchID INTEGER PRIMARY KEY, TournamentID INTEGER, GroupName TEXT, Stage TEXT, MatchNo INTEGER, CountryID1 INTEGER, CountryID2 INTEGER, CountryID1Score INTEGER, CountryID2Score INTEGER, WinCountryID INTEGER, PlayType TEXT DEFAULT 'Auto');
CREATE TABLE TeamMatchDetails (GameID INTEGER PRIMARY KEY, TournamentID INTEGER, MatchID INTEGER, GameNo INTEGER, PlayEvents TEXT, LineUpID1 INTEGER, LineUpID2 INTEGER, Score1 TEXT, Score2 TEXT, Score3 TEXT, WinnerID INTEGER, PlayType TEXT, MatchNo INTEGER);

-- Players and their entries

CREATE VIEW V_Players AS
SELECT p.*, c.CountryID AS CountryID_1, c.CountryName, c.CountryCode
FROM Players p JOIN Countries c ON c.CountryID = p.CountryID;

CREATE VIEW V_MS AS
SELECT e.*, p.PlayerID AS PlayerID_1, p.PlayerName, p.Gender, p.Birthday, p.CountryID, p.Injure, p.Retire,
       c.CountryID AS CountryID_1, c.CountryName, c.CountryCode
FROM MS e JOIN Players p ON p.PlayerID = e.PlayerID JOIN Countries c ON c.CountryID = p.CountryID;

CREATE VIEW V_WS AS
SELECT e.*, p.PlayerName, p.Gender, p.Birthday, p.Injure, p.Retire, p.CountryID, c.CountryName, c.CountryCode
FROM WS e JOIN Players p ON p.PlayerID = e.PlayerID JOIN Countries c ON c.CountryID = p.CountryID;

CREATE VIEW V_MD AS
SELECT e.*, p1.PlayerID, p1.PlayerName, p1.Gender, p1.Birthday, p1.CountryID, p1.Injure, p1.Retire,
       p2.PlayerID AS PlayerID_1, p2.PlayerName AS PlayerName_1, p2.Gender AS Gender_1, p2.Birthday AS Birthday_1,
       p2.CountryID AS CountryID_1, p2.Injure AS Injure_1, p2.Retire AS Retire_1,
       c1.CountryID AS CountryID_2, c1.CountryName, c1.CountryCode,
       c2.CountryID AS CountryID_3, c2.CountryName AS CountryName_1, c2.CountryCode AS CountryCode_1
FROM MD e JOIN Players p1 ON p1.PlayerID = e.PlayerID1 JOIN Players p2 ON p2.PlayerID = e.PlayerID2
JOIN Countries c1 ON c1.CountryID = p1.CountryID JOIN Countries c2 ON c2.CountryID = p2.CountryID;

CREATE VIEW V_WD AS
SELECT e.*, p1.PlayerName AS PlayerName1, c1.CountryID AS CountryID1, c1.CountryName AS CountryName1, c1.CountryCode AS CountryCode1,
       p1.Gender AS Gender1, p1.Birthday AS Birthday1, p1.Injure AS Injure1, p1.Retire AS Retire1,
       p2.PlayerName AS PlayerName2, c2.CountryID AS CountryID2, c2.CountryName AS CountryName2, c2.CountryCode AS CountryCode2,
       p2.Gender AS Gender2, p2.Birthday AS Birthday2, p2.Injure AS Injure2, p2.Retire AS Retire2
FROM WD e JOIN Players p1 ON p1.PlayerID = e.PlayerID1 JOIN Players p2 ON p2.PlayerID = e.PlayerID2
JOIN Countries c1 ON c1.CountryID = p1.CountryID JOIN Countries c2 ON c2.CountryID = p2.CountryID;

CREATE VIEW V_XD AS
SELECT e.*, p1.PlayerName AS PlayerName1, c1.CountryID AS CountryID1, c1.CountryName AS CountryName1, c1.CountryCode AS CountryCode1,
       p1.Gender AS Gender1, p1.Birthday AS Birthday1, p1.Injure AS Injure1, p1.Retire AS Retire1,
       p2.PlayerName AS PlayerName2, c2.CountryID AS CountryID2, c2.CountryName AS CountryName2, c2.CountryCode AS CountryCode2,
       p2.Gender AS Gender2, p2.Birthday AS Birthday2, p2.Injure AS Injure2, p2.Retire AS Retire2
FROM XD e JOIN Players p1 ON p1.PlayerID = e.PlayerID1 JOIN Players p2 ON p2.PlayerID = e.PlayerID2
JOIN Countries c1 ON c1.CountryID = p1.CountryID JOIN Countries c2 ON c2.CountryID = p2.CountryID;

-- Countries that can send a team, with the number of their players of that gender
CREATE VIEW V_Country_TeamMen AS
SELECT c.CountryID, c.CountryName, c.Region, COUNT(p.PlayerID) AS TotalPlayers
FROM Countries c JOIN Players p ON p.CountryID = c.CountryID AND p.Gender = 'M' GROUP BY c.CountryID;

CREATE VIEW V_Country_TeamWomen AS
SELECT c.CountryID, c.CountryName, c.Region, COUNT(p.PlayerID) AS TotalPlayers
FROM Countries c JOIN Players p ON p.CountryID = c.CountryID AND p.Gender = 'F' GROUP BY c.CountryID;

-- Tournaments

CREATE VIEW V_Tournaments AS
SELECT t.*, o.TournamentName, o.HostCountry AS HostCountry_1, o.Description, o.Level, l.Name
FROM Tournaments t JOIN TournamentOrg o ON o.OrgID = t.OrgID LEFT JOIN Levels l ON l.Level = o.Level;

CREATE VIEW V_TournamentSummary AS
SELECT t.TournamentID, t.StartDate, t.HostCountry, t.HostCity, t.Status, o.TournamentName, t.OrgID, o.Level AS LevelNo, l.Name AS Level,
       pms.PlayerName AS MSWinner, cms.CountryName AS MSWinnerCountry, pws.PlayerName AS WSWinner, cws.CountryName AS WSWinnerCountry,
       pmd1.PlayerName AS MD1Winner, cmd1.CountryName AS MD1WinnerCountry, pmd2.PlayerName AS MD2Winner, cmd2.CountryName AS MD2WinnerCountry,
       pwd1.PlayerName AS WD1Winner, cwd1.CountryName AS WD1WinnerCountry, pwd2.PlayerName AS WD2Winner, cwd2.CountryName AS WD2WinnerCountry,
       pxd1.PlayerName AS XD1Winner, cxd1.CountryName AS XD1WinnerCountry, pxd2.PlayerName AS XD2Winner, cxd2.CountryName AS XD2WinnerCountry
FROM Tournaments t JOIN TournamentOrg o ON o.OrgID = t.OrgID JOIN Levels l ON l.Level = o.Level
LEFT JOIN MS ON MS.MSID = t.MSWin LEFT JOIN Players pms ON pms.PlayerID = MS.PlayerID LEFT JOIN Countries cms ON cms.CountryID = pms.CountryID
LEFT JOIN WS ON WS.WSID = t.WSWin LEFT JOIN Players pws ON pws.PlayerID = WS.PlayerID LEFT JOIN Countries cws ON cws.CountryID = pws.CountryID
LEFT JOIN MD ON MD.MDID = t.MDWin
LEFT JOIN Players pmd1 ON pmd1.PlayerID = MD.PlayerID1 LEFT JOIN Countries cmd1 ON cmd1.CountryID = pmd1.CountryID
LEFT JOIN Players pmd2 ON pmd2.PlayerID = MD.PlayerID2 LEFT JOIN Countries cmd2 ON cmd2.CountryID = pmd2.CountryID
LEFT JOIN WD ON WD.WDID = t.WDWin
LEFT JOIN Players pwd1 ON pwd1.PlayerID = WD.PlayerID1 LEFT JOIN Countries cwd1 ON cwd1.CountryID = pwd1.CountryID
LEFT JOIN Players pwd2 ON pwd2.PlayerID = WD.PlayerID2 LEFT JOIN Countries cwd2 ON cwd2.CountryID = pwd2.CountryID
LEFT JOIN XD ON XD.XDID = t.XDWin
LEFT JOIN Players pxd1 ON pxd1.PlayerID = XD.PlayerID1 LEFT JOIN Countries cxd1 ON cxd1.CountryID = pxd1.CountryID
LEFT JOIN Players pxd2 ON pxd2.PlayerID = XD.PlayerID2 LEFT JOIN Countries cxd2 ON cxd2.CountryID = pxd2.CountryID
ORDER BY t.StartDate;

CREATE VIEW V_RankSystem AS
SELECT l.Name, r.Level, r.Round, r.Point FROM RankSystem r JOIN Levels l ON l.Level = r.Level;

CREATE VIEW V_TournamentRankPoint AS
SELECT t.TournamentID, r.Round, r.Point
FROM Tournaments t JOIN TournamentOrg o ON o.OrgID = t.OrgID JOIN RankSystem r ON r.Level = o.Level;

CREATE VIEW V_PointsWon AS
SELECT w.*, t.HostCountry, t.HostCity, t.StartDate, o.TournamentName, l.Name, o.HostCountry AS PermanentHost
FROM PointsWon w JOIN Tournaments t ON t.TournamentID = w.TournamentID JOIN TournamentOrg o ON o.OrgID = t.OrgID
LEFT JOIN Levels l ON l.Level = o.Level;

CREATE VIEW V_RankDetails AS
SELECT w.CompletedDate, w.Events, w.ID, w.Points, w.Round, t.StartDate, t.Status, w.TournamentID, o.TournamentName,
       o.HostCountry AS PermanentHost, t.HostCountry, l.Name
FROM PointsWon w JOIN Tournaments t ON t.TournamentID = w.TournamentID JOIN TournamentOrg o ON o.OrgID = t.OrgID
LEFT JOIN Levels l ON l.Level = o.Level;

-- Seeds

CREATE VIEW V_Seeds_MS AS
SELECT s.*, p.PlayerID, p.PlayerName, c.CountryID, c.CountryName, c.CountryCode
FROM Seeds s JOIN MS e ON e.MSID = s.ID JOIN Players p ON p.PlayerID = e.PlayerID JOIN Countries c ON c.CountryID = p.CountryID
WHERE s.Events = 'MS';

CREATE VIEW V_Seeds_WS AS
SELECT s.*, p.PlayerID, p.PlayerName, c.CountryID, c.CountryName, c.CountryCode
FROM Seeds s JOIN WS e ON e.WSID = s.ID JOIN Players p ON p.PlayerID = e.PlayerID JOIN Countries c ON c.CountryID = p.CountryID
WHERE s.Events = 'WS';

CREATE VIEW V_Seeds_MD AS
SELECT s.*, p1.PlayerID AS PlayersID1, p1.PlayerName AS PlayerName1, c1.CountryID AS CountryID1, c1.CountryName AS CountryName1, c1.CountryCode AS CountryCode1,
       p2.PlayerID AS PlayerID2, p2.PlayerName AS PlayerName2, c2.CountryID AS CountryID2, c2.CountryName AS CountryName2, c2.CountryCode AS CountryCode2
FROM Seeds s JOIN MD e ON e.MDID = s.ID JOIN Players p1 ON p1.PlayerID = e.PlayerID1 JOIN Players p2 ON p2.PlayerID = e.PlayerID2
JOIN Countries c1 ON c1.CountryID = p1.CountryID JOIN Countries c2 ON c2.CountryID = p2.CountryID
WHERE s.Events = 'MD';

CREATE VIEW V_Seeds_WD AS
SELECT s.*, p1.PlayerID AS PlayersID1, p1.PlayerName AS PlayerName1, c1.CountryID AS CountryID1, c1.CountryName AS CountryName1, c1.CountryCode AS CountryCode1,
       p2.PlayerID AS PlayerID2, p2.PlayerName AS PlayerName2, c2.CountryID AS CountryID2, c2.CountryName AS CountryName2, c2.CountryCode AS CountryCode2
FROM Seeds s JOIN WD e ON e.WDID = s.ID JOIN Players p1 ON p1.PlayerID = e.PlayerID1 JOIN Players p2 ON p2.PlayerID = e.PlayerID2
JOIN Countries c1 ON c1.CountryID = p1.CountryID JOIN Countries c2 ON c2.CountryID = p2.CountryID
WHERE s.Events = 'WD';

CREATE VIEW V_Seeds_XD AS
SELECT s.*, p1.PlayerID AS PlayersID1, p1.PlayerName AS PlayerName1, c1.CountryID AS CountryID1, c1.CountryName AS CountryName1, c1.CountryCode AS CountryCode1,
       p2.PlayerID AS PlayerID2, p2.PlayerName AS PlayerName2, c2.CountryID AS CountryID2, c2.CountryName AS CountryName2, c2.CountryCode AS CountryCode2
FROM Seeds s JOIN XD e ON e.XDID = s.ID JOIN Players p1 ON p1.PlayerID = e.PlayerID1 JOIN Players p2 ON p2.PlayerID = e.PlayerID2
JOIN Countries c1 ON c1.CountryID = p1.CountryID JOIN Countries c2 ON c2.CountryID = p2.CountryID
WHERE s.Events = 'XD';

-- Matches: a side not drawn yet (ID 0) keeps its row, with empty names

CREATE VIEW V_Matches AS
SELECT m.*, e1.ID AS PID1, e2.ID AS PID2,
       p1a.PlayerID AS PlayerID1a, p1a.PlayerName AS PlayerName1a, c1a.CountryID AS CountryID1a, c1a.CountryName AS CountryName1a,
       p1b.PlayerID AS PlayerID1b, p1b.PlayerName AS PlayerName1b, c1b.CountryID AS CountryID1b, c1b.CountryName AS CountryName1b,
       p2a.PlayerID AS PlayerID2a, p2a.PlayerName AS PlayerName2a, c2a.CountryID AS CountryID2a, c2a.CountryName AS CountryName2a,
       p2b.PlayerID AS PlayerID2b, p2b.PlayerName AS PlayerName2b, c2b.CountryID AS CountryID2b, c2b.CountryName AS CountryName2b
FROM Matches m
LEFT JOIN (SELECT 'MS' AS Events, MSID AS ID, PlayerID AS PlayerA, NULL AS PlayerB FROM MS
           UNION ALL SELECT 'WS', WSID, PlayerID, NULL FROM WS
           UNION ALL SELECT 'MD', MDID, PlayerID1, PlayerID2 FROM MD
           UNION ALL SELECT 'WD', WDID, PlayerID1, PlayerID2 FROM WD
           UNION ALL SELECT 'XD', XDID, PlayerID1, PlayerID2 FROM XD) e1 ON e1.Events = m.Events AND e1.ID = m.ID1
LEFT JOIN (SELECT 'MS' AS Events, MSID AS ID, PlayerID AS PlayerA, NULL AS PlayerB FROM MS
           UNION ALL SELECT 'WS', WSID, PlayerID, NULL FROM WS
           UNION ALL SELECT 'MD', MDID, PlayerID1, PlayerID2 FROM MD
           UNION ALL SELECT 'WD', WDID, PlayerID1, PlayerID2 FROM WD
           UNION ALL SELECT 'XD', XDID, PlayerID1, PlayerID2 FROM XD) e2 ON e2.Events = m.Events AND e2.ID = m.ID2
LEFT JOIN Players p1a ON p1a.PlayerID = e1.PlayerA LEFT JOIN Countries c1a ON c1a.CountryID = p1a.CountryID
LEFT JOIN Players p1b ON p1b.PlayerID = e1.PlayerB LEFT JOIN Countries c1b ON c1b.CountryID = p1b.CountryID
LEFT JOIN Players p2a ON p2a.PlayerID = e2.PlayerA LEFT JOIN Countries c2a ON c2a.CountryID = p2a.CountryID
LEFT JOIN Players p2b ON p2b.PlayerID = e2.PlayerB LEFT JOIN Countries c2b ON c2b.CountryID = p2b.CountryID;

CREATE VIEW V_MatchesMS AS
SELECT m.*, e1.PlayerID AS PlayerID1, p1.PlayerName AS Name1, c1.CountryName AS Country1, c1.CountryCode AS CountryCode1,
       e2.PlayerID AS PlayerID2, p2.PlayerName AS Name2, c2.CountryName AS Country2, c2.CountryCode AS CountryCode2,
       o.TournamentName, t.HostCountry, t.HostCity, t.StartDate
FROM Matches m JOIN Tournaments t ON t.TournamentID = m.TournamentID JOIN TournamentOrg o ON o.OrgID = t.OrgID
LEFT JOIN MS e1 ON e1.MSID = m.ID1 LEFT JOIN Players p1 ON p1.PlayerID = e1.PlayerID LEFT JOIN Countries c1 ON c1.CountryID = p1.CountryID
LEFT JOIN MS e2 ON e2.MSID = m.ID2 LEFT JOIN Players p2 ON p2.PlayerID = e2.PlayerID LEFT JOIN Countries c2 ON c2.CountryID = p2.CountryID
WHERE m.Events = 'MS';

CREATE VIEW V_MatchesWS AS
SELECT m.*, e1.PlayerID AS PlayerID1, p1.PlayerName AS Name1, c1.CountryName AS Country1, c1.CountryCode AS CountryCode1,
       e2.PlayerID AS PlayerID2, p2.PlayerName AS Name2, c2.CountryName AS Country2, c2.CountryCode AS CountryCode2,
       o.TournamentName, t.HostCountry, t.HostCity, t.StartDate
FROM Matches m JOIN Tournaments t ON t.TournamentID = m.TournamentID JOIN TournamentOrg o ON o.OrgID = t.OrgID
LEFT JOIN WS e1 ON e1.WSID = m.ID1 LEFT JOIN Players p1 ON p1.PlayerID = e1.PlayerID LEFT JOIN Countries c1 ON c1.CountryID = p1.CountryID
LEFT JOIN WS e2 ON e2.WSID = m.ID2 LEFT JOIN Players p2 ON p2.PlayerID = e2.PlayerID LEFT JOIN Countries c2 ON c2.CountryID = p2.CountryID
WHERE m.Events = 'WS';

CREATE VIEW V_MatchesMD AS
SELECT m.*, e1.MDID AS MDID1, e2.MDID AS MDID2,
       p1a.PlayerID AS PlayerID1a, p1a.PlayerName AS PlayerName1a, c1a.CountryID AS CountryID1a, c1a.CountryName AS CountryName1a, c1a.CountryCode AS CountryCode1a,
       p1b.PlayerID AS PlayerID1b, p1b.PlayerName AS PlayerName1b, c1b.CountryID AS CountryID1b, c1b.CountryName AS CountryName1b, c1b.CountryCode AS CountryCode1b,
       p2a.PlayerID AS PlayerID2a, p2a.PlayerName AS PlayerName2a, c2a.CountryID AS CountryID2a, c2a.CountryName AS CountryName2a, c2a.CountryCode AS CountryCode2a,
       p2b.PlayerID AS PlayerID2b, p2b.PlayerName AS PlayerName2b, c2b.CountryID AS CountryID2b, c2b.CountryName AS CountryName2b, c2b.CountryCode AS CountryCode2b,
       t.StartDate, t.HostCountry, t.HostCity, o.TournamentName
FROM Matches m JOIN Tournaments t ON t.TournamentID = m.TournamentID JOIN TournamentOrg o ON o.OrgID = t.OrgID
LEFT JOIN MD e1 ON e1.MDID = m.ID1
LEFT JOIN Players p1a ON p1a.PlayerID = e1.PlayerID1 LEFT JOIN Countries c1a ON c1a.CountryID = p1a.CountryID
LEFT JOIN Players p1b ON p1b.PlayerID = e1.PlayerID2 LEFT JOIN Countries c1b ON c1b.CountryID = p1b.CountryID
LEFT JOIN MD e2 ON e2.MDID = m.ID2
LEFT JOIN Players p2a ON p2a.PlayerID = e2.PlayerID1 LEFT JOIN Countries c2a ON c2a.CountryID = p2a.CountryID
LEFT JOIN Players p2b ON p2b.PlayerID = e2.PlayerID2 LEFT JOIN Countries c2b ON c2b.CountryID = p2b.CountryID
WHERE m.Events = 'MD';

CREATE VIEW V_MatchesWD AS
SELECT m.*, e1.WDID AS WDID1, e2.WDID AS WDID2,
       p1a.PlayerID AS PlayerID1a, p1a.PlayerName AS PlayerName1a, c1a.CountryID AS CountryID1a, c1a.CountryName AS CountryName1a, c1a.CountryCode AS CountryCode1a,
       p1b.PlayerID AS PlayerID1b, p1b.PlayerName AS PlayerName1b, c1b.CountryID AS CountryID1b, c1b.CountryName AS CountryName1b, c1b.CountryCode AS CountryCode1b,
       p2a.PlayerID AS PlayerID2a, p2a.PlayerName AS PlayerName2a, c2a.CountryID AS CountryID2a, c2a.CountryName AS CountryName2a, c2a.CountryCode AS CountryCode2a,
       p2b.PlayerID AS PlayerID2b, p2b.PlayerName AS PlayerName2b, c2b.CountryID AS CountryID2b, c2b.CountryName AS CountryName2b, c2b.CountryCode AS CountryCode2b,
       t.StartDate, t.HostCountry, t.HostCity, o.TournamentName
FROM Matches m JOIN Tournaments t ON t.TournamentID = m.TournamentID JOIN TournamentOrg o ON o.OrgID = t.OrgID
LEFT JOIN WD e1 ON e1.WDID = m.ID1
LEFT JOIN Players p1a ON p1a.PlayerID = e1.PlayerID1 LEFT JOIN Countries c1a ON c1a.CountryID = p1a.CountryID
LEFT JOIN Players p1b ON p1b.PlayerID = e1.PlayerID2 LEFT JOIN Countries c1b ON c1b.CountryID = p1b.CountryID
LEFT JOIN WD e2 ON e2.WDID = m.ID2
LEFT JOIN Players p2a ON p2a.PlayerID = e2.PlayerID1 LEFT JOIN Countries c2a ON c2a.CountryID = p2a.CountryID
LEFT JOIN Players p2b ON p2b.PlayerID = e2.PlayerID2 LEFT JOIN Countries c2b ON c2b.CountryID = p2b.CountryID
WHERE m.Events = 'WD';

CREATE VIEW V_MatchesXD AS
SELECT m.*, e1.XDID AS XDID1, e2.XDID AS XDID2,
       p1a.PlayerID AS PlayerID1a, p1a.PlayerName AS PlayerName1a, c1a.CountryID AS CountryID1a, c1a.CountryName AS CountryName1a, c1a.CountryCode AS CountryCode1a,
       p1b.PlayerID AS PlayerID1b, p1b.PlayerName AS PlayerName1b, c1b.CountryID AS CountryID1b, c1b.CountryName AS CountryName1b, c1b.CountryCode AS CountryCode1b,
       p2a.PlayerID AS PlayerID2a, p2a.PlayerName AS PlayerName2a, c2a.CountryID AS CountryID2a, c2a.CountryName AS CountryName2a, c2a.CountryCode AS CountryCode2a,
       p2b.PlayerID AS PlayerID2b, p2b.PlayerName AS PlayerName2b, c2b.CountryID AS CountryID2b, c2b.CountryName AS CountryName2b, c2b.CountryCode AS CountryCode2b,
       t.StartDate, t.HostCountry, t.HostCity, o.TournamentName
FROM Matches m JOIN Tournaments t ON t.TournamentID = m.TournamentID JOIN TournamentOrg o ON o.OrgID = t.OrgID
LEFT JOIN XD e1 ON e1.XDID = m.ID1
LEFT JOIN Players p1a ON p1a.PlayerID = e1.PlayerID1 LEFT JOIN Countries c1a ON c1a.CountryID = p1a.CountryID
LEFT JOIN Players p1b ON p1b.PlayerID = e1.PlayerID2 LEFT JOIN Countries c1b ON c1b.CountryID = p1b.CountryID
LEFT JOIN XD e2 ON e2.XDID = m.ID2
LEFT JOIN Players p2a ON p2a.PlayerID = e2.PlayerID1 LEFT JOIN Countries c2a ON c2a.CountryID = p2a.CountryID
LEFT JOIN Players p2b ON p2b.PlayerID = e2.PlayerID2 LEFT JOIN Countries c2b ON c2b.CountryID = p2b.CountryID
WHERE m.Events = 'XD';

-- The semi-finals and the final of each event, in MatchID order

CREATE VIEW V_Winner_MS AS
SELECT m.TournamentID, m.MatchID, m.Round, m.ID1, p1.PlayerName AS PlayerName1, c1.CountryName AS CountryName1, c1.CountryCode AS CountryCode1,
       m.ID2, p2.PlayerName AS PlayerName2, c2.CountryName AS CountryName2, c2.CountryCode AS CountryCode2, m.WinID
FROM Matches m
LEFT JOIN MS e1 ON e1.MSID = m.ID1 LEFT JOIN Players p1 ON p1.PlayerID = e1.PlayerID LEFT JOIN Countries c1 ON c1.CountryID = p1.CountryID
LEFT JOIN MS e2 ON e2.MSID = m.ID2 LEFT JOIN Players p2 ON p2.PlayerID = e2.PlayerID LEFT JOIN Countries c2 ON c2.CountryID = p2.CountryID
WHERE m.Events = 'MS' AND m.Round IN ('Semi', 'Final');

CREATE VIEW V_Winner_WS AS
SELECT m.TournamentID, m.MatchID, m.Round, m.ID1, p1.PlayerName AS PlayerName1, c1.CountryName AS CountryName1, c1.CountryCode AS CountryCode1,
       m.ID2, p2.PlayerName AS PlayerName2, c2.CountryName AS CountryName2, c2.CountryCode AS CountryCode2, m.WinID
FROM Matches m
LEFT JOIN WS e1 ON e1.WSID = m.ID1 LEFT JOIN Players p1 ON p1.PlayerID = e1.PlayerID LEFT JOIN Countries c1 ON c1.CountryID = p1.CountryID
LEFT JOIN WS e2 ON e2.WSID = m.ID2 LEFT JOIN Players p2 ON p2.PlayerID = e2.PlayerID LEFT JOIN Countries c2 ON c2.CountryID = p2.CountryID
WHERE m.Events = 'WS' AND m.Round IN ('Semi', 'Final');

CREATE VIEW V_Winner_MD AS
SELECT m.TournamentID, m.MatchID AS matchID, m.Round, m.ID1,
       p1a.PlayerID AS PlayerID1a, p1a.PlayerName AS PlayerName1a, c1a.CountryName AS CountryName1a, c1a.CountryCode AS CountryCode1a,
       p1b.PlayerID AS PlayerID1b, p1b.PlayerName AS PlayerName1b, c1b.CountryName AS CountryName1b, c1b.CountryCode AS CountryCode1b,
       m.ID2,
       p2a.PlayerID AS PlayerID2a, p2a.PlayerName AS PlayerName2a, c2a.CountryName AS CountryName2a, c2a.CountryCode AS CountryCode2a,
       p2b.PlayerID AS PlayerID2b, p2b.PlayerName AS PlayerName2b, c2b.CountryName AS CountryName2b, c2b.CountryCode AS CountryCode2b,
       m.WinID AS winID
FROM Matches m
LEFT JOIN MD e1 ON e1.MDID = m.ID1
LEFT JOIN Players p1a ON p1a.PlayerID = e1.PlayerID1 LEFT JOIN Countries c1a ON c1a.CountryID = p1a.CountryID
LEFT JOIN Players p1b ON p1b.PlayerID = e1.PlayerID2 LEFT JOIN Countries c1b ON c1b.CountryID = p1b.CountryID
LEFT JOIN MD e2 ON e2.MDID = m.ID2
LEFT JOIN Players p2a ON p2a.PlayerID = e2.PlayerID1 LEFT JOIN Countries c2a ON c2a.CountryID = p2a.CountryID
LEFT JOIN Players p2b ON p2b.PlayerID = e2.PlayerID2 LEFT JOIN Countries c2b ON c2b.CountryID = p2b.CountryID
WHERE m.Events = 'MD' AND m.Round IN ('Semi', 'Final');

CREATE VIEW V_Winner_WD AS
SELECT m.TournamentID, m.MatchID AS matchID, m.Round, m.ID1,
       p1a.PlayerID AS PlayerID1a, p1a.PlayerName AS PlayerName1a, c1a.CountryName AS CountryName1a, c1a.CountryCode AS CountryCode1a,
       p1b.PlayerID AS PlayerID1b, p1b.PlayerName AS PlayerName1b, c1b.CountryName AS CountryName1b, c1b.CountryCode AS CountryCode1b,
       m.ID2,
       p2a.PlayerID AS PlayerID2a, p2a.PlayerName AS PlayerName2a, c2a.CountryName AS CountryName2a, c2a.CountryCode AS CountryCode2a,
       p2b.PlayerID AS PlayerID2b, p2b.PlayerName AS PlayerName2b, c2b.CountryName AS CountryName2b, c2b.CountryCode AS CountryCode2b,
       m.WinID AS winID
FROM Matches m
LEFT JOIN WD e1 ON e1.WDID = m.ID1
LEFT JOIN Players p1a ON p1a.PlayerID = e1.PlayerID1 LEFT JOIN Countries c1a ON c1a.CountryID = p1a.CountryID
LEFT JOIN Players p1b ON p1b.PlayerID = e1.PlayerID2 LEFT JOIN Countries c1b ON c1b.CountryID = p1b.CountryID
LEFT JOIN WD e2 ON e2.WDID = m.ID2
LEFT JOIN Players p2a ON p2a.PlayerID = e2.PlayerID1 LEFT JOIN Countries c2a ON c2a.CountryID = p2a.CountryID
LEFT JOIN Players p2b ON p2b.PlayerID = e2.PlayerID2 LEFT JOIN Countries c2b ON c2b.CountryID = p2b.CountryID
WHERE m.Events = 'WD' AND m.Round IN ('Semi', 'Final');

CREATE VIEW V_Winner_XD AS
SELECT m.TournamentID, m.MatchID AS matchID, m.Round, m.ID1,
       p1a.PlayerID AS PlayerID1a, p1a.PlayerName AS PlayerName1a, c1a.CountryName AS CountryName1a, c1a.CountryCode AS CountryCode1a,
       p1b.PlayerID AS PlayerID1b, p1b.PlayerName AS PlayerName1b, c1b.CountryName AS CountryName1b, c1b.CountryCode AS CountryCode1b,
       m.ID2,
       p2a.PlayerID AS PlayerID2a, p2a.PlayerName AS PlayerName2a, c2a.CountryName AS CountryName2a, c2a.CountryCode AS CountryCode2a,
       p2b.PlayerID AS PlayerID2b, p2b.PlayerName AS PlayerName2b, c2b.CountryName AS CountryName2b, c2b.CountryCode AS CountryCode2b,
       m.WinID AS winID
FROM Matches m
LEFT JOIN XD e1 ON e1.XDID = m.ID1
LEFT JOIN Players p1a ON p1a.PlayerID = e1.PlayerID1 LEFT JOIN Countries c1a ON c1a.CountryID = p1a.CountryID
LEFT JOIN Players p1b ON p1b.PlayerID = e1.PlayerID2 LEFT JOIN Countries c1b ON c1b.CountryID = p1b.CountryID
LEFT JOIN XD e2 ON e2.XDID = m.ID2
LEFT JOIN Players p2a ON p2a.PlayerID = e2.PlayerID1 LEFT JOIN Countries c2a ON c2a.CountryID = p2a.CountryID
LEFT JOIN Players p2b ON p2b.PlayerID = e2.PlayerID2 LEFT JOIN Countries c2b ON c2b.CountryID = p2b.CountryID
WHERE m.Events = 'XD' AND m.Round IN ('Semi', 'Final');

-- Rankings; the _p views score each entry by the sum of its skills

CREATE VIEW V_Rank_MS AS
SELECT r.*, p.PlayerName, c.CountryID, c.CountryName, c.CountryCode
FROM Ranking r JOIN MS e ON e.MSID = r.ID JOIN Players p ON p.PlayerID = e.PlayerID JOIN Countries c ON c.CountryID = p.CountryID
WHERE r.Events = 'MS';

CREATE VIEW V_Rank_MS_p AS
SELECT e.MSID, e.Speed + e.Stamina + e.Serve + e.Warmup + e.Consistence + e.Netshot + e.Defensive AS point, e.PlayerID, p.PlayerID AS PlayerID_1, p.PlayerName, c.CountryID, c.CountryName, c.CountryCode
FROM MS e JOIN Players p ON p.PlayerID = e.PlayerID JOIN Countries c ON c.CountryID = p.CountryID;

CREATE VIEW V_Rank_WS AS
SELECT r.*, p.PlayerName, c.CountryID, c.CountryName, c.CountryCode
FROM Ranking r JOIN WS e ON e.WSID = r.ID JOIN Players p ON p.PlayerID = e.PlayerID JOIN Countries c ON c.CountryID = p.CountryID
WHERE r.Events = 'WS';

CREATE VIEW V_Rank_WS_p AS
SELECT e.WSID, e.Speed + e.Stamina + e.Serve + e.Warmup + e.Consistence + e.Netshot + e.Defensive AS point, e.PlayerID, p.PlayerID AS PlayerID_1, p.PlayerName, c.CountryID, c.CountryName, c.CountryCode
FROM WS e JOIN Players p ON p.PlayerID = e.PlayerID JOIN Countries c ON c.CountryID = p.CountryID;

CREATE VIEW V_Rank_MD AS
SELECT r.ID, r.RankID, r.RankDate, r.Events, e.MDID AS ID_1, r.Point, r.Total,
       e.PlayerID1, p1.PlayerName AS PlayerName1, c1.CountryID AS CountryID1, c1.CountryName AS CountryName1, c1.CountryCode AS CountryCode1,
       e.PlayerID2, p2.PlayerName AS PlayerName2, c2.CountryID AS CountryID2, c2.CountryName AS CountryName2, c2.CountryCode AS CountryCode2
FROM Ranking r JOIN MD e ON e.MDID = r.ID
JOIN Players p1 ON p1.PlayerID = e.PlayerID1 JOIN Players p2 ON p2.PlayerID = e.PlayerID2
JOIN Countries c1 ON c1.CountryID = p1.CountryID JOIN Countries c2 ON c2.CountryID = p2.CountryID
WHERE r.Events = 'MD';

CREATE VIEW V_Rank_MD_p AS
SELECT e.MDID, e.Speed + e.Stamina + e.Serve + e.Warmup + e.Consistence + e.Netshot + e.Defensive AS point, e.PlayerID1, e.PlayerID2,
       p1.PlayerName, c1.CountryID, c1.CountryName, c1.CountryCode,
       p2.PlayerName AS PlayerName_1, c2.CountryID AS CountryID_1, c2.CountryName AS CountryName_1, c2.CountryCode AS CountryCode_1
FROM MD e
JOIN Players p1 ON p1.PlayerID = e.PlayerID1 JOIN Players p2 ON p2.PlayerID = e.PlayerID2
JOIN Countries c1 ON c1.CountryID = p1.CountryID JOIN Countries c2 ON c2.CountryID = p2.CountryID;

CREATE VIEW V_Rank_WD AS
SELECT r.ID, r.RankID, r.RankDate, r.Events, e.WDID AS ID_1, r.Point, r.Total,
       e.PlayerID1, p1.PlayerName AS PlayerName1, c1.CountryID AS CountryID1, c1.CountryName AS CountryName1, c1.CountryCode AS CountryCode1,
       e.PlayerID2, p2.PlayerName AS PlayerName2, c2.CountryID AS CountryID2, c2.CountryName AS CountryName2, c2.CountryCode AS CountryCode2
FROM Ranking r JOIN WD e ON e.WDID = r.ID
JOIN Players p1 ON p1.PlayerID = e.PlayerID1 JOIN Players p2 ON p2.PlayerID = e.PlayerID2
JOIN Countries c1 ON c1.CountryID = p1.CountryID JOIN Countries c2 ON c2.CountryID = p2.CountryID
WHERE r.Events = 'WD';

CREATE VIEW V_Rank_WD_p AS
SELECT e.WDID, e.Speed + e.Stamina + e.Serve + e.Warmup + e.Consistence + e.Netshot + e.Defensive AS point, e.PlayerID1, e.PlayerID2,
       p1.PlayerName AS PlayerName1, c1.CountryID AS CountryID1, c1.CountryName AS CountryName1, c1.CountryCode AS CountryCode1,
       p2.PlayerName AS PlayerName2, c2.CountryID AS CountryID2, c2.CountryName AS CountryName2, c2.CountryCode AS CountryCode2
FROM WD e
JOIN Players p1 ON p1.PlayerID = e.PlayerID1 JOIN Players p2 ON p2.PlayerID = e.PlayerID2
JOIN Countries c1 ON c1.CountryID = p1.CountryID JOIN Countries c2 ON c2.CountryID = p2.CountryID;

CREATE VIEW V_Rank_XD AS
SELECT r.ID, r.RankID, r.RankDate, r.Events, e.XDID AS ID_1, r.Point, r.Total,
       e.PlayerID1, p1.PlayerName AS PlayerName1, c1.CountryID AS CountryID1, c1.CountryName AS CountryName1, c1.CountryCode AS CountryCode1,
       e.PlayerID2, p2.PlayerName AS PlayerName2, c2.CountryID AS CountryID2, c2.CountryName AS CountryName2, c2.CountryCode AS CountryCode2
FROM Ranking r JOIN XD e ON e.XDID = r.ID
JOIN Players p1 ON p1.PlayerID = e.PlayerID1 JOIN Players p2 ON p2.PlayerID = e.PlayerID2
JOIN Countries c1 ON c1.CountryID = p1.CountryID JOIN Countries c2 ON c2.CountryID = p2.CountryID
WHERE r.Events = 'XD';

CREATE VIEW V_Rank_XD_p AS
SELECT e.XDID, e.Speed + e.Stamina + e.Serve + e.Warmup + e.Consistence + e.Netshot + e.Defensive AS point, e.PlayerID1, e.PlayerID2,
       p1.PlayerName AS PlayerName1, c1.CountryID AS CountryID1, c1.CountryName AS CountryName1, c1.CountryCode AS CountryCode1,
       p2.PlayerName AS PlayerName2, c2.CountryID AS CountryID2, c2.CountryName AS CountryName2, c2.CountryCode AS CountryCode2
FROM XD e
JOIN Players p1 ON p1.PlayerID = e.PlayerID1 JOIN Players p2 ON p2.PlayerID = e.PlayerID2
JOIN Countries c1 ON c1.CountryID = p1.CountryID JOIN Countries c2 ON c2.CountryID = p2.CountryID;

CREATE VIEW V_Rank_SelectTeamMS AS
SELECT r.RankDate, r.Point, e.MSID, e.PlayerID, p.PlayerName, c.CountryID, c.CountryName,
       e.Speed, e.Stamina, e.Serve, e.Warmup, e.Consistence, e.Netshot AS NetShot, e.Defensive
FROM Ranking r JOIN MS e ON e.MSID = r.ID JOIN Players p ON p.PlayerID = e.PlayerID JOIN Countries c ON c.CountryID = p.CountryID
WHERE r.Events = 'MS';

CREATE VIEW V_Rank_SelectTeamMD AS
SELECT r.RankDate, r.Point, e.MDID, e.PlayerID1, p1.PlayerName AS PlayerName1, c1.CountryID AS CountryID1, c1.CountryName AS CountryName1,
       e.PlayerID2, p2.PlayerName AS PlayerName2, c2.CountryID AS CountryID2, c2.CountryName AS CountryName2,
       e.Speed, e.Stamina, e.Serve, e.Warmup, e.Consistence, e.Netshot AS NetShot, e.Defensive
FROM Ranking r JOIN MD e ON e.MDID = r.ID
JOIN Players p1 ON p1.PlayerID = e.PlayerID1 JOIN Players p2 ON p2.PlayerID = e.PlayerID2
JOIN Countries c1 ON c1.CountryID = p1.CountryID JOIN Countries c2 ON c2.CountryID = p2.CountryID
WHERE r.Events = 'MD';

CREATE VIEW V_Rank_SelectTeamXD AS
SELECT r.RankDate, r.Point, e.XDID, e.PlayerID1, p1.PlayerName AS PlayerName1, c1.CountryID AS CountryID1, c1.CountryName AS CountryName1,
       e.PlayerID2, p2.PlayerName AS PlayerName2, c2.CountryID AS CountryID2, c2.CountryName AS CountryName2,
       e.Speed, e.Stamina, e.Serve, e.Warmup, e.Consistence, e.Netshot AS NetShot, e.Defensive
FROM Ranking r JOIN XD e ON e.XDID = r.ID
JOIN Players p1 ON p1.PlayerID = e.PlayerID1 JOIN Players p2 ON p2.PlayerID = e.PlayerID2
JOIN Countries c1 ON c1.CountryID = p1.CountryID JOIN Countries c2 ON c2.CountryID = p2.CountryID
WHERE r.Events = 'XD';

-- Team events

CREATE VIEW V_Teams AS
SELECT t.TeamID, t.TournamentID, t.CountryID, c.CountryName, c.CountryCode, t.Zone AS ZONE, t.Seed, t.GroupName,
       t.MatchPlay, t.MatchWin, t.MatchLost, t.GameWin, t.GameLost, t.GameWin - t.GameLost AS GameBalance,
       t.PointWin, t.PointLost, t.PointWin - t.PointLost AS PointBalance, t.Score, t.Control
FROM Teams t JOIN Countries c ON c.CountryID = t.CountryID;

CREATE VIEW V_Seeds_Teams AS
SELECT c.CountryName, c.CountryCode, c.Region, t.* FROM Teams t JOIN Countries c ON c.CountryID = t.CountryID;

CREATE VIEW V_Players_Teams AS
SELECT c.CountryName, c.CountryCode, c.Region, p.PlayerName, tp.*
FROM TeamPlayers tp JOIN Players p ON p.PlayerID = tp.PlayerID JOIN Countries c ON c.CountryID = tp.CountryID;

CREATE VIEW V_TeamLineUp AS
SELECT l.LineUpID, l.TournamentID, l.CountryID, c.CountryName, c.Region, l.ExistID, l.Events, l.PlayerID1, l.PlayerID2, l.Ranking,
       l.Speed, l.Stamina, l.Serve, l.Warmup, l.Consistence, l.NetShot, l.Defensive, l.Performance, l.AVGSkills, l.PointWon, l.TeamRanking,
       p1.PlayerName AS PlayerName1, p2.PlayerName AS PlayerName2
FROM TeamLineUp l JOIN Countries c ON c.CountryID = l.CountryID
LEFT JOIN Players p1 ON p1.PlayerID = l.PlayerID1 LEFT JOIN Players p2 ON p2.PlayerID = l.PlayerID2;

-- Ties not drawn yet (CountryID 0) keep their rows, with empty names
CREATE VIEW V_TeamKnockOut AS
SELECT tm.*, c1.CountryName AS CountryName1, c1.CountryCode AS CountryCode1, c1.Region AS Region1,
       c2.CountryName AS CountryName2, c2.CountryCode AS CountryCode2, c2.Region AS Region2
FROM TeamMatches tm LEFT JOIN Countries c1 ON c1.CountryID = tm.CountryID1 LEFT JOIN Countries c2 ON c2.CountryID = tm.CountryID2
WHERE tm.Stage NOT LIKE 'Group%';

CREATE VIEW V_Winners AS
SELECT tm.*, c1.CountryName AS CountryName1, c2.CountryName AS CountryName2
FROM TeamMatches tm LEFT JOIN Countries c1 ON c1.CountryID = tm.CountryID1 LEFT JOIN Countries c2 ON c2.CountryID = tm.CountryID2
WHERE tm.Stage IN ('Semi', 'Final');

CREATE VIEW V_TeamMatches AS
SELECT tm.*, c1.CountryName AS CountryName1, c1.CountryCode AS CountryCode1, c2.CountryName AS CountryName2, c2.CountryCode AS CountryCode2,
       d.GameID, d.GameNo, d.PlayEvents, d.LineUpID1, d.LineUpID2, d.Score1, d.Score2, d.Score3, d.WinnerID,
       d.PlayType AS GamePlayType, d.PlayEvents AS MatchPlayEvents,
       l1.PlayerID1 AS PlayerID11, l1.PlayerID2 AS PlayerID12, l1.Ranking AS Ranking1, l1.TeamRanking AS TeamRanking1, l1.Events AS Events1, l1.ExistID AS ID1,
       l2.PlayerID1 AS PlayerID21, l2.PlayerID2 AS PlayerID22, l2.Ranking AS Ranking2, l2.TeamRanking AS TeamRanking2, l2.Events AS Events2, l2.ExistID AS ID2,
       p11.PlayerName AS PlayerName11, p12.PlayerName AS PlayerName12, p21.PlayerName AS PlayerName21, p22.PlayerName AS PlayerName22
FROM TeamMatches tm JOIN TeamMatchDetails d ON d.MatchID = tm.MatchID
LEFT JOIN Countries c1 ON c1.CountryID = tm.CountryID1 LEFT JOIN Countries c2 ON c2.CountryID = tm.CountryID2
LEFT JOIN TeamLineUp l1 ON l1.LineUpID = d.LineUpID1 LEFT JOIN TeamLineUp l2 ON l2.LineUpID = d.LineUpID2
LEFT JOIN Players p11 ON p11.PlayerID = l1.PlayerID1 LEFT JOIN Players p12 ON p12.PlayerID = l1.PlayerID2
LEFT JOIN Players p21 ON p21.PlayerID = l2.PlayerID1 LEFT JOIN Players p22 ON p22.PlayerID = l2.PlayerID2;

CREATE VIEW V_TeamH2H AS
SELECT o.TournamentName, tm.TournamentID, t.StartDate, tm.Stage, c1.CountryName AS CountryName1, c1.CountryCode AS CountryCode1,
       c2.CountryName AS CountryName2, c2.CountryCode AS CountryCode2,
       d.GameID, d.GameNo, d.PlayEvents, d.LineUpID1, d.LineUpID2, d.Score1, d.Score2, d.Score3, d.WinnerID,
       l1.PlayerID1 AS PlayerID11, l1.PlayerID2 AS PlayerID12, l1.ExistID AS ID1, l1.TeamRanking AS TeamRanking1, l1.Events AS Events1,
       l2.PlayerID1 AS PlayerID21, l2.PlayerID2 AS PlayerID22, l2.ExistID AS ID2, l2.TeamRanking AS TeamRanking2, l2.Events AS Events2,
       p11.PlayerName AS PlayerName11, p12.PlayerName AS PlayerName12, p21.PlayerName AS PlayerName21, p22.PlayerName AS PlayerName22
FROM TeamMatches tm JOIN TeamMatchDetails d ON d.MatchID = tm.MatchID
LEFT JOIN Countries c1 ON c1.CountryID = tm.CountryID1 LEFT JOIN Countries c2 ON c2.CountryID = tm.CountryID2
LEFT JOIN TeamLineUp l1 ON l1.LineUpID = d.LineUpID1 LEFT JOIN TeamLineUp l2 ON l2.LineUpID = d.LineUpID2
LEFT JOIN Players p11 ON p11.PlayerID = l1.PlayerID1 LEFT JOIN Players p12 ON p12.PlayerID = l1.PlayerID2
LEFT JOIN Players p21 ON p21.PlayerID = l2.PlayerID1 LEFT JOIN Players p22 ON p22.PlayerID = l2.PlayerID2
JOIN Tournaments t ON t.TournamentID = tm.TournamentID JOIN TournamentOrg o ON o.OrgID = t.OrgID;

-- A player's team games: singles or doubles, at the men's (91) or the women's (92) team event

CREATE VIEW V_TeamMatchesMS AS
SELECT tm.*, c1.CountryName AS CountryName1, c1.CountryCode AS CountryCode1, c2.CountryName AS CountryName2, c2.CountryCode AS CountryCode2,
       d.GameID, d.GameNo, d.PlayEvents, d.LineUpID1, d.LineUpID2, d.Score1, d.Score2, d.Score3, d.WinnerID,
       d.PlayType AS GamePlayType, d.PlayEvents AS MatchPlayEvents,
       l1.PlayerID1 AS PlayerID1, l1.Events AS Events1, l1.ExistID AS ID1,
       l2.PlayerID1 AS PlayerID2, l2.Events AS Events2, l2.ExistID AS ID2,
       p11.PlayerName AS PlayerName1, p21.PlayerName AS PlayerName2,
       o.TournamentName, t.HostCountry, t.HostCity, t.StartDate
FROM TeamMatches tm JOIN TeamMatchDetails d ON d.MatchID = tm.MatchID
LEFT JOIN Countries c1 ON c1.CountryID = tm.CountryID1 LEFT JOIN Countries c2 ON c2.CountryID = tm.CountryID2
LEFT JOIN TeamLineUp l1 ON l1.LineUpID = d.LineUpID1 LEFT JOIN TeamLineUp l2 ON l2.LineUpID = d.LineUpID2
LEFT JOIN Players p11 ON p11.PlayerID = l1.PlayerID1 LEFT JOIN Players p12 ON p12.PlayerID = l1.PlayerID2
LEFT JOIN Players p21 ON p21.PlayerID = l2.PlayerID1 LEFT JOIN Players p22 ON p22.PlayerID = l2.PlayerID2
JOIN Tournaments t ON t.TournamentID = tm.TournamentID JOIN TournamentOrg o ON o.OrgID = t.OrgID
WHERE l1.Events = 'Single' AND o.Level = 91;

CREATE VIEW V_TeamMatchesWS AS
SELECT tm.*, c1.CountryName AS CountryName1, c1.CountryCode AS CountryCode1, c2.CountryName AS CountryName2, c2.CountryCode AS CountryCode2,
       d.GameID, d.GameNo, d.PlayEvents, d.LineUpID1, d.LineUpID2, d.Score1, d.Score2, d.Score3, d.WinnerID,
       d.PlayType AS GamePlayType, d.PlayEvents AS MatchPlayEvents,
       l1.PlayerID1 AS PlayerID1, l1.Events AS Events1, l1.ExistID AS ID1,
       l2.PlayerID1 AS PlayerID2, l2.Events AS Events2, l2.ExistID AS ID2,
       p11.PlayerName AS PlayerName1, p21.PlayerName AS PlayerName2,
       o.TournamentName, t.HostCountry, t.HostCity, t.StartDate
FROM TeamMatches tm JOIN TeamMatchDetails d ON d.MatchID = tm.MatchID
LEFT JOIN Countries c1 ON c1.CountryID = tm.CountryID1 LEFT JOIN Countries c2 ON c2.CountryID = tm.CountryID2
LEFT JOIN TeamLineUp l1 ON l1.LineUpID = d.LineUpID1 LEFT JOIN TeamLineUp l2 ON l2.LineUpID = d.LineUpID2
LEFT JOIN Players p11 ON p11.PlayerID = l1.PlayerID1 LEFT JOIN Players p12 ON p12.PlayerID = l1.PlayerID2
LEFT JOIN Players p21 ON p21.PlayerID = l2.PlayerID1 LEFT JOIN Players p22 ON p22.PlayerID = l2.PlayerID2
JOIN Tournaments t ON t.TournamentID = tm.TournamentID JOIN TournamentOrg o ON o.OrgID = t.OrgID
WHERE l1.Events = 'Single' AND o.Level = 92;

CREATE VIEW V_TeamMatchesMD AS
SELECT tm.*, c1.CountryName AS CountryName1, c1.CountryCode AS CountryCode1, c2.CountryName AS CountryName2, c2.CountryCode AS CountryCode2,
       d.GameID, d.GameNo, d.PlayEvents, d.LineUpID1, d.LineUpID2, d.Score1, d.Score2, d.Score3, d.WinnerID,
       d.PlayType AS GamePlayType, d.PlayEvents AS MatchPlayEvents,
       l1.PlayerID1 AS PlayerID11, l1.PlayerID2 AS PlayerID12, l1.Events AS Events1, l1.ExistID AS ID1,
       l2.PlayerID1 AS PlayerID21, l2.PlayerID2 AS PlayerID22, l2.Events AS Events2, l2.ExistID AS ID2,
       p11.PlayerName AS PlayerName11, p12.PlayerName AS PlayerName12, p21.PlayerName AS PlayerName21, p22.PlayerName AS PlayerName22,
       o.TournamentName, t.HostCountry, t.HostCity, t.StartDate
FROM TeamMatches tm JOIN TeamMatchDetails d ON d.MatchID = tm.MatchID
LEFT JOIN Countries c1 ON c1.CountryID = tm.CountryID1 LEFT JOIN Countries c2 ON c2.CountryID = tm.CountryID2
LEFT JOIN TeamLineUp l1 ON l1.LineUpID = d.LineUpID1 LEFT JOIN TeamLineUp l2 ON l2.LineUpID = d.LineUpID2
LEFT JOIN Players p11 ON p11.PlayerID = l1.PlayerID1 LEFT JOIN Players p12 ON p12.PlayerID = l1.PlayerID2
LEFT JOIN Players p21 ON p21.PlayerID = l2.PlayerID1 LEFT JOIN Players p22 ON p22.PlayerID = l2.PlayerID2
JOIN Tournaments t ON t.TournamentID = tm.TournamentID JOIN TournamentOrg o ON o.OrgID = t.OrgID
WHERE l1.Events = 'Double' AND o.Level = 91;

CREATE VIEW V_TeamMatchesWD AS
SELECT tm.*, c1.CountryName AS CountryName1, c1.CountryCode AS CountryCode1, c2.CountryName AS CountryName2, c2.CountryCode AS CountryCode2,
       d.GameID, d.GameNo, d.PlayEvents, d.LineUpID1, d.LineUpID2, d.Score1, d.Score2, d.Score3, d.WinnerID,
       d.PlayType AS GamePlayType, d.PlayEvents AS MatchPlayEvents,
       l1.PlayerID1 AS PlayerID11, l1.PlayerID2 AS PlayerID12, l1.Events AS Events1, l1.ExistID AS ID1,
       l2.PlayerID1 AS PlayerID21, l2.PlayerID2 AS PlayerID22, l2.Events AS Events2, l2.ExistID AS ID2,
       p11.PlayerName AS PlayerName11, p12.PlayerName AS PlayerName12, p21.PlayerName AS PlayerName21, p22.PlayerName AS PlayerName22,
       o.TournamentName, t.HostCountry, t.HostCity, t.StartDate
FROM TeamMatches tm JOIN TeamMatchDetails d ON d.MatchID = tm.MatchID
LEFT JOIN Countries c1 ON c1.CountryID = tm.CountryID1 LEFT JOIN Countries c2 ON c2.CountryID = tm.CountryID2
LEFT JOIN TeamLineUp l1 ON l1.LineUpID = d.LineUpID1 LEFT JOIN TeamLineUp l2 ON l2.LineUpID = d.LineUpID2
LEFT JOIN Players p11 ON p11.PlayerID = l1.PlayerID1 LEFT JOIN Players p12 ON p12.PlayerID = l1.PlayerID2
LEFT JOIN Players p21 ON p21.PlayerID = l2.PlayerID1 LEFT JOIN Players p22 ON p22.PlayerID = l2.PlayerID2
JOIN Tournaments t ON t.TournamentID = tm.TournamentID JOIN TournamentOrg o ON o.OrgID = t.OrgID
WHERE l1.Events = 'Double' AND o.Level = 92;

-- Seed rows. Levels below 90 are individual tournaments; 91 and 92 are the men's and women's team events.

INSERT INTO Levels (Level, Name) VALUES
 (1, 'World Championships'), (2, 'Super Series Premier'), (3, 'Super Series'), (4, 'Grand Prix Gold'), (5, 'Grand Prix'),
 (91, 'Thomas Cup'), (92, 'Uber Cup');

-- Points per round, in ID order from the first round to the winner, for every level
INSERT INTO RankSystem (Level, Round, Point)
SELECT l.Level, r.Round, r.Base * (CASE WHEN l.Level > 90 THEN 4 ELSE 7 - l.Level END)
FROM Levels l,
     (SELECT 1 AS N, '1' AS Round, 50 AS Base UNION ALL SELECT 2, '2', 100 UNION ALL SELECT 3, '3', 200
      UNION ALL SELECT 4, 'Quarter', 400 UNION ALL SELECT 5, 'Semi', 700 UNION ALL SELECT 6, 'Runner Up', 1000
      UNION ALL SELECT 7, 'Winner', 1250) r
ORDER BY l.Level, r.N;

INSERT INTO Countries (CountryName, CountryCode, Region) VALUES
 ('China', 'CHN', 'Asia'), ('Indonesia', 'INA', 'Asia'), ('Malaysia', 'MAS', 'Asia'), ('Korea', 'KOR', 'Asia'),
 ('Japan', 'JPN', 'Asia'), ('India', 'IND', 'Asia'), ('Thailand', 'THA', 'Asia'),
 ('Denmark', 'DEN', 'Europe'), ('England', 'ENG', 'Europe'), ('Germany', 'GER', 'Europe'),
 ('Netherlands', 'NED', 'Europe'), ('Poland', 'POL', 'Europe'), ('France', 'FRA', 'Europe'),
 ('Nigeria', 'NGR', 'Africa'), ('South Africa', 'RSA', 'Africa'), ('Egypt', 'EGY', 'Africa'),
 ('United States', 'USA', 'Americas'), ('Canada', 'CAN', 'Americas'), ('Brazil', 'BRA', 'Americas'),
 ('Australia', 'AUS', 'Oceania'), ('New Zealand', 'NZL', 'Oceania');

INSERT INTO TournamentOrg (TournamentName, HostCountry, Level, Description) VALUES
 ('Thomas Cup', 0, 91, 'Men''s team championship'),
 ('Uber Cup', 0, 92, 'Women''s team championship'),
 ('World Championships', 0, 1, 'Individual world championships'),
 ('All England Open', 9, 2, 'Open championships'),
 ('China Open', 1, 3, 'Open championships'),
 ('Denmark Open', 8, 3, 'Open championships'),
 ('Malaysia Open', 3, 4, 'Open championships');

-- Sixteen players a country: PlayerID (CountryID - 1) * 16 + 1 to + 8 are men, + 9 to + 16 women
INSERT INTO Players (PlayerID, PlayerName, Gender, Birthday, CountryID, Injure, Retire)
WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 16)
SELECT (c.CountryID - 1) * 16 + n.i,
       c.CountryCode || CASE WHEN n.i <= 8 THEN ' Men ' || n.i ELSE ' Women ' || (n.i - 8) END,
       CASE WHEN n.i <= 8 THEN 'M' ELSE 'F' END,
       printf('%04d%02d%02d', 1984 + (c.CountryID * 7 + n.i * 3) % 14, 1 + (c.CountryID + n.i * 5) % 12, 1 + (c.CountryID * 3 + n.i * 11) % 28),
       c.CountryID, 0, 0
FROM Countries c, n ORDER BY 1;

-- Entries: every player plays singles; pairs of the same country play doubles. Skills run from 40
-- to 100, Performance 999999 is unranked.
INSERT INTO MS (PlayerID, Control, Speed, Stamina, Serve, Warmup, Consistence, Netshot, Defensive, Performance)
SELECT PlayerID, 'System', 40 + PlayerID * 17 % 61, 40 + PlayerID * 23 % 61, 40 + PlayerID * 29 % 61, 40 + PlayerID * 31 % 61,
       40 + PlayerID * 37 % 61, 40 + PlayerID * 41 % 61, 40 + PlayerID * 43 % 61, 999999
FROM Players WHERE Gender = 'M' ORDER BY PlayerID;

INSERT INTO WS (PlayerID, Control, Speed, Stamina, Serve, Warmup, Consistence, Netshot, Defensive, Performance)
SELECT PlayerID, 'System', 40 + PlayerID * 17 % 61, 40 + PlayerID * 23 % 61, 40 + PlayerID * 29 % 61, 40 + PlayerID * 31 % 61,
       40 + PlayerID * 37 % 61, 40 + PlayerID * 41 % 61, 40 + PlayerID * 43 % 61, 999999
FROM Players WHERE Gender = 'F' ORDER BY PlayerID;

INSERT INTO MD (PlayerID1, PlayerID2, Control, MixCountry, Speed, Stamina, Serve, Warmup, Consistence, Netshot, Defensive, Performance, EndParthner)
SELECT PlayerID, PlayerID + 1, 'System', 0, 40 + PlayerID * 19 % 61, 40 + PlayerID * 13 % 61, 40 + PlayerID * 47 % 61, 40 + PlayerID * 53 % 61,
       40 + PlayerID * 59 % 61, 40 + PlayerID * 11 % 61, 40 + PlayerID * 7 % 61, 999999, 0
FROM Players WHERE PlayerID % 16 IN (1, 3, 5, 7) ORDER BY PlayerID;

INSERT INTO WD (PlayerID1, PlayerID2, Control, MixCountry, Speed, Stamina, Serve, Warmup, Consistence, Netshot, Defensive, Performance, EndParthner)
SELECT PlayerID, PlayerID + 1, 'System', 0, 40 + PlayerID * 19 % 61, 40 + PlayerID * 13 % 61, 40 + PlayerID * 47 % 61, 40 + PlayerID * 53 % 61,
       40 + PlayerID * 59 % 61, 40 + PlayerID * 11 % 61, 40 + PlayerID * 7 % 61, 999999, 0
FROM Players WHERE PlayerID % 16 IN (9, 11, 13, 15) ORDER BY PlayerID;

INSERT INTO XD (PlayerID1, PlayerID2, Control, MixCountry, Speed, Stamina, Serve, Warmup, Consistence, Netshot, Defensive, Performance, EndParthner)
SELECT PlayerID, PlayerID + 8, 'System', 0, 40 + PlayerID * 19 % 61, 40 + PlayerID * 13 % 61, 40 + PlayerID * 47 % 61, 40 + PlayerID * 53 % 61,
       40 + PlayerID * 59 % 61, 40 + PlayerID * 11 % 61, 40 + PlayerID * 7 % 61, 999999, 0
FROM Players WHERE PlayerID % 16 IN (1, 2, 3, 4) ORDER BY PlayerID;
