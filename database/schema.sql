-- The dictionary database SOWPODS-Dictionary.accdb: the tables that SOWPODS_DictionaryDataSet
-- declares. An SQLite file, since the OleDb stand-in hands the program's SQL to SQLite.
CREATE TABLE SOWPODS2 (Word VARCHAR(15), WordValue SMALLINT, WordLength INTEGER);
CREATE TABLE Anagram_Match (Word VARCHAR(15), WordValue SMALLINT, WordLength INTEGER);
