-- Stand-in of the dictionary add-on QualenixDic2008 (a separate, paid product beside the
-- program's folder): help\support\Odainfo.mdb, its registration (table info). It answers "not
-- registered": F2 of row 1 is "jcbr". Only a test's own copy says otherwise; its volume databases
-- (Db\QualenixDic02..24.mdb) are a test's own too.
CREATE TABLE info (ID INTEGER PRIMARY KEY, F1 TEXT, F2 TEXT);
INSERT INTO info VALUES (1, '所有者：', 'jcbr');
INSERT INTO info VALUES (2, '項目2：', '');
INSERT INTO info VALUES (3, '項目3：', '');
INSERT INTO info VALUES (4, '項目4：', '');
INSERT INTO info VALUES (5, '項目5：', '');
INSERT INTO info VALUES (6, '項目6：', '');
INSERT INTO info VALUES (7, 'シリアル番号：', '');
INSERT INTO info VALUES (8, '項目8：', '');
INSERT INTO info VALUES (9, '項目9：', '');
INSERT INTO info VALUES (10, '項目10：', '');
INSERT INTO info VALUES (11, '登録日：', '');
INSERT INTO info VALUES (12, '項目12：', '');
