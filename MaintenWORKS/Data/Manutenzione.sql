-- Main database Data\Manutenzione.sdf (AppDatabase.MainConnect -> CnMain): the plant list.
-- id is read back (PlantLoad grid column 0 -> PlantNum) and never inserted. As the rowid it is
-- given MAX(id)+1, the same as point = MAX(point)+1 given by the new-plant code, so a plant's id
-- is the number of its file maint_DB_<N>.sdf.
CREATE TABLE Plant (
  id    INTEGER PRIMARY KEY,
  point INT,
  name  NVARCHAR(100)
);
