-- UserData database in the DAO stand-in's format (SQLite): one row per stored raw data string.
-- The key refuses a repeated record; a field left empty counts as the same in both.
CREATE TABLE RawdataFields (Rawdata TEXT, field01 TEXT, field02 TEXT, field03 TEXT, field04 TEXT, field05 TEXT, field06 TEXT, field07 TEXT, field08 TEXT, field09 TEXT, field10 TEXT, field11 TEXT, field12 TEXT, field13 TEXT);
CREATE UNIQUE INDEX RawdataFieldsKey ON RawdataFields (ifnull(field01, ''), ifnull(field02, ''), ifnull(field03, ''), ifnull(field04, ''), ifnull(field05, ''), ifnull(field06, ''), ifnull(field07, ''), ifnull(field08, ''), ifnull(field09, ''), ifnull(field10, ''), ifnull(field11, ''), ifnull(field12, ''), ifnull(field13, ''));
