-- regning.mde: the settlement being made; OXMLGD holds one row a treatment to claim (therapist, patient, series,
-- treatment, K for a credit note of the claim KGUID).
CREATE TABLE OXMLGD (
  TID INT,
  PID INT,
  SID INT,
  BID INT,
  K YESNO DEFAULT 0,
  KGUID TEXT
);
