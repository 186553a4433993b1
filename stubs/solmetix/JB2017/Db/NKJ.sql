-- Stand-in of the host program JB2017: Db\NKJ.mdb, its NKJV translation (table Bible: the verse and
-- its text). A few verses, with a placeholder for their text.
CREATE TABLE Bible (CV TEXT, Text TEXT);
INSERT INTO Bible VALUES ('Mat 1:1', '（NKJV マタイ1:1）');
INSERT INTO Bible VALUES ('Mat 5:3', '（NKJV マタイ5:3）');
INSERT INTO Bible VALUES ('Joh 3:16', '（NKJV ヨハネ3:16）');
