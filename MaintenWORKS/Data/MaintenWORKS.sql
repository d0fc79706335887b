-- Registration data Data\MaintenWORKS.sdf (Registration). Created once: the file's creation
-- time is part of the installation code. Exactly one row, read without checking Read().
CREATE TABLE Business (
  RegCode NVARCHAR(16) NOT NULL DEFAULT '',
  Active  INT          NOT NULL DEFAULT 0,
  rndnum  INT          NOT NULL DEFAULT 0
);
INSERT INTO Business (RegCode, Active, rndnum) VALUES ('', 0, 0);
