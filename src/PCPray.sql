-- The prayer database (PCPray.mdb): its tables and the data it ships with. The build runs this
-- through sqlite3 to make the database beside the program when none is there.
CREATE TABLE Requests (RequestID INTEGER PRIMARY KEY AUTOINCREMENT, PrayChk BOOLEAN NOT NULL DEFAULT 0,
    Request TEXT, Topic TEXT, PCount INTEGER NOT NULL DEFAULT 0, LastDatePray TEXT, LastTimePray TEXT,
    Priority BOOLEAN NOT NULL DEFAULT 0, Answered BOOLEAN NOT NULL DEFAULT 0, ReqDate TEXT, ReqMemo TEXT);
CREATE TABLE Praise (PraiseID INTEGER PRIMARY KEY AUTOINCREMENT, Praise TEXT);
CREATE TABLE Topics (Topic TEXT);
CREATE TABLE Answers (AnswerID INTEGER PRIMARY KEY AUTOINCREMENT, Request TEXT, AnswerDate TEXT,
    Topic TEXT, PCount INTEGER NOT NULL DEFAULT 0, OrigDate TEXT, ReqMemo TEXT);

INSERT INTO Praise (Praise) VALUES ('Give thanks to the Lord, for He is good; His love endures forever.');
INSERT INTO Praise (Praise) VALUES ('Praise God for His faithfulness, new every morning.');
INSERT INTO Praise (Praise) VALUES ('Thank God for the people He has placed in your life.');
INSERT INTO Praise (Praise) VALUES ('Praise the Lord for the gift of His Son.');
INSERT INTO Praise (Praise) VALUES ('Thank God for the prayers He has already answered.');
INSERT INTO Praise (Praise) VALUES ('Praise God that nothing can separate us from His love.');

INSERT INTO Topics (Topic) VALUES ('Family');
INSERT INTO Topics (Topic) VALUES ('Friends');
INSERT INTO Topics (Topic) VALUES ('Health');
INSERT INTO Topics (Topic) VALUES ('Church');
INSERT INTO Topics (Topic) VALUES ('Missions');
INSERT INTO Topics (Topic) VALUES ('Work');
INSERT INTO Topics (Topic) VALUES ('Nation');
INSERT INTO Topics (Topic) VALUES ('Personal');

INSERT INTO Requests (Request, Topic, LastDatePray, LastTimePray, Priority, ReqDate, ReqMemo)
    VALUES ('Healing for Grandmother', 'Health', '12-01-2026', '0900', 1, '12-01-2026', 'Surgery is on Friday.');
INSERT INTO Requests (Request, Topic, LastDatePray, LastTimePray, ReqDate)
    VALUES ('Wisdom for our pastor', 'Church', '12-02-2026', '1830', '12-02-2026');
INSERT INTO Requests (Request, Topic, LastDatePray, LastTimePray, ReqDate)
    VALUES ('A new job for Tom', 'Work', '12-03-2026', '0715', '12-03-2026');

INSERT INTO Answers (Request, AnswerDate, Topic, PCount, OrigDate)
    VALUES ('Safe travel for the mission team', '11-20-2026', 'Missions', 12, '10-01-2026');
