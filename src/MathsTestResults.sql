-- MathsTestResults: the online catalog of pupils and leaderboards (SQL Server stand-in, SQLite dialect).
CREATE TABLE SerialKey (
    id INTEGER PRIMARY KEY,
    Email TEXT,
    Serial TEXT,
    Online TEXT,
    Offline TEXT,
    UserName TEXT,
    Location TEXT,
    School TEXT,
    Picture TEXT,
    Age INTEGER,
    Friend TEXT,
    Friend1 TEXT,
    Friend2 TEXT,
    Friend3 TEXT,
    Friend4 TEXT,
    Friend5 TEXT,
    Friend6 TEXT,
    Friend7 TEXT,
    Friend8 TEXT,
    Friend9 TEXT,
    Friend10 TEXT,
    Friend11 TEXT,
    Friend12 TEXT,
    Friend13 TEXT,
    Friend14 TEXT,
    Friend15 TEXT,
    Friend16 TEXT,
    Friend17 TEXT,
    Friend18 TEXT,
    Friend19 TEXT,
    Friend20 TEXT
);
-- A pupil with no serial: no key is ever made, so every sign-in runs as a trial.
INSERT INTO SerialKey (id, Email, Serial, UserName, Location, School, Age) VALUES (1, 'pupil@school.example', NULL, 'amy', 'Leeds', 'Park School', 9);
CREATE TABLE Users (id INTEGER PRIMARY KEY, UserName TEXT, UserLocation TEXT, UserScore INTEGER);
INSERT INTO Users VALUES (1, 'amy', 'Leeds', 41), (2, 'ben', 'York', 17), (3, 'cara', 'Bath', 33), (4, 'dev', 'Hull', 8), (5, 'ella', 'Derby', 25), (6, 'finn', 'Ely', 12), (7, 'gita', 'Wells', 29), (8, 'hugo', 'Ripon', 5), (9, 'isla', 'Truro', 38), (10, 'jack', 'Perth', 21);
CREATE TABLE SpeedSubtraction (id INTEGER PRIMARY KEY, UserNameSub TEXT, UserLocationSub TEXT, UseScoreSub INTEGER);
INSERT INTO SpeedSubtraction VALUES (1, 'ben', 'Bath', 17), (2, 'cara', 'Hull', 33), (3, 'dev', 'Derby', 8), (4, 'ella', 'Ely', 25), (5, 'finn', 'Wells', 12), (6, 'gita', 'Ripon', 29), (7, 'hugo', 'Truro', 5), (8, 'isla', 'Perth', 38), (9, 'jack', 'Leeds', 21), (10, 'amy', 'York', 41);
CREATE TABLE MultipleChoiceL1 (id INTEGER PRIMARY KEY, UserNameMC1 TEXT, UserLocationMC1 TEXT, UserScoreMC1 INTEGER);
INSERT INTO MultipleChoiceL1 VALUES (1, 'cara', 'Derby', 33), (2, 'dev', 'Ely', 8), (3, 'ella', 'Wells', 25), (4, 'finn', 'Ripon', 12), (5, 'gita', 'Truro', 29), (6, 'hugo', 'Perth', 5), (7, 'isla', 'Leeds', 38), (8, 'jack', 'York', 21), (9, 'amy', 'Bath', 41), (10, 'ben', 'Hull', 17);
CREATE TABLE TimesTablesThirtyMin (id INTEGER PRIMARY KEY, UserNameTimesTablesThirtyMin TEXT, UserLocationTimesTablesThirtyMin TEXT, UserScoreTimesTablesThirtyMin INTEGER);
INSERT INTO TimesTablesThirtyMin VALUES (1, 'dev', 'Wells', 8), (2, 'ella', 'Ripon', 25), (3, 'finn', 'Truro', 12), (4, 'gita', 'Perth', 29), (5, 'hugo', 'Leeds', 5), (6, 'isla', 'York', 38), (7, 'jack', 'Bath', 21), (8, 'amy', 'Hull', 41), (9, 'ben', 'Derby', 17), (10, 'cara', 'Ely', 33);
CREATE TABLE MCMultipL1 (id INTEGER PRIMARY KEY, MCMultipL1Name TEXT, MCMultipL1Location TEXT, MCMultipL1Sc INTEGER);
INSERT INTO MCMultipL1 VALUES (1, 'ella', 'Truro', 25), (2, 'finn', 'Perth', 12), (3, 'gita', 'Leeds', 29), (4, 'hugo', 'York', 5), (5, 'isla', 'Bath', 38), (6, 'jack', 'Hull', 21), (7, 'amy', 'Derby', 41), (8, 'ben', 'Ely', 17), (9, 'cara', 'Wells', 33), (10, 'dev', 'Ripon', 8);
