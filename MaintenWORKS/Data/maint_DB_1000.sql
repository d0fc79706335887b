-- Plant template maint_DB_1000.sdf, copied by the new-plant code (PlantLoad) to
-- maint_DB_<N>.sdf, the plant's own database that AppDatabase.Collegamento(N) opens (Cnn) and
-- the typed table adapters use (My.Settings.MANUTENZIONEConnectionString).
-- SQLite compares table and column names without regard to case, as SQL Server Compact does:
-- names the code spells in several ways (Macchine/MACCHINE, ricambi/Ricambi, ...) are one table
-- here, with the columns of every spelling.
-- Keys are plain INT: the code computes the ids itself (New_* in AppDatabase, MAX()+1).

-- Plant row of this plant (PlantLoad new plant: INSERT id, name; kept file: UPDATE name;
-- main window tree: SELECT id, name WHERE id = PlantNum).
CREATE TABLE Plant (id INT PRIMARY KEY, name NVARCHAR(100));

-- AppDatabase numbering and lookups.
CREATE TABLE AI_Macchine              (IDMAC INT, IDReparto INT);
CREATE TABLE AI_Fornitori             (ID_Fornitore INT);
CREATE TABLE AI_RICAMBI               (Id_RICAMBIO INT);
CREATE TABLE AI_RICAMBI_MACCHINA      (ID_RICAMBIO INT);
CREATE TABLE AI_MOVIMENTI             (ID_RECORD INT);
CREATE TABLE AI_MAN_TEAM              (ID_RECORD INT);

-- Main window: tree (resource SQL), departments, machines, schedule, work hours.
CREATE TABLE Reparto (Rep_id SMALLINT NOT NULL, Rep_desc NVARCHAR(100), Rep_stab SMALLINT NOT NULL);
CREATE TABLE MACCHINE (
  mac_id INT, mac_desc NVARCHAR(100) NOT NULL DEFAULT '', mac_stab SMALLINT, mac_rep SMALLINT,
  mac_for SMALLINT, mac_codfor NVARCHAR(100), mac_prod SMALLINT, mac_codprod NVARCHAR(100),
  mac_descfor NVARCHAR(100), mac_umfreqman SMALLINT, mac_year INT,
  IdAsset INT, IdRep INT, PLANTNUM INT, PlantID INT
);
CREATE TABLE ANCILLARYASSETS (IdRep INT, PLANTNUM INT);
CREATE TABLE MANUTMACCHINA   (ID_MANUTMAC INT, IdMac INT, PlantNum INT, IdMacStatus INT, DataInizio DATETIME, DataFine DATETIME);
CREATE TABLE AssetState      (Id INT, PlantNum INT, Codice INT, ProdUscita INT);
CREATE TABLE STATUSWORKDAYS  (STATUSNUM INT, Monday BIT, Tuesday BIT, Wednesday BIT, Thursday BIT, Friday BIT, Saturday BIT, Sunday BIT);
CREATE TABLE MPREVTABLE      (Id_MPrev INT PRIMARY KEY, Titolo NVARCHAR(100), Numero_Stabilimento INT, Intervallo INT);
CREATE TABLE MPREVMAC        (IDMPREVMAC INT, IDMPREV INT, IDMAC INT, TYPE INT, Id_MPrev INT GENERATED ALWAYS AS (IDMPREV) VIRTUAL);
CREATE TABLE PartList        (IDSPARELIST INT, IdList INT, IdMacchina INT, SpareComment NVARCHAR(255));

