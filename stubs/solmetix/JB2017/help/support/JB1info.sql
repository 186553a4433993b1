-- Stand-in of the host program JB2017: help\support\JB1info.mdb, its registration (table info).
-- Unregistered, like the program's own JB2info.mdb as it ships: F2 of row 1 is "evnorex". F2 of
-- row 7 is the host's serial number. Only a test's own copy registers anyone.
CREATE TABLE info (ID INTEGER PRIMARY KEY, F1 TEXT, F2 TEXT);
INSERT INTO info VALUES (1, '所有者：', 'evnorex');
INSERT INTO info VALUES (2, '項目2：', '');
INSERT INTO info VALUES (3, '項目3：', '');
INSERT INTO info VALUES (4, '項目4：', '');
INSERT INTO info VALUES (5, '項目5：', '');
INSERT INTO info VALUES (6, '項目6：', '');
INSERT INTO info VALUES (7, 'シリアル番号：', '20175');
INSERT INTO info VALUES (8, '項目8：', '');
INSERT INTO info VALUES (9, '項目9：', '');
INSERT INTO info VALUES (10, '項目10：', '');
INSERT INTO info VALUES (11, '登録日：', '');
INSERT INTO info VALUES (12, '項目12：', '');
