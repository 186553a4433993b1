-- Stand-in of the host program JB2017: Db\KJV.mdb, its KJV translation (table Bible: the verse and
-- its text). A few verses, its text as the King James Version has it.
CREATE TABLE Bible (CV TEXT, Text TEXT);
INSERT INTO Bible VALUES ('Mat 1:1', 'The book of the generation of Jesus Christ, the son of David, the son of Abraham.');
INSERT INTO Bible VALUES ('Mat 5:3', 'Blessed are the poor in spirit: for theirs is the kingdom of heaven.');
INSERT INTO Bible VALUES ('Joh 3:16', 'For God so loved the world, that he gave his only begotten Son, that whosoever believeth in him should not perish, but have everlasting life.');
