-- Database1: the program's local file of leaders and sign-in details, read by column position.
CREATE TABLE tblContacts (
    ID INTEGER PRIMARY KEY,
    UserName TEXT,
    Score INTEGER,
    UserName1 TEXT,
    UserScore1 INTEGER,
    UserLocation TEXT,
    Email TEXT,
    Serial TEXT,
    UserName2 TEXT,
    UserScore2 INTEGER,
    MChoiceAddition1UserName TEXT,
    MChoiceAddition1UserScore INTEGER,
    ThirtyMinuteTimesTableUserName TEXT,
    ThirtyMinuteTimesTableUserScore INTEGER
);
INSERT INTO tblContacts VALUES (1, 'sam', 12, 'ava', 12, 'Leeds', 'pupil@school.example', 'none', 'leo', 12, 'mia', 12, 'noah', 12);
