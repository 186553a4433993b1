-- help\support\JB2info.mdb: the program's registration (table info). The build turns this script
-- into the database. Shipped unregistered: F2 of row 1 is "evnorex" until Button6 or Button3 of
-- the registration screen copies the owner from JB2017 (rows 1-9), the serial (row 10) and the
-- date (row 11).
CREATE TABLE info (ID INTEGER PRIMARY KEY, F1 TEXT, F2 TEXT);
INSERT INTO info VALUES (1, '所有者：', 'evnorex');
INSERT INTO info VALUES (2, '項目2：', '');
INSERT INTO info VALUES (3, '項目3：', '');
INSERT INTO info VALUES (4, '項目4：', '');
INSERT INTO info VALUES (5, '項目5：', '');
INSERT INTO info VALUES (6, '項目6：', '');
INSERT INTO info VALUES (7, 'JB2017シリアル番号：', '');
INSERT INTO info VALUES (8, '項目8：', '');
INSERT INTO info VALUES (9, '項目9：', '');
INSERT INTO info VALUES (10, 'JBGシリアル番号：', '');
INSERT INTO info VALUES (11, '登録日：', '');
INSERT INTO info VALUES (12, '項目12：', '');
INSERT INTO info VALUES (13, '項目13：', '');
