-- Stand-in of the host program JB2017: Db\NIV.mdb, its NIV translation (table Bible: the verse and
-- its text). A few verses, with a placeholder for their text.
CREATE TABLE Bible (CV TEXT, Text TEXT);
INSERT INTO Bible VALUES ('Mat 1:1', '（NIV マタイ1:1）');
INSERT INTO Bible VALUES ('Mat 5:3', '（NIV マタイ5:3）');
INSERT INTO Bible VALUES ('Joh 3:16', '（NIV ヨハネ3:16）');
