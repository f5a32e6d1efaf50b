-- Postkontor.mde: postal places and country codes.
CREATE TABLE tbl_Landskoder (
  LandsKode TEXT PRIMARY KEY,
  Land TEXT
);
