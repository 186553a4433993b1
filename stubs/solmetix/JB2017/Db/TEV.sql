-- Stand-in of the host program JB2017: Db\TEV.mdb, its TEV translation (table Bible: the verse and
-- its text). A few verses, with a placeholder for their text.
CREATE TABLE Bible (CV TEXT, Text TEXT);
INSERT INTO Bible VALUES ('Mat 1:1', '（TEV マタイ1:1）');
INSERT INTO Bible VALUES ('Mat 5:3', '（TEV マタイ5:3）');
INSERT INTO Bible VALUES ('Joh 3:16', '（TEV ヨハネ3:16）');
