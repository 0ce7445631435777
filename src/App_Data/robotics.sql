-- The iRobotics site's database: robots and their comments. ./start-site makes App_Data/robotics.db from it.
CREATE TABLE mastTable1 (
    ID INTEGER PRIMARY KEY,
    Robot_Name TEXT NOT NULL,
    Picture TEXT NOT NULL,
    Wins INTEGER NOT NULL DEFAULT 0,
    Losses INTEGER NOT NULL DEFAULT 0,
    Ranking INTEGER NOT NULL DEFAULT 0,
    Likes INTEGER NOT NULL DEFAULT 0,
    DateTimeAdded DATETIME
);
CREATE TABLE Comments (
    ID INTEGER PRIMARY KEY,
    Author TEXT,
    Comment TEXT,
    Title TEXT,
    RobotFCKID INTEGER REFERENCES mastTable1(ID)
);
INSERT INTO mastTable1 VALUES (1, 'Crusher', 'Pictures/Crusher.jpeg', 3, 1, 300, 5, '2026-11-02 10:00:00');
INSERT INTO mastTable1 VALUES (2, 'Blade', 'Pictures/Blade.jpeg', 1, 2, 100, 2, '2026-11-09 12:30:00');
INSERT INTO mastTable1 VALUES (3, 'Titan', 'Pictures/Titan.jpeg', 4, 0, 400, 9, '2026-11-16 09:15:00');
INSERT INTO mastTable1 VALUES (4, 'Sparky', 'Pictures/Sparky.jpeg', 0, 3, 0, 1, '2026-11-23 16:45:00');
-- The site's members, kept by SiteMembershipProvider (stubs/); Password holds a SHA-256 hash.
CREATE TABLE Members (
    UserName TEXT PRIMARY KEY COLLATE NOCASE,
    Password TEXT NOT NULL,
    Email TEXT,
    CreationDate DATETIME NOT NULL
);