-- Machine states (frmMacState, plain SQL; sm_* are the typed table's columns).
CREATE TABLE StatiMacchina (
  NumeroOrdine INT, IdMacchina INT, IdStato INT, DataStato DATETIME, OraStato INT,
  sm_id INT, sm_mac_id INT, sm_macstatus_id SMALLINT, sm_date_from DATETIME, sm_workdayhours SMALLINT
);
CREATE TABLE ProgrammaCicliMacchina (IdMacchina INT, Q5 BIT, Q10 BIT, Q20 BIT, Q50 BIT, X10 BIT, X20 BIT, X50 BIT);
CREATE INDEX ProgrammaIndex ON ProgrammaCicliMacchina (IdMacchina);

-- Spares (frmRicambi plain SQL, RicambiTableAdapter, typed Ricambi, Zoom).
-- Ric_rows holds the image extension; NULL or '' means none.
CREATE TABLE Ricambi (
  ric_id INT, ric_desc NVARCHAR(100) NOT NULL DEFAULT '', ric_codint NVARCHAR(10), ric_um SMALLINT,
  ric_marca INT, ric_partnum NVARCHAR(100), ric_categ INT, Ric_rows NVARCHAR(10),
  ID INT, Codice NVARCHAR(100), Peso NVARCHAR(50), IN_Giacenza SMALLINT, Prezzo INT, IN_Scorta NVARCHAR(50),
  IffUnidentifiable INT
);
CREATE TABLE marche      (mark_id INT PRIMARY KEY, mark_desc NVARCHAR(100) NOT NULL CONSTRAINT mark_desc_required CHECK (mark_desc <> ''));
CREATE TABLE categorie   (Cat_id INT PRIMARY KEY, Cat_desc NVARCHAR(100) NOT NULL CONSTRAINT Cat_desc_required CHECK (Cat_desc <> ''));

-- Suppliers (typed Fornitori for_*, adapter FORNITORI IDCFORNITORE/DITTA; Zoom For_id/For_desc
-- are for_id/for_desc).
CREATE TABLE Fornitori (
  for_id SMALLINT, for_desc NVARCHAR(100) NOT NULL UNIQUE CONSTRAINT for_desc_required CHECK (for_desc <> ''), for_indir NVARCHAR(100), for_cap NVARCHAR(10), "for_città" NVARCHAR(100),
  for_tel NVARCHAR(50), for_fax NVARCHAR(50), for_email NVARCHAR(100), for_web NVARCHAR(100), for_piva NVARCHAR(20),
  for_cfisc NVARCHAR(20), for_reftec NVARCHAR(100), for_refmec_cel NVARCHAR(50), for_refmec_email NVARCHAR(100),
  for_refele NVARCHAR(100), for_refele_tel NVARCHAR(50), for_refele_email NVARCHAR(100), for_refsoft NVARCHAR(100),
  for_refsoft_tel NVARCHAR(50), for_refsoft_email NVARCHAR(100), for_refcom NVARCHAR(100), for_refcom_tel NVARCHAR(50),
  for_refcom_email NVARCHAR(100), for_provincia NVARCHAR(50), for_costruttore BIT,
  IDCFORNITORE INT, DITTA NVARCHAR(100)
);
-- Spare/supplier link: adapter columns, then the typed Fornitori_Ricambi columns.
CREATE TABLE FORNITORI_RICAMBI (
  IDCRICAMBIO_FORNITURA INT, IDCFORNITORE INT, IDCRICAMBIO INT, ARTICOLO NVARCHAR(100), RIFERIMENTO NVARCHAR(100),
  ricfor_id INT, ric_id INT, for_id INT, for_cod NVARCHAR(100), for_desc NVARCHAR(100)
);
CREATE TABLE ANAGRAFICA_RICAMBI  (IDCRICAMBIO INT, CODICE NVARCHAR(100), COSTO FLOAT);
CREATE TABLE RICAMBI_ASSISTENZA  (IDCASSISTENZA INT, IDCFORNITORE INT, IDCRICAMBIO INT, DATA_ACQUISTO DATETIME);
CREATE TABLE FORNITORI_ASSOCIATI (IDCFORNITORE INT);

-- Typed table adapters with plain SQL (adapter columns, then the typed table's columns).
CREATE TABLE WorkDays (
  ID BIGINT, Mon BIT, Tue BIT, Wed BIT, Thu BIT, Fri BIT, Sat BIT, Sun BIT,
  wd_sm_id BIGINT, wd_lun BIT, wd_mar BIT, wd_mer BIT, wd_gio BIT, wd_ven BIT, wd_sab BIT, wd_dom BIT
);
CREATE TABLE MStat    (WorkDayID BIGINT, MUID INT);
CREATE TABLE ManuPrev (ManPrevID INT, ManPrevDesc NVARCHAR(100), MPrev_id INT, MPrev_desc NVARCHAR(100));
CREATE TABLE MPrevExec (
  MPEX_ID INT, MPEX_MP_ID INT, MPEX_UTEX_ID INT, MPEX_UTEX_AZ_ID INT, MPEX_TU_ID_OBB INT, MPEX_TU_ID_CODL INT,
  mpex_macman_id INT, mpex_team INT, mpex_spares INT, mpex_smid_start INT, mpex_smid_stop INT
);

-- GenericEdit.GetMaxIndex finds a table's first column in syscolumns/sysobjects.
CREATE VIEW sysobjects AS
  SELECT rowid AS id, name COLLATE NOCASE AS name FROM sqlite_master WHERE type IN ('table', 'view');
CREATE VIEW syscolumns AS
  SELECT m.rowid AS id, p.name AS name, p.cid + 1 AS colid
  FROM sqlite_master AS m, pragma_table_info(m.name) AS p WHERE m.type IN ('table', 'view');

-- Typed DataSet tables (MANUTENZIONEDataSet2) go below. Those whose names the plain SQL also
-- uses are above with their typed columns: Reparto, MACCHINE, StatiMacchina, Ricambi, Fornitori,
-- FORNITORI_RICAMBI (Fornitori_Ricambi), WorkDays, ManuPrev, MPrevExec.
CREATE TABLE Stabilimento     (stb_id SMALLINT NOT NULL PRIMARY KEY, stb_desc NVARCHAR(100) NOT NULL);
CREATE TABLE tbl_macstatus    (macstatus_id SMALLINT NOT NULL PRIMARY KEY, macstatus_desc NVARCHAR(100), macstatus_needhour BIT);
CREATE TABLE tbl_causmov      (causamov_id INT, causamov_desc NVARCHAR(100), causamov_varmag SMALLINT);
CREATE TABLE Manutentori      (manut_id INT NOT NULL, manut_nome NVARCHAR(100) NOT NULL, manut_cognome NVARCHAR(100) NOT NULL, manut_livello SMALLINT);
CREATE TABLE ManuPrevMac      (manmac_id INT NOT NULL, manmac_mprev_id INT, manmac_mac_id INT, manmac_freq INT);
CREATE TABLE Ricambi_Macchine (ricmac_id INT NOT NULL, ricmac_ric_id INT NOT NULL, ricmac_mac_id INT NOT NULL, ricmac_qtaxmac SMALLINT NOT NULL);
