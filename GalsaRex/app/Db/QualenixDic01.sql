-- Db\QualenixDic01.mdb: volume 01 ("a") of the Greek dictionary, which ships with the program.
-- The table only: the dictionary's content is not part of this code. An entry is a row with its
-- number (stnb); the rows right after it with stnb 0 continue it.
CREATE TABLE QualenixDicF1 (oID INTEGER PRIMARY KEY, stnb TEXT, GOr TEXT, rtf TEXT);
