-- log.mde: the event log the front end writes; one row an event: A its time, B its code (1 and 2 authorised use,
-- 3 a failed login), C the user's id, D the patient's id.
CREATE TABLE log (
  A DATETIME,
  B INT,
  C TEXT(50),
  D INT
);
