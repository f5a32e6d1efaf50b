-- AlraVio Terapeut_Instillinger.mdb: the settings beside the programs; tbl_DataBaseFil holds the main data file's path.
-- sqlite3 "AlraVio Terapeut_Instillinger.mdb" < db/Instillinger.sql
CREATE TABLE tbl_DataBaseFil (DataFilSti TEXT);
