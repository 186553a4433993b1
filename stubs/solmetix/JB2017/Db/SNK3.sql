-- Stand-in of the host program JB2017: Db\SNK3.mdb, its 新改訳改訂第3版 translation (table Bible: the verse and
-- its text). A few verses, with a placeholder for their text.
CREATE TABLE Bible (CV TEXT, Text TEXT);
INSERT INTO Bible VALUES ('Mat 1:1', '（新改訳改訂第3版 マタイ1:1）');
INSERT INTO Bible VALUES ('Mat 5:3', '（新改訳改訂第3版 マタイ5:3）');
INSERT INTO Bible VALUES ('Joh 3:16', '（新改訳改訂第3版 ヨハネ3:16）');
