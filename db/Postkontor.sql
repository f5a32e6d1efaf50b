-- Postkontor.mde: postal places and country codes.
CREATE TABLE tbl_Landskoder (
  LandsKode TEXT PRIMARY KEY,
  Land TEXT
);

CREATE TABLE tbl_Poststeder (
  Postnr TEXT PRIMARY KEY,
  Poststed TEXT
);
