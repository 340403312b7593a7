-- Reference and parameter database (APEX.mdb): the tables both parts read from the parameter
-- database. The *_Def tables hold one row per column of their target table; Line, ColMin and ColMax
-- place the field in the fixed-format file the Print* writers make (Dec decimals, numbers right-justified,
-- text left-justified; a monthly parameter X stands for X_01..X_12, one field width per month, and a soil
-- layer parameter repeats one field width per layer). Rows are given in the column order of each table.
BEGIN TRANSACTION;
CREATE TABLE tblAPEXCONT_Def (
  Parameter TEXT,
  Description TEXT,
  Units TEXT,
  DataType TEXT,
  Min Double,
  Max Double,
  [Default] TEXT,
  Required TEXT,
  Line INTEGER,
  ColMin INTEGER,
  ColMax INTEGER,
  Dec TEXT,
  Def TEXT
);
INSERT INTO tblAPEXCONT_Def VALUES ('CONT_ID', 'Control record number', NULL, 'Long', NULL, NULL, '1', 'Key', 9, 1, 8, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('CONT_NM', 'Control record name', NULL, 'Text(20)', NULL, NULL, 'Default', 'Yes', 9, 9, 28, NULL, NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('NBYR', 'Number of years of simulation', NULL, 'Long', NULL, NULL, '30', 'Yes', 1, 1, 8, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('IYR', 'Beginning year of simulation', NULL, 'Long', NULL, NULL, '1971', 'Yes', 1, 9, 16, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('IMO', 'Beginning month of simulation', NULL, 'Long', 1, 12, '1', 'Yes', 1, 17, 24, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('IDA', 'Beginning day of simulation', NULL, 'Long', 1, 31, '1', 'Yes', 1, 25, 32, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('IPD', 'Output print period code (2 or less yearly, more than 2 monthly)', NULL, 'Long', NULL, NULL, '1', 'Yes', 1, 33, 40, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('NGN', 'Weather input code (0 or -1 generated; 1 precipitation, 2 temperature, 3 solar radiation, 4 wind, 5 relative humidity read)', NULL, 'Long', NULL, NULL, '0', 'Yes', 1, 41, 48, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('IGN', 'IGN', NULL, 'Long', NULL, NULL, '0', 'Yes', 1, 49, 56, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('IGSD', 'IGSD', NULL, 'Long', NULL, NULL, '0', 'Yes', 1, 57, 64, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('LPYR', 'LPYR', NULL, 'Long', NULL, NULL, '0', 'Yes', 1, 65, 72, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('IET', 'IET', NULL, 'Long', NULL, NULL, '0', 'Yes', 1, 73, 80, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('ISCN', 'ISCN', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 1, 8, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('ITYP', 'ITYP', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 9, 16, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('ISTA', 'ISTA', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 17, 24, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('IHUS', 'IHUS', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 25, 32, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('NVCN', 'NVCN', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 33, 40, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('INFL', 'INFL', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 41, 48, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('MASP', 'MASP', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 49, 56, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('IERT', 'IERT', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 57, 64, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('LBP', 'LBP', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 65, 72, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('NUPC', 'NUPC', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 73, 80, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('MNUL', 'MNUL', NULL, 'Long', NULL, NULL, '0', 'Yes', 3, 1, 8, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('LPD', 'LPD', NULL, 'Long', NULL, NULL, '0', 'Yes', 3, 9, 16, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('MSCP', 'MSCP', NULL, 'Long', NULL, NULL, '0', 'Yes', 3, 17, 24, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('ISLF', 'ISLF', NULL, 'Long', NULL, NULL, '0', 'Yes', 3, 25, 32, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('NAQ', 'NAQ', NULL, 'Long', NULL, NULL, '0', 'Yes', 3, 33, 40, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('IHY', 'IHY', NULL, 'Long', NULL, NULL, '0', 'Yes', 3, 41, 48, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('ICO2', 'ICO2', NULL, 'Long', NULL, NULL, '0', 'Yes', 3, 49, 56, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('ISW', 'ISW', NULL, 'Long', NULL, NULL, '0', 'Yes', 3, 57, 64, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('IGMX', 'IGMX', NULL, 'Long', NULL, NULL, '0', 'Yes', 3, 65, 72, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('IDIR', 'IDIR', NULL, 'Long', NULL, NULL, '0', 'Yes', 3, 73, 80, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('ISAP', 'ISAP', NULL, 'Long', NULL, NULL, '0', 'Yes', 4, 1, 8, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('RCN0', 'RCN0', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 9, 16, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('CO20', 'CO20', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 17, 24, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('CQN', 'CQN', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 25, 32, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('PSTX', 'PSTX', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 33, 40, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('BTA', 'BTA', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 41, 48, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('EXPK', 'EXPK', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 49, 56, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('QG', 'QG', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 57, 64, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('QCF', 'QCF', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 65, 72, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('CHSO', 'CHSO', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 73, 80, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('BWD', 'BWD', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 1, 8, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('FCW', 'FCW', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 9, 16, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('FPSC', 'FPSC', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 17, 24, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('GWSO', 'GWSO', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 25, 32, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('RFTO', 'RFTO', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 33, 40, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('RFPO', 'RFPO', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 41, 48, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('SATO', 'SATO', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 49, 56, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('FL', 'FL', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 57, 64, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('FW', 'FW', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 65, 72, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('ANG', 'ANG', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 73, 80, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('UXP', 'UXP', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 1, 8, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('DIAM', 'DIAM', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 9, 16, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('ACW', 'ACW', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 17, 24, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('GZLO', 'GZLO', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 25, 32, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('BXCT', 'BXCT', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 33, 40, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('BYCT', 'BYCT', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 41, 48, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('DTHY', 'DTHY', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 49, 56, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('QTH', 'QTH', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 57, 64, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('STND', 'STND', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 65, 72, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('PCO0', 'PCO0', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 73, 80, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('RCO0', 'RCO0', NULL, 'Double', NULL, NULL, '0', 'Yes', 7, 1, 8, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('CSLT', 'CSLT', NULL, 'Double', NULL, NULL, '0', 'Yes', 7, 9, 16, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('CPV0', 'CPV0', NULL, 'Double', NULL, NULL, '0', 'Yes', 7, 17, 24, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('CPH0', 'CPH0', NULL, 'Double', NULL, NULL, '0', 'Yes', 7, 25, 32, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('DZDN', 'DZDN', NULL, 'Double', NULL, NULL, '0', 'Yes', 7, 33, 40, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('DTG', 'DTG', NULL, 'Double', NULL, NULL, '0', 'Yes', 7, 41, 48, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('YWI', 'YWI', NULL, 'Double', NULL, NULL, '0', 'Yes', 7, 49, 56, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('RTNO', 'RTNO', NULL, 'Double', NULL, NULL, '0', 'Yes', 7, 57, 64, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('DRV', 'DRV', NULL, 'Double', NULL, NULL, '0', 'Yes', 7, 65, 72, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('IMW', 'IMW', NULL, 'Long', NULL, NULL, '0', 'Yes', 7, 73, 80, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('IOX', 'IOX', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 1, 8, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('IDNT', 'IDNT', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 9, 16, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('IAZM', 'IAZM', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 17, 24, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('IPAT', 'IPAT', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 25, 32, '2', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('IHRD', 'IHRD', NULL, 'Long', NULL, NULL, '0', 'Yes', 8, 33, 40, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('IWTB', 'IWTB', NULL, 'Long', NULL, NULL, '0', 'Yes', 8, 41, 48, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('IPRK', 'IPRK', NULL, 'Long', NULL, NULL, '0', 'Yes', 8, 49, 56, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('ICP', 'ICP', NULL, 'Long', NULL, NULL, '0', 'Yes', 8, 57, 64, '0', NULL);
INSERT INTO tblAPEXCONT_Def VALUES ('NTV', 'NTV', NULL, 'Long', NULL, NULL, '0', 'Yes', 8, 65, 72, '0', NULL);
CREATE TABLE tblAPEXSITE_Def (
  Parameter TEXT,
  Description TEXT,
  Units TEXT,
  DataType TEXT,
  Min Double,
  Max Double,
  [Default] TEXT,
  Required TEXT,
  Line INTEGER,
  ColMin INTEGER,
  ColMax INTEGER,
  Dec TEXT,
  Def TEXT
);
INSERT INTO tblAPEXSITE_Def VALUES ('SITE_ID', 'Site number (outlet)', NULL, 'Long', NULL, NULL, 'NA', 'Key', 1, 1, 8, '0', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('Cmt1', 'Site description', NULL, 'Text(20)', NULL, NULL, 'NA', 'Yes', 1, 9, 28, NULL, NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('Cmt2', 'Site file name', NULL, 'Text(12)', NULL, NULL, 'NA', 'Yes', NULL, NULL, NULL, NULL, NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('Cmt3', 'Site comment (outlet)', NULL, 'Text(20)', NULL, NULL, 'NA', 'Yes', 1, 29, 48, NULL, NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('YLAT', 'Latitude of the site', 'deg', 'Double', -90, 90, '0', 'Yes', 2, 1, 10, '4', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('YLOG', 'Longitude of the site', 'deg', 'Double', -180, 180, '0', 'Yes', 2, 11, 20, '4', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('ELEV', 'Elevation of the site', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 21, 28, '2', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('APM', 'APM', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 29, 36, '2', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('CO2X', 'CO2X', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 37, 44, '2', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('CQNX', 'CQNX', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 45, 52, '2', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('RFNX', 'RFNX', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 53, 60, '2', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('UPR', 'UPR', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 61, 68, '2', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('UNR', 'UNR', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 69, 76, '2', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('FIR0', 'FIR0', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 1, 8, '2', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('GWSP', 'GWSP', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 9, 16, '2', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('BCHL', 'BCHL', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 17, 24, '2', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('BCHS', 'BCHS', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 25, 32, '2', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('Cmt6', 'Cmt6', NULL, 'Text(20)', NULL, NULL, '', 'Yes', 1, 49, 68, NULL, NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('IWPM_1', 'Monthly weather station 1', NULL, 'Long', NULL, NULL, '0', 'Yes', 4, 1, 8, '0', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('IWPM_2', 'Monthly weather station 2', NULL, 'Long', NULL, NULL, '0', 'Yes', 4, 9, 16, '0', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('IWPM_3', 'Monthly weather station 3', NULL, 'Long', NULL, NULL, '0', 'Yes', 4, 17, 24, '0', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('IWPM_4', 'Monthly weather station 4', NULL, 'Long', NULL, NULL, '0', 'Yes', 4, 25, 32, '0', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('IWPM_5', 'Monthly weather station 5', NULL, 'Long', NULL, NULL, '0', 'Yes', 4, 33, 40, '0', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('IWPM_6', 'Monthly weather station 6', NULL, 'Long', NULL, NULL, '0', 'Yes', 4, 41, 48, '0', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('IWPM_7', 'Monthly weather station 7', NULL, 'Long', NULL, NULL, '0', 'Yes', 4, 49, 56, '0', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('IWPM_8', 'Monthly weather station 8', NULL, 'Long', NULL, NULL, '0', 'Yes', 4, 57, 64, '0', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('IWPM_9', 'Monthly weather station 9', NULL, 'Long', NULL, NULL, '0', 'Yes', 4, 65, 72, '0', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('IWPM_10', 'Monthly weather station 10', NULL, 'Long', NULL, NULL, '0', 'Yes', 4, 73, 80, '0', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('FWSA_1', 'Area fraction of weather station 1', NULL, 'Double', 0, 1, '0', 'Yes', 5, 1, 8, '2', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('FWSA_2', 'Area fraction of weather station 2', NULL, 'Double', 0, 1, '0', 'Yes', 5, 9, 16, '2', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('FWSA_3', 'Area fraction of weather station 3', NULL, 'Double', 0, 1, '0', 'Yes', 5, 17, 24, '2', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('FWSA_4', 'Area fraction of weather station 4', NULL, 'Double', 0, 1, '0', 'Yes', 5, 25, 32, '2', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('FWSA_5', 'Area fraction of weather station 5', NULL, 'Double', 0, 1, '0', 'Yes', 5, 33, 40, '2', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('FWSA_6', 'Area fraction of weather station 6', NULL, 'Double', 0, 1, '0', 'Yes', 5, 41, 48, '2', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('FWSA_7', 'Area fraction of weather station 7', NULL, 'Double', 0, 1, '0', 'Yes', 5, 49, 56, '2', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('FWSA_8', 'Area fraction of weather station 8', NULL, 'Double', 0, 1, '0', 'Yes', 5, 57, 64, '2', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('FWSA_9', 'Area fraction of weather station 9', NULL, 'Double', 0, 1, '0', 'Yes', 5, 65, 72, '2', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('FWSA_10', 'Area fraction of weather station 10', NULL, 'Double', 0, 1, '0', 'Yes', 5, 73, 80, '2', NULL);
INSERT INTO tblAPEXSITE_Def VALUES ('FPSO1', 'FPSO1', NULL, 'Text(12)', NULL, NULL, '', 'Yes', 6, 1, 12, NULL, NULL);
CREATE TABLE tblSUBAREA_Def (
  Parameter TEXT,
  Description TEXT,
  Units TEXT,
  DataType TEXT,
  Min Double,
  Max Double,
  [Default] TEXT,
  Required TEXT,
  Line INTEGER,
  ColMin INTEGER,
  ColMax INTEGER,
  Dec TEXT,
  Def TEXT
);
INSERT INTO tblSUBAREA_Def VALUES ('SUBFILE', 'Subarea file name', NULL, 'Text(12)', NULL, NULL, 'NA', 'Yes', NULL, NULL, NULL, NULL, NULL);
INSERT INTO tblSUBAREA_Def VALUES ('SNUM', 'Subarea number', NULL, 'Long', NULL, NULL, 'NA', 'Key', 1, 1, 8, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('SORDER', 'Subarea routing order', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 1, 8, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('TITLE', 'Subarea title', NULL, 'Text(20)', NULL, NULL, '', 'Yes', 1, 9, 28, NULL, NULL);
INSERT INTO tblSUBAREA_Def VALUES ('INPS', 'Soil number (APEXSOIL_COMP SID)', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 9, 16, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('IOPS', 'Operation schedule number (tblOPSCCOM OPS_ID)', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 17, 24, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('IOW', 'Owner number', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 25, 32, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('II', 'Herd number', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 33, 40, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('IAPL', 'IAPL', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 41, 48, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('IFLS', 'IFLS', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 49, 56, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('NVCN', 'NVCN', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 57, 64, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('IWTH', 'Daily weather station number', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 65, 72, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('IPTS', 'Point source number', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 73, 80, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('ISAO', 'ISAO', NULL, 'Long', NULL, NULL, '0', 'Yes', 3, 1, 8, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('LUNS', 'Land use number for the hydrologic group', NULL, 'Long', NULL, NULL, '0', 'Yes', 3, 9, 16, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('IMW', 'IMW', NULL, 'Long', NULL, NULL, '0', 'Yes', 3, 17, 24, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('SNO', 'SNO', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 25, 32, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('STDO', 'STDO', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 33, 40, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('YCT', 'Latitude of the subarea centroid', 'deg', 'Double', -90, 90, '0', 'Yes', 3, 41, 50, '4', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('XCT', 'Longitude of the subarea centroid', 'deg', 'Double', -180, 180, '0', 'Yes', 3, 51, 60, '4', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('WSA', 'Subarea area (negative joins the subareas before it)', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 1, 8, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('CHL', 'Channel length', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 9, 16, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('CHD', 'Channel depth', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 17, 24, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('CHS', 'Channel slope', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 25, 32, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('CHN', 'CHN', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 33, 40, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('SLP', 'Land slope', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 41, 48, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('SPLG', 'Slope length', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 49, 56, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('UPN', 'UPN', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 57, 64, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('FFPQ', 'FFPQ', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 65, 72, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('URBF', 'URBF', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 73, 80, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RCHL', 'Reach length', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 81, 88, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RCHD', 'Reach depth', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 89, 96, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RCBW', 'RCBW', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 1, 8, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RCTW', 'Reach top width', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 9, 16, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RCHS', 'Reach slope', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 17, 24, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RCHN', 'RCHN', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 25, 32, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RCHC', 'RCHC', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 33, 40, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RCHK', 'RCHK', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 41, 48, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RFPW', 'RFPW', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 49, 56, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RFPL', 'RFPL', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 57, 64, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RSEE', 'RSEE', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 65, 72, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RSAE', 'RSAE', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 73, 80, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RSVE', 'RSVE', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 81, 88, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RSEP', 'RSEP', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 89, 96, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RSAP', 'RSAP', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 1, 8, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RSVP', 'RSVP', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 9, 16, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RSV', 'RSV', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 17, 24, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RSRR', 'RSRR', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 25, 32, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RSYS', 'RSYS', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 33, 40, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RSYN', 'RSYN', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 41, 48, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RSHC', 'RSHC', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 49, 56, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RSDP', 'RSDP', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 57, 64, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RSBD', 'RSBD', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 65, 72, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('PCOF', 'PCOF', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 73, 80, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('BCOF', 'BCOF', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 81, 88, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('BFFL', 'BFFL', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 89, 96, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('NIRR', 'NIRR', NULL, 'Long', NULL, NULL, '0', 'Yes', 7, 1, 8, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('IRR', 'IRR', NULL, 'Long', NULL, NULL, '0', 'Yes', 7, 9, 16, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('IRI', 'IRI', NULL, 'Long', NULL, NULL, '0', 'Yes', 7, 17, 24, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('IFA', 'IFA', NULL, 'Long', NULL, NULL, '0', 'Yes', 7, 25, 32, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('LM', 'LM', NULL, 'Long', NULL, NULL, '0', 'Yes', 7, 33, 40, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('IFD', 'IFD', NULL, 'Long', NULL, NULL, '0', 'Yes', 7, 41, 48, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('IDR', 'IDR', NULL, 'Long', NULL, NULL, '0', 'Yes', 7, 49, 56, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('IDF1', 'Fertilizer number 1', NULL, 'Long', NULL, NULL, '0', 'Yes', 7, 57, 64, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('IDF2', 'Fertilizer number 2', NULL, 'Long', NULL, NULL, '0', 'Yes', 7, 65, 72, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('IDF3', 'Fertilizer number 3', NULL, 'Long', NULL, NULL, '0', 'Yes', 7, 73, 80, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('IDF4', 'Fertilizer number 4', NULL, 'Long', NULL, NULL, '0', 'Yes', 7, 81, 88, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('IDF5', 'Fertilizer number 5', NULL, 'Long', NULL, NULL, '0', 'Yes', 7, 89, 96, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('BIR', 'BIR', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 1, 8, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('EFI', 'EFI', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 9, 16, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('VIMX', 'VIMX', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 17, 24, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('ARMN', 'ARMN', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 25, 32, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('ARMX', 'ARMX', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 33, 40, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('BFT', 'BFT', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 41, 48, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('FNP4', 'FNP4', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 49, 56, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('FMX', 'FMX', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 57, 64, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('DRT', 'DRT', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 65, 72, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('FDSF', 'FDSF', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 73, 80, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('PEC', 'PEC', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 81, 88, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('DALG', 'DALG', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 89, 96, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('VLGN', 'VLGN', NULL, 'Double', NULL, NULL, '0', 'Yes', 9, 1, 8, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('COWW', 'COWW', NULL, 'Double', NULL, NULL, '0', 'Yes', 9, 9, 16, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('DDLG', 'DDLG', NULL, 'Double', NULL, NULL, '0', 'Yes', 9, 17, 24, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('SOLQ', 'SOLQ', NULL, 'Double', NULL, NULL, '0', 'Yes', 9, 25, 32, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('SFLG', 'SFLG', NULL, 'Double', NULL, NULL, '0', 'Yes', 9, 33, 40, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('FNP2', 'FNP2', NULL, 'Double', NULL, NULL, '0', 'Yes', 9, 41, 48, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('FNP5', 'FNP5', NULL, 'Double', NULL, NULL, '0', 'Yes', 9, 49, 56, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('NY_1', 'NY_1', NULL, 'Long', NULL, NULL, '0', 'Yes', 9, 57, 64, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('NY_2', 'NY_2', NULL, 'Long', NULL, NULL, '0', 'Yes', 9, 65, 72, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('NY_3', 'NY_3', NULL, 'Long', NULL, NULL, '0', 'Yes', 9, 73, 80, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('NY_4', 'NY_4', NULL, 'Long', NULL, NULL, '0', 'Yes', 9, 81, 88, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('NY_5', 'NY_5', NULL, 'Long', NULL, NULL, '0', 'Yes', 9, 89, 96, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('NY_6', 'NY_6', NULL, 'Long', NULL, NULL, '0', 'Yes', 10, 1, 8, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('NY_7', 'NY_7', NULL, 'Long', NULL, NULL, '0', 'Yes', 10, 9, 16, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('NY_8', 'NY_8', NULL, 'Long', NULL, NULL, '0', 'Yes', 10, 17, 24, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('NY_9', 'NY_9', NULL, 'Long', NULL, NULL, '0', 'Yes', 10, 25, 32, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('NY_10', 'NY_10', NULL, 'Long', NULL, NULL, '0', 'Yes', 10, 33, 40, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('XTP_1', 'XTP_1', NULL, 'Double', NULL, NULL, '0', 'Yes', 10, 41, 48, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('XTP_2', 'XTP_2', NULL, 'Double', NULL, NULL, '0', 'Yes', 10, 49, 56, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('XTP_3', 'XTP_3', NULL, 'Double', NULL, NULL, '0', 'Yes', 10, 57, 64, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('XTP_4', 'XTP_4', NULL, 'Double', NULL, NULL, '0', 'Yes', 10, 65, 72, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('XTP_5', 'XTP_5', NULL, 'Double', NULL, NULL, '0', 'Yes', 10, 73, 80, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('XTP_6', 'XTP_6', NULL, 'Double', NULL, NULL, '0', 'Yes', 10, 81, 88, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('XTP_7', 'XTP_7', NULL, 'Double', NULL, NULL, '0', 'Yes', 10, 89, 96, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('XTP_8', 'XTP_8', NULL, 'Double', NULL, NULL, '0', 'Yes', 11, 1, 8, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('XTP_9', 'XTP_9', NULL, 'Double', NULL, NULL, '0', 'Yes', 11, 9, 16, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('XTP_10', 'XTP_10', NULL, 'Double', NULL, NULL, '0', 'Yes', 11, 17, 24, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('LANDUSE', 'Land use (crop code CPNM)', NULL, 'Text(4)', NULL, NULL, 'NA', 'Yes', 1, 29, 36, NULL, NULL);
INSERT INTO tblSUBAREA_Def VALUES ('SAT1', 'SAT1', NULL, 'Double', NULL, NULL, '0', 'Yes', 11, 25, 32, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('FPS1', 'FPS1', NULL, 'Double', NULL, NULL, '0', 'Yes', 11, 33, 40, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('SAEL', 'SAEL', NULL, 'Double', NULL, NULL, '0', 'Yes', 11, 41, 48, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('WTMN', 'WTMN', NULL, 'Double', NULL, NULL, '0', 'Yes', 11, 49, 56, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('WTMX', 'WTMX', NULL, 'Double', NULL, NULL, '0', 'Yes', 11, 57, 64, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('WTBL', 'WTBL', NULL, 'Double', NULL, NULL, '0', 'Yes', 11, 65, 72, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('GWST', 'GWST', NULL, 'Double', NULL, NULL, '0', 'Yes', 11, 73, 80, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('GWMX', 'GWMX', NULL, 'Double', NULL, NULL, '0', 'Yes', 11, 81, 88, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RFTT', 'RFTT', NULL, 'Double', NULL, NULL, '0', 'Yes', 11, 89, 96, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('RFPK', 'RFPK', NULL, 'Double', NULL, NULL, '0', 'Yes', 12, 1, 8, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('IRRW', 'IRRW', NULL, 'Double', NULL, NULL, '0', 'Yes', 12, 9, 16, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('IRRS', 'IRRS', NULL, 'Double', NULL, NULL, '0', 'Yes', 12, 17, 24, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('IDF6', 'Fertilizer number 6', NULL, 'Long', NULL, NULL, '0', 'Yes', 12, 25, 32, '0', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('AZM', 'AZM', NULL, 'Double', NULL, NULL, '0', 'Yes', 12, 33, 40, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('FL', 'FL', NULL, 'Double', NULL, NULL, '0', 'Yes', 12, 41, 48, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('FW', 'FW', NULL, 'Double', NULL, NULL, '0', 'Yes', 12, 49, 56, '2', NULL);
INSERT INTO tblSUBAREA_Def VALUES ('ANGL', 'ANGL', NULL, 'Double', NULL, NULL, '0', 'Yes', 12, 57, 64, '2', NULL);
CREATE TABLE tblSOIL_COMP_Def (
  Parameter TEXT,
  Description TEXT,
  Units TEXT,
  DataType TEXT,
  Min Double,
  Max Double,
  [Default] TEXT,
  Required TEXT,
  Line INTEGER,
  ColMin INTEGER,
  ColMax INTEGER,
  Dec TEXT,
  Def TEXT
);
INSERT INTO tblSOIL_COMP_Def VALUES ('SID', 'Soil number', NULL, 'Long', NULL, NULL, 'NA', 'Key', 2, 1, 8, '0', NULL);
INSERT INTO tblSOIL_COMP_Def VALUES ('NLAYER', 'Number of soil layers', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 9, 16, '0', NULL);
INSERT INTO tblSOIL_COMP_Def VALUES ('SNAM', 'Soil name', NULL, 'Text(20)', NULL, NULL, 'NA', 'Yes', 1, 1, 20, NULL, NULL);
INSERT INTO tblSOIL_COMP_Def VALUES ('SALB', 'Soil albedo', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 17, 24, '2', NULL);
INSERT INTO tblSOIL_COMP_Def VALUES ('HSG', 'Hydrologic soil group', NULL, 'Text(1)', NULL, NULL, '', 'Yes', 2, 25, 32, NULL, NULL);
INSERT INTO tblSOIL_COMP_Def VALUES ('FFC', 'FFC', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 33, 40, '2', NULL);
INSERT INTO tblSOIL_COMP_Def VALUES ('TSLA', 'TSLA', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 41, 48, '0', NULL);
INSERT INTO tblSOIL_COMP_Def VALUES ('XIDS', 'XIDS', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 49, 56, '2', NULL);
INSERT INTO tblSOIL_COMP_Def VALUES ('RTN1', 'RTN1', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 57, 64, '2', NULL);
INSERT INTO tblSOIL_COMP_Def VALUES ('XIDK', 'XIDK', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 65, 72, '2', NULL);
INSERT INTO tblSOIL_COMP_Def VALUES ('ZQT', 'ZQT', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 73, 80, '2', NULL);
INSERT INTO tblSOIL_COMP_Def VALUES ('ZF', 'ZF', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 1, 8, '2', NULL);
INSERT INTO tblSOIL_COMP_Def VALUES ('ZTK', 'ZTK', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 9, 16, '2', NULL);
INSERT INTO tblSOIL_COMP_Def VALUES ('FBM', 'FBM', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 17, 24, '2', NULL);
INSERT INTO tblSOIL_COMP_Def VALUES ('FHP', 'FHP', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 25, 32, '2', NULL);
CREATE TABLE tblSOIL_LAYER_Def (
  ID INTEGER,
  Parameter TEXT,
  Description TEXT,
  Units TEXT,
  DataType TEXT,
  Min Double,
  Max Double,
  [Default] TEXT,
  Required TEXT,
  Line INTEGER,
  ColMin INTEGER,
  ColMax INTEGER,
  Dec TEXT,
  Def TEXT
);
INSERT INTO tblSOIL_LAYER_Def VALUES (1, 'SLID', 'Soil layer record number', NULL, 'Long', NULL, NULL, 'NA', 'Key', NULL, NULL, NULL, '0', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (2, 'SID', 'Soil number', NULL, 'Long', NULL, NULL, 'NA', 'Yes', NULL, NULL, NULL, '0', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (3, 'LAYER', 'Layer number', NULL, 'Long', NULL, NULL, 'NA', 'Yes', 1, 1, 8, '0', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (4, 'Z', 'Depth to the bottom of the layer', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (5, 'BD', 'Bulk density', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (6, 'UW', 'UW', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (7, 'FC', 'FC', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (8, 'SAN', 'Sand content', NULL, 'Double', 0, 100, '0', 'Yes', 6, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (9, 'SIL', 'Silt content', NULL, 'Double', 0, 100, '0', 'Yes', 7, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (10, 'WN', 'WN', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (11, 'PH', 'PH', NULL, 'Double', NULL, NULL, '0', 'Yes', 9, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (12, 'SMB', 'SMB', NULL, 'Double', NULL, NULL, '0', 'Yes', 10, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (13, 'WOC', 'Organic carbon content', NULL, 'Double', NULL, NULL, '0', 'Yes', 11, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (14, 'CAC', 'CAC', NULL, 'Double', NULL, NULL, '0', 'Yes', 12, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (15, 'CEC', 'CEC', NULL, 'Double', NULL, NULL, '0', 'Yes', 13, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (16, 'ROK', 'Rock fragment content', NULL, 'Double', 0, 100, '0', 'Yes', 14, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (17, 'CNDS', 'CNDS', NULL, 'Double', NULL, NULL, '0', 'Yes', 15, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (18, 'SSF', 'SSF', NULL, 'Double', NULL, NULL, '0', 'Yes', 16, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (19, 'RSD', 'RSD', NULL, 'Double', NULL, NULL, '0', 'Yes', 17, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (20, 'BDD', 'BDD', NULL, 'Double', NULL, NULL, '0', 'Yes', 18, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (21, 'PSP', 'PSP', NULL, 'Double', NULL, NULL, '0', 'Yes', 19, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (22, 'SATC', 'Saturated conductivity', NULL, 'Double', NULL, NULL, '0', 'Yes', 20, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (23, 'HCL', 'HCL', NULL, 'Double', NULL, NULL, '0', 'Yes', 21, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (24, 'WPO', 'WPO', NULL, 'Double', NULL, NULL, '0', 'Yes', 22, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (25, 'EXCK', 'EXCK', NULL, 'Double', NULL, NULL, '0', 'Yes', 23, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (26, 'ECND', 'Electrical conductivity', NULL, 'Double', NULL, NULL, '0', 'Yes', 24, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (27, 'STFR', 'STFR', NULL, 'Double', NULL, NULL, '0', 'Yes', 25, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (28, 'ST', 'ST', NULL, 'Double', NULL, NULL, '0', 'Yes', 26, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (29, 'CPRV', 'CPRV', NULL, 'Double', NULL, NULL, '0', 'Yes', 27, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (30, 'CPRH', 'CPRH', NULL, 'Double', NULL, NULL, '0', 'Yes', 28, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (31, 'WLS', 'WLS', NULL, 'Double', NULL, NULL, '0', 'Yes', 29, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (32, 'WLM', 'WLM', NULL, 'Double', NULL, NULL, '0', 'Yes', 30, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (33, 'WLSL', 'WLSL', NULL, 'Double', NULL, NULL, '0', 'Yes', 31, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (34, 'WLSC', 'WLSC', NULL, 'Double', NULL, NULL, '0', 'Yes', 32, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (35, 'WLMC', 'WLMC', NULL, 'Double', NULL, NULL, '0', 'Yes', 33, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (36, 'WLSLC', 'WLSLC', NULL, 'Double', NULL, NULL, '0', 'Yes', 34, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (37, 'WLSLNC', 'WLSLNC', NULL, 'Double', NULL, NULL, '0', 'Yes', 35, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (38, 'WBMC', 'WBMC', NULL, 'Double', NULL, NULL, '0', 'Yes', 36, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (39, 'WHSC', 'WHSC', NULL, 'Double', NULL, NULL, '0', 'Yes', 37, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (40, 'WHPC', 'WHPC', NULL, 'Double', NULL, NULL, '0', 'Yes', 38, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (41, 'WLSN', 'WLSN', NULL, 'Double', NULL, NULL, '0', 'Yes', 39, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (42, 'WLMN', 'WLMN', NULL, 'Double', NULL, NULL, '0', 'Yes', 40, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (43, 'WBMN', 'WBMN', NULL, 'Double', NULL, NULL, '0', 'Yes', 41, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (44, 'WHSN', 'WHSN', NULL, 'Double', NULL, NULL, '0', 'Yes', 42, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (45, 'WHPN', 'WHPN', NULL, 'Double', NULL, NULL, '0', 'Yes', 43, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (46, 'FE26', 'FE26', NULL, 'Double', NULL, NULL, '0', 'Yes', 44, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (47, 'SULF', 'SULF', NULL, 'Double', NULL, NULL, '0', 'Yes', 45, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (48, 'ASHZ', 'ASHZ', NULL, 'Text(8)', NULL, NULL, '', 'Yes', 46, 1, 8, NULL, NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (49, 'CGO2', 'CGO2', NULL, 'Double', NULL, NULL, '0', 'Yes', 47, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (50, 'CGCO2', 'CGCO2', NULL, 'Double', NULL, NULL, '0', 'Yes', 48, 1, 8, '2', NULL);
INSERT INTO tblSOIL_LAYER_Def VALUES (51, 'CGN2O', 'CGN2O', NULL, 'Double', NULL, NULL, '0', 'Yes', 49, 1, 8, '2', NULL);
CREATE TABLE tblAPEXHERD_Def (
  Parameter TEXT,
  Description TEXT,
  Units TEXT,
  DataType TEXT,
  Min Double,
  Max Double,
  [Default] TEXT,
  Required TEXT,
  Line INTEGER,
  ColMin INTEGER,
  ColMax INTEGER,
  Dec TEXT,
  Def TEXT
);
INSERT INTO tblAPEXHERD_Def VALUES ('ID_HD', 'Herd record number', NULL, 'Long', NULL, NULL, '1', 'Key', 1, 1, 8, '0', NULL);
INSERT INTO tblAPEXHERD_Def VALUES ('IDON', 'Owner number', NULL, 'Long', NULL, NULL, '1', 'Yes', 1, 9, 16, '0', NULL);
INSERT INTO tblAPEXHERD_Def VALUES ('OWNER', 'Owner name', NULL, 'Text(20)', NULL, NULL, 'Owner 1', 'Yes', 1, 17, 36, NULL, NULL);
INSERT INTO tblAPEXHERD_Def VALUES ('ID_OWHD', 'Herd number of the owner', NULL, 'Long', NULL, NULL, '1', 'Yes', 1, 37, 44, '0', NULL);
INSERT INTO tblAPEXHERD_Def VALUES ('NCOW', 'NCOW', NULL, 'Long', NULL, NULL, '0', 'Yes', 1, 45, 52, '0', NULL);
INSERT INTO tblAPEXHERD_Def VALUES ('IDMU', 'Manure (fertilizer) number', NULL, 'Long', NULL, NULL, '0', 'Yes', 1, 53, 60, '0', NULL);
INSERT INTO tblAPEXHERD_Def VALUES ('FFED', 'FFED', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 61, 68, '2', NULL);
INSERT INTO tblAPEXHERD_Def VALUES ('GZRT', 'GZRT', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 69, 76, '2', NULL);
INSERT INTO tblAPEXHERD_Def VALUES ('DUMP', 'DUMP', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 1, 8, '2', NULL);
INSERT INTO tblAPEXHERD_Def VALUES ('VURN', 'VURN', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 9, 16, '2', NULL);
INSERT INTO tblAPEXHERD_Def VALUES ('I1', 'I1', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 17, 24, '0', NULL);
INSERT INTO tblAPEXHERD_Def VALUES ('I2', 'I2', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 25, 32, '0', NULL);
INSERT INTO tblAPEXHERD_Def VALUES ('I3', 'I3', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 33, 40, '0', NULL);
INSERT INTO tblAPEXHERD_Def VALUES ('I4', 'I4', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 41, 48, '0', NULL);
CREATE TABLE tblAPEXPARM_Def (
  Parameter TEXT,
  Description TEXT,
  Units TEXT,
  DataType TEXT,
  Min Double,
  Max Double,
  [Default] TEXT,
  Required TEXT,
  Line INTEGER,
  ColMin INTEGER,
  ColMax INTEGER,
  Dec TEXT,
  Def TEXT
);
INSERT INTO tblAPEXPARM_Def VALUES ('PID', 'Parameter record number', NULL, 'Long', NULL, NULL, '1', 'Key', 1, 1, 8, '0', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P1', 'P1', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 9, 16, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P2', 'P2', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 17, 24, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P3', 'P3', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 25, 32, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P4', 'P4', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 33, 40, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P5', 'P5', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 41, 48, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P6', 'P6', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 49, 56, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P7', 'P7', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 57, 64, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P8', 'P8', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 65, 72, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P9', 'P9', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 73, 80, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P10', 'P10', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 1, 8, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P11', 'P11', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 9, 16, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P12', 'P12', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 17, 24, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P13', 'P13', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 25, 32, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P14', 'P14', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 33, 40, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P15', 'P15', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 41, 48, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P16', 'P16', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 49, 56, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P17', 'P17', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 57, 64, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P18', 'P18', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 65, 72, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P19', 'P19', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 73, 80, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P20', 'P20', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 1, 8, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P21', 'P21', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 9, 16, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P22', 'P22', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 17, 24, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P23', 'P23', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 25, 32, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P24', 'P24', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 33, 40, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P25', 'P25', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 41, 48, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P26', 'P26', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 49, 56, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P27', 'P27', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 57, 64, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P28', 'P28', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 65, 72, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P29', 'P29', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 73, 80, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P30', 'P30', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 1, 8, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P31', 'P31', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 9, 16, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P32', 'P32', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 17, 24, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P33', 'P33', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 25, 32, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P34', 'P34', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 33, 40, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P35', 'P35', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 41, 48, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P36', 'P36', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 49, 56, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P37', 'P37', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 57, 64, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P38', 'P38', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 65, 72, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P39', 'P39', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 73, 80, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P40', 'P40', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 1, 8, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P41', 'P41', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 9, 16, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P42', 'P42', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 17, 24, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P43', 'P43', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 25, 32, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P44', 'P44', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 33, 40, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P45', 'P45', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 41, 48, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P46', 'P46', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 49, 56, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P47', 'P47', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 57, 64, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P48', 'P48', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 65, 72, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P49', 'P49', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 73, 80, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P50', 'P50', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 1, 8, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P51', 'P51', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 9, 16, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P52', 'P52', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 17, 24, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P53', 'P53', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 25, 32, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P54', 'P54', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 33, 40, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P55', 'P55', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 41, 48, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P56', 'P56', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 49, 56, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P57', 'P57', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 57, 64, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P58', 'P58', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 65, 72, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P59', 'P59', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 73, 80, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P60', 'P60', NULL, 'Double', NULL, NULL, '0', 'Yes', 7, 1, 8, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P61', 'P61', NULL, 'Double', NULL, NULL, '0', 'Yes', 7, 9, 16, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P62', 'P62', NULL, 'Double', NULL, NULL, '0', 'Yes', 7, 17, 24, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P63', 'P63', NULL, 'Double', NULL, NULL, '0', 'Yes', 7, 25, 32, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P64', 'P64', NULL, 'Double', NULL, NULL, '0', 'Yes', 7, 33, 40, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P65', 'P65', NULL, 'Double', NULL, NULL, '0', 'Yes', 7, 41, 48, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P66', 'P66', NULL, 'Double', NULL, NULL, '0', 'Yes', 7, 49, 56, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P67', 'P67', NULL, 'Double', NULL, NULL, '0', 'Yes', 7, 57, 64, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P68', 'P68', NULL, 'Double', NULL, NULL, '0', 'Yes', 7, 65, 72, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P69', 'P69', NULL, 'Double', NULL, NULL, '0', 'Yes', 7, 73, 80, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P70', 'P70', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 1, 8, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P71', 'P71', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 9, 16, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P72', 'P72', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 17, 24, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P73', 'P73', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 25, 32, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P74', 'P74', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 33, 40, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P75', 'P75', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 41, 48, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P76', 'P76', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 49, 56, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P77', 'P77', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 57, 64, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P78', 'P78', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 65, 72, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('P79', 'P79', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 73, 80, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('COIR', 'COIR', NULL, 'Double', NULL, NULL, '0', 'Yes', 9, 1, 8, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('COL', 'COL', NULL, 'Double', NULL, NULL, '0', 'Yes', 9, 9, 16, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('FULP', 'FULP', NULL, 'Double', NULL, NULL, '0', 'Yes', 9, 17, 24, '2', NULL);
INSERT INTO tblAPEXPARM_Def VALUES ('WAGE', 'WAGE', NULL, 'Double', NULL, NULL, '0', 'Yes', 9, 25, 32, '2', NULL);
CREATE TABLE tblAPEXRUN_Def (
  Parameter TEXT,
  Description TEXT,
  Units TEXT,
  DataType TEXT,
  Min Double,
  Max Double,
  [Default] TEXT,
  Required TEXT,
  Line INTEGER,
  ColMin INTEGER,
  ColMax INTEGER,
  Dec TEXT,
  Def TEXT
);
INSERT INTO tblAPEXRUN_Def VALUES ('ASTN', 'Run name', NULL, 'Text(10)', NULL, NULL, 'MyApexRun1', 'Yes', 1, 1, 10, NULL, NULL);
INSERT INTO tblAPEXRUN_Def VALUES ('ISIT', 'Site number', NULL, 'Long', NULL, NULL, '0', 'Yes', 1, 11, 17, '0', NULL);
INSERT INTO tblAPEXRUN_Def VALUES ('IWPN', 'Monthly weather station number', NULL, 'Long', NULL, NULL, '0', 'Yes', 1, 18, 24, '0', NULL);
INSERT INTO tblAPEXRUN_Def VALUES ('IWND', 'Monthly wind station number', NULL, 'Long', NULL, NULL, '0', 'Yes', 1, 25, 31, '0', NULL);
INSERT INTO tblAPEXRUN_Def VALUES ('ISUB', 'Subarea file number', NULL, 'Long', NULL, NULL, '0', 'Yes', 1, 32, 38, '0', NULL);
INSERT INTO tblAPEXRUN_Def VALUES ('ISOL', 'Daily weather station number', NULL, 'Long', NULL, NULL, '0', 'Yes', 1, 39, 45, '0', NULL);
CREATE TABLE tblCROP_Def (
  Parameter TEXT,
  Description TEXT,
  Units TEXT,
  DataType TEXT,
  Min Double,
  Max Double,
  [Default] TEXT,
  Required TEXT,
  Line INTEGER,
  ColMin INTEGER,
  ColMax INTEGER,
  Dec TEXT,
  Def TEXT
);
INSERT INTO tblCROP_Def VALUES ('CNUM', 'Crop number', NULL, 'Long', NULL, NULL, '0', 'Key', 1, 1, 8, '0', NULL);
INSERT INTO tblCROP_Def VALUES ('CPNM', 'Crop code', NULL, 'Text(4)', NULL, NULL, '', 'Yes', 1, 9, 16, NULL, NULL);
INSERT INTO tblCROP_Def VALUES ('WA', 'WA', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 17, 24, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('HI', 'HI', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 25, 32, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('TOP', 'TOP', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 33, 40, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('TBS', 'TBS', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 41, 48, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('DMLA', 'DMLA', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 49, 56, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('DLAI', 'DLAI', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 57, 64, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('DLAP1', 'DLAP1', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 65, 72, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('DLAP2', 'DLAP2', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 73, 80, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('RLAD', 'RLAD', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 1, 8, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('RBMD', 'RBMD', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 9, 16, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('ALT', 'ALT', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 17, 24, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('GSI', 'GSI', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 25, 32, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('CAF', 'CAF', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 33, 40, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('SDW', 'SDW', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 41, 48, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('HMX', 'HMX', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 49, 56, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('RDMX', 'RDMX', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 57, 64, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('WAC2', 'WAC2', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 65, 72, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('CNY', 'CNY', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 73, 80, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('CPY', 'CPY', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 1, 8, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('CKY', 'CKY', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 9, 16, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('WSYF', 'WSYF', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 17, 24, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('PST', 'PST', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 25, 32, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('COSD', 'COSD', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 33, 40, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('PRYG', 'PRYG', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 41, 48, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('PRYF', 'PRYF', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 49, 56, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('WCY', 'WCY', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 57, 64, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('BN1', 'BN1', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 65, 72, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('BN2', 'BN2', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 73, 80, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('BN3', 'BN3', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 1, 8, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('BP1', 'BP1', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 9, 16, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('BP2', 'BP2', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 17, 24, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('BP3', 'BP3', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 25, 32, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('BK1', 'BK1', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 33, 40, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('BK2', 'BK2', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 41, 48, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('BK3', 'BK3', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 49, 56, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('BW1', 'BW1', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 57, 64, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('BW2', 'BW2', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 65, 72, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('BW3', 'BW3', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 73, 80, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('IDC', 'IDC', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 1, 8, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('FRST1', 'FRST1', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 9, 16, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('FRST2', 'FRST2', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 17, 24, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('WAVP', 'WAVP', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 25, 32, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('VPTH', 'VPTH', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 33, 40, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('VPD2', 'VPD2', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 41, 48, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('RWPC1', 'RWPC1', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 49, 56, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('RWPC2', 'RWPC2', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 57, 64, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('GMHU', 'GMHU', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 65, 72, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('PPLP1', 'PPLP1', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 73, 80, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('PPLP2', 'PPLP2', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 1, 8, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('STX1', 'STX1', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 9, 16, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('STX2', 'STX2', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 17, 24, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('BLG1', 'BLG1', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 25, 32, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('BLG2', 'BLG2', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 33, 40, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('WUB', 'WUB', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 41, 48, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('FTO', 'FTO', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 49, 56, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('FLT', 'FLT', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 57, 64, '2', NULL);
INSERT INTO tblCROP_Def VALUES ('CROPNAME', 'Crop name', NULL, 'Text(30)', NULL, NULL, '', 'Yes', 7, 1, 30, NULL, NULL);
INSERT INTO tblCROP_Def VALUES ('OPS_NAME', 'Operation schedule name', NULL, 'Text(8)', NULL, NULL, '', 'Yes', 7, 31, 38, NULL, NULL);
CREATE TABLE tblFERT_Def (
  ID INTEGER,
  Parameter TEXT,
  Description TEXT,
  Units TEXT,
  DataType TEXT,
  Min Double,
  Max Double,
  [Default] TEXT,
  Required TEXT,
  Line INTEGER,
  ColMin INTEGER,
  ColMax INTEGER,
  Dec TEXT,
  Def TEXT
);
INSERT INTO tblFERT_Def VALUES (1, 'FTID', 'Fertilizer number', NULL, 'Long', NULL, NULL, '0', 'Key', 1, 1, 8, '0', NULL);
INSERT INTO tblFERT_Def VALUES (2, 'FTNM', 'Fertilizer code', NULL, 'Text(8)', NULL, NULL, '', 'Yes', 1, 9, 16, NULL, NULL);
INSERT INTO tblFERT_Def VALUES (3, 'FN', 'FN', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 17, 24, '2', NULL);
INSERT INTO tblFERT_Def VALUES (4, 'FP', 'FP', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 25, 32, '2', NULL);
INSERT INTO tblFERT_Def VALUES (5, 'FK', 'FK', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 33, 40, '2', NULL);
INSERT INTO tblFERT_Def VALUES (6, 'FNO', 'FNO', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 41, 48, '2', NULL);
INSERT INTO tblFERT_Def VALUES (7, 'FPO', 'FPO', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 49, 56, '2', NULL);
INSERT INTO tblFERT_Def VALUES (8, 'FNH3', 'FNH3', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 57, 64, '2', NULL);
INSERT INTO tblFERT_Def VALUES (9, 'FOC', 'FOC', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 65, 72, '2', NULL);
INSERT INTO tblFERT_Def VALUES (10, 'FSLT', 'FSLT', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 73, 80, '2', NULL);
INSERT INTO tblFERT_Def VALUES (11, 'FCST', 'FCST', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 1, 8, '2', NULL);
INSERT INTO tblFERT_Def VALUES (12, 'FERTNAME', 'Fertilizer name', NULL, 'Text(30)', NULL, NULL, '', 'Yes', 2, 9, 38, NULL, NULL);
CREATE TABLE tblPEST_Def (
  Parameter TEXT,
  Description TEXT,
  Units TEXT,
  DataType TEXT,
  Min Double,
  Max Double,
  [Default] TEXT,
  Required TEXT,
  Line INTEGER,
  ColMin INTEGER,
  ColMax INTEGER,
  Dec TEXT,
  Def TEXT
);
INSERT INTO tblPEST_Def VALUES ('PESTID', 'Pesticide number', NULL, 'Long', NULL, NULL, '0', 'Key', 1, 1, 8, '0', NULL);
INSERT INTO tblPEST_Def VALUES ('PSTN', 'Pesticide name', NULL, 'Text(16)', NULL, NULL, '', 'Yes', 1, 9, 24, NULL, NULL);
INSERT INTO tblPEST_Def VALUES ('PSOL', 'PSOL', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 25, 32, '2', NULL);
INSERT INTO tblPEST_Def VALUES ('PHLS', 'PHLS', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 33, 40, '2', NULL);
INSERT INTO tblPEST_Def VALUES ('PHLF', 'PHLF', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 41, 48, '2', NULL);
INSERT INTO tblPEST_Def VALUES ('PWOF', 'PWOF', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 49, 56, '2', NULL);
INSERT INTO tblPEST_Def VALUES ('PKOC', 'PKOC', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 57, 64, '2', NULL);
INSERT INTO tblPEST_Def VALUES ('PCST', 'PCST', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 65, 72, '2', NULL);
CREATE TABLE tblTILL_Def (
  Parameter TEXT,
  Description TEXT,
  Units TEXT,
  DataType TEXT,
  Min Double,
  Max Double,
  [Default] TEXT,
  Required TEXT,
  Line INTEGER,
  ColMin INTEGER,
  ColMax INTEGER,
  Dec TEXT,
  Def TEXT
);
INSERT INTO tblTILL_Def VALUES ('TNUM', 'Equipment number', NULL, 'Long', NULL, NULL, '0', 'Key', 1, 1, 8, '0', NULL);
INSERT INTO tblTILL_Def VALUES ('TIL', 'Equipment code', NULL, 'Text(8)', NULL, NULL, '', 'Yes', 1, 9, 16, NULL, NULL);
INSERT INTO tblTILL_Def VALUES ('PCD', 'PCD', NULL, 'Text(4)', NULL, NULL, '', 'Yes', 1, 17, 24, NULL, NULL);
INSERT INTO tblTILL_Def VALUES ('PRIC', 'PRIC', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 25, 32, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('XLP', 'XLP', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 33, 40, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('HRY', 'HRY', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 41, 48, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('HRL', 'HRL', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 49, 56, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('PWR', 'PWR', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 57, 64, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('WDT', 'WDT', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 65, 72, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('SPD', 'SPD', NULL, 'Double', NULL, NULL, '0', 'Yes', 1, 73, 80, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('RC1', 'RC1', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 1, 8, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('RC2', 'RC2', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 9, 16, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('XLB', 'XLB', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 17, 24, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('FCM', 'FCM', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 25, 32, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('VR1', 'VR1', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 33, 40, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('VR2', 'VR2', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 41, 48, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('EFM', 'EFM', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 49, 56, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('RTI', 'RTI', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 57, 64, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('EMX', 'EMX', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 65, 72, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('RR', 'RR', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 73, 80, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('TLD', 'TLD', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 1, 8, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('RHT', 'RHT', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 9, 16, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('RIN', 'RIN', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 17, 24, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('DKH', 'DKH', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 25, 32, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('DKI', 'DKI', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 33, 40, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('IHC', 'Operation code (tblOpCodeLookup)', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 41, 48, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('HE', 'HE', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 49, 56, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('ORHI', 'ORHI', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 57, 64, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('FRCP', 'FRCP', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 65, 72, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('FPOP', 'FPOP', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 73, 80, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('EQP', 'Equipment name', NULL, 'Text(20)', NULL, NULL, '', 'Yes', 4, 1, 20, NULL, NULL);
INSERT INTO tblTILL_Def VALUES ('STIR', 'STIR', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 21, 28, '2', NULL);
INSERT INTO tblTILL_Def VALUES ('CFEM', 'CFEM', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 29, 36, '2', NULL);
CREATE TABLE tblOPSC_Def (
  Parameter TEXT,
  Description TEXT,
  Units TEXT,
  DataType TEXT,
  Min Double,
  Max Double,
  [Default] TEXT,
  Required TEXT,
  Line INTEGER,
  ColMin INTEGER,
  ColMax INTEGER,
  Dec TEXT,
  Def TEXT
);
INSERT INTO tblOPSC_Def VALUES ('LUN', 'Land use number for the hydrologic group', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 1, 4, '0', NULL);
INSERT INTO tblOPSC_Def VALUES ('IAUI', 'Irrigation equipment number', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 5, 8, '0', NULL);
INSERT INTO tblOPSC_Def VALUES ('IAUF', 'IAUF', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 9, 12, '0', NULL);
INSERT INTO tblOPSC_Def VALUES ('IAMF', 'IAMF', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 13, 16, '0', NULL);
INSERT INTO tblOPSC_Def VALUES ('ISPF', 'ISPF', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 17, 20, '0', NULL);
INSERT INTO tblOPSC_Def VALUES ('ILQF', 'ILQF', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 21, 24, '0', NULL);
INSERT INTO tblOPSC_Def VALUES ('IAUL', 'IAUL', NULL, 'Long', NULL, NULL, '0', 'Yes', 2, 25, 28, '0', NULL);
INSERT INTO tblOPSC_Def VALUES ('JX1', 'Year of the operation', NULL, 'Long', NULL, NULL, '0', 'Yes', 3, 1, 2, '0', NULL);
INSERT INTO tblOPSC_Def VALUES ('JX2', 'Month of the operation', NULL, 'Long', 1, 12, '0', 'Yes', 3, 3, 4, '0', NULL);
INSERT INTO tblOPSC_Def VALUES ('JX3', 'Day of the operation', NULL, 'Long', 1, 31, '0', 'Yes', 3, 5, 6, '0', NULL);
INSERT INTO tblOPSC_Def VALUES ('JX4', 'Equipment number (tblTILLCOM TNUM)', NULL, 'Long', NULL, NULL, '0', 'Yes', 3, 7, 11, '0', NULL);
INSERT INTO tblOPSC_Def VALUES ('JX5', 'Tractor number (tblTILLCOM TNUM)', NULL, 'Long', NULL, NULL, '0', 'Yes', 3, 12, 16, '0', NULL);
INSERT INTO tblOPSC_Def VALUES ('JX6', 'Crop number (tblCROPCOM CNUM)', NULL, 'Long', NULL, NULL, '0', 'Yes', 3, 17, 21, '0', NULL);
INSERT INTO tblOPSC_Def VALUES ('JX7', 'Fertilizer or pesticide number', NULL, 'Long', NULL, NULL, '0', 'Yes', 3, 22, 26, '0', NULL);
INSERT INTO tblOPSC_Def VALUES ('OPV1', 'OPV1', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 27, 35, '2', NULL);
INSERT INTO tblOPSC_Def VALUES ('OPV2', 'OPV2', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 36, 43, '2', NULL);
INSERT INTO tblOPSC_Def VALUES ('OPV3', 'OPV3', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 44, 51, '2', NULL);
INSERT INTO tblOPSC_Def VALUES ('OPV4', 'OPV4', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 52, 59, '2', NULL);
INSERT INTO tblOPSC_Def VALUES ('OPV5', 'OPV5', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 60, 67, '2', NULL);
INSERT INTO tblOPSC_Def VALUES ('OPV6', 'OPV6', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 68, 75, '2', NULL);
INSERT INTO tblOPSC_Def VALUES ('OPV7', 'OPV7', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 76, 83, '2', NULL);
INSERT INTO tblOPSC_Def VALUES ('OPV8', 'OPV8', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 84, 91, '2', NULL);
CREATE TABLE tblWPM1MO_Def (
  Parameter TEXT,
  Description TEXT,
  Units TEXT,
  DataType TEXT,
  Min Double,
  Max Double,
  [Default] TEXT,
  Required TEXT,
  Line INTEGER,
  ColMin INTEGER,
  ColMax INTEGER,
  Dec TEXT,
  Def TEXT
);
INSERT INTO tblWPM1MO_Def VALUES ('WID', 'Station number', NULL, 'Long', NULL, NULL, '0', 'Key', 1, 1, 8, '0', NULL);
INSERT INTO tblWPM1MO_Def VALUES ('STATION', 'Station name', NULL, 'Text(20)', NULL, NULL, '', 'Yes', 1, 9, 28, NULL, NULL);
INSERT INTO tblWPM1MO_Def VALUES ('STATE', 'State', NULL, 'Text(2)', NULL, NULL, '', 'Yes', 1, 29, 36, NULL, NULL);
INSERT INTO tblWPM1MO_Def VALUES ('LAT', 'Latitude', 'deg', 'Double', -90, 90, '0', 'Yes', 2, 1, 10, '4', NULL);
INSERT INTO tblWPM1MO_Def VALUES ('LON', 'Longitude', 'deg', 'Double', -180, 180, '0', 'Yes', 2, 11, 20, '4', NULL);
INSERT INTO tblWPM1MO_Def VALUES ('ELEV', 'Elevation of the site', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 21, 28, '2', NULL);
INSERT INTO tblWPM1MO_Def VALUES ('OBMX', 'OBMX (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 1, 8, '2', NULL);
INSERT INTO tblWPM1MO_Def VALUES ('OBMN', 'OBMN (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 1, 8, '2', NULL);
INSERT INTO tblWPM1MO_Def VALUES ('SDTMX', 'SDTMX (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 1, 8, '2', NULL);
INSERT INTO tblWPM1MO_Def VALUES ('SDTMN', 'SDTMN (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 1, 8, '2', NULL);
INSERT INTO tblWPM1MO_Def VALUES ('RMO', 'RMO (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 7, 1, 8, '2', NULL);
INSERT INTO tblWPM1MO_Def VALUES ('RST2', 'RST2 (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 1, 8, '2', NULL);
INSERT INTO tblWPM1MO_Def VALUES ('RST3', 'RST3 (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 9, 1, 8, '2', NULL);
INSERT INTO tblWPM1MO_Def VALUES ('PRW1', 'PRW1 (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 10, 1, 8, '2', NULL);
INSERT INTO tblWPM1MO_Def VALUES ('PRW2', 'PRW2 (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 11, 1, 8, '2', NULL);
INSERT INTO tblWPM1MO_Def VALUES ('DAYP', 'DAYP (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 12, 1, 8, '2', NULL);
INSERT INTO tblWPM1MO_Def VALUES ('WI', 'WI (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 13, 1, 8, '2', NULL);
INSERT INTO tblWPM1MO_Def VALUES ('OBSL', 'OBSL (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 14, 1, 8, '2', NULL);
INSERT INTO tblWPM1MO_Def VALUES ('RH', 'RH (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 15, 1, 8, '2', NULL);
INSERT INTO tblWPM1MO_Def VALUES ('UAV', 'UAV (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 16, 1, 8, '2', NULL);
CREATE TABLE tblWINDMO_Def (
  ID INTEGER,
  Parameter TEXT,
  Description TEXT,
  Units TEXT,
  DataType TEXT,
  Min Double,
  Max Double,
  [Default] TEXT,
  Required TEXT,
  Line INTEGER,
  ColMin INTEGER,
  ColMax INTEGER,
  Dec TEXT,
  Def TEXT
);
INSERT INTO tblWINDMO_Def VALUES (1, 'WID', 'Station number', NULL, 'Long', NULL, NULL, '0', 'Key', 1, 1, 8, '0', NULL);
INSERT INTO tblWINDMO_Def VALUES (2, 'STATION', 'Station name', NULL, 'Text(20)', NULL, NULL, '', 'Yes', 1, 9, 28, NULL, NULL);
INSERT INTO tblWINDMO_Def VALUES (3, 'STATE', 'State', NULL, 'Text(2)', NULL, NULL, '', 'Yes', 1, 29, 36, NULL, NULL);
INSERT INTO tblWINDMO_Def VALUES (4, 'LAT', 'Latitude', 'deg', 'Double', -90, 90, '0', 'Yes', 2, 1, 10, '4', NULL);
INSERT INTO tblWINDMO_Def VALUES (5, 'LON', 'Longitude', 'deg', 'Double', -180, 180, '0', 'Yes', 2, 11, 20, '4', NULL);
INSERT INTO tblWINDMO_Def VALUES (6, 'ELEV', 'Elevation of the site', NULL, 'Double', NULL, NULL, '0', 'Yes', 2, 21, 28, '2', NULL);
INSERT INTO tblWINDMO_Def VALUES (7, 'WVL', 'WVL (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 3, 1, 8, '2', NULL);
INSERT INTO tblWINDMO_Def VALUES (8, 'DIR1', 'DIR1 (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 4, 1, 8, '2', NULL);
INSERT INTO tblWINDMO_Def VALUES (9, 'DIR2', 'DIR2 (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 5, 1, 8, '2', NULL);
INSERT INTO tblWINDMO_Def VALUES (10, 'DIR3', 'DIR3 (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 6, 1, 8, '2', NULL);
INSERT INTO tblWINDMO_Def VALUES (11, 'DIR4', 'DIR4 (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 7, 1, 8, '2', NULL);
INSERT INTO tblWINDMO_Def VALUES (12, 'DIR5', 'DIR5 (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 8, 1, 8, '2', NULL);
INSERT INTO tblWINDMO_Def VALUES (13, 'DIR6', 'DIR6 (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 9, 1, 8, '2', NULL);
INSERT INTO tblWINDMO_Def VALUES (14, 'DIR7', 'DIR7 (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 10, 1, 8, '2', NULL);
INSERT INTO tblWINDMO_Def VALUES (15, 'DIR8', 'DIR8 (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 11, 1, 8, '2', NULL);
INSERT INTO tblWINDMO_Def VALUES (16, 'DIR9', 'DIR9 (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 12, 1, 8, '2', NULL);
INSERT INTO tblWINDMO_Def VALUES (17, 'DIR10', 'DIR10 (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 13, 1, 8, '2', NULL);
INSERT INTO tblWINDMO_Def VALUES (18, 'DIR11', 'DIR11 (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 14, 1, 8, '2', NULL);
INSERT INTO tblWINDMO_Def VALUES (19, 'DIR12', 'DIR12 (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 15, 1, 8, '2', NULL);
INSERT INTO tblWINDMO_Def VALUES (20, 'DIR13', 'DIR13 (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 16, 1, 8, '2', NULL);
INSERT INTO tblWINDMO_Def VALUES (21, 'DIR14', 'DIR14 (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 17, 1, 8, '2', NULL);
INSERT INTO tblWINDMO_Def VALUES (22, 'DIR15', 'DIR15 (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 18, 1, 8, '2', NULL);
INSERT INTO tblWINDMO_Def VALUES (23, 'DIR16', 'DIR16 (12 monthly values, _01 to _12)', NULL, 'Double', NULL, NULL, '0', 'Yes', 19, 1, 8, '2', NULL);
CREATE TABLE tblCROPCOM (
  CNUM INTEGER PRIMARY KEY,
  CPNM TEXT,
  WA Double,
  HI Double,
  TOP Double,
  TBS Double,
  DMLA Double,
  DLAI Double,
  DLAP1 Double,
  DLAP2 Double,
  RLAD Double,
  RBMD Double,
  ALT Double,
  GSI Double,
  CAF Double,
  SDW Double,
  HMX Double,
  RDMX Double,
  WAC2 Double,
  CNY Double,
  CPY Double,
  CKY Double,
  WSYF Double,
  PST Double,
  COSD Double,
  PRYG Double,
  PRYF Double,
  WCY Double,
  BN1 Double,
  BN2 Double,
  BN3 Double,
  BP1 Double,
  BP2 Double,
  BP3 Double,
  BK1 Double,
  BK2 Double,
  BK3 Double,
  BW1 Double,
  BW2 Double,
  BW3 Double,
  IDC Double,
  FRST1 Double,
  FRST2 Double,
  WAVP Double,
  VPTH Double,
  VPD2 Double,
  RWPC1 Double,
  RWPC2 Double,
  GMHU Double,
  PPLP1 Double,
  PPLP2 Double,
  STX1 Double,
  STX2 Double,
  BLG1 Double,
  BLG2 Double,
  WUB Double,
  FTO Double,
  FLT Double,
  CROPNAME TEXT,
  OPS_NAME TEXT
);
INSERT INTO tblCROPCOM VALUES (1, 'CORN', 40.0, 0.5, 25.0, 8.0, 6.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 2.5, 2.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 4, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 'Corn', 'CORN');
INSERT INTO tblCROPCOM VALUES (2, 'PAST', 35.0, 0.9, 25.0, 5.0, 4.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0.5, 2.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 6, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 'Pasture', 'PAST');
INSERT INTO tblCROPCOM VALUES (3, 'FRSD', 15.0, 0.8, 30.0, 10.0, 5.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 10.0, 3.5, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 7, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 'Deciduous forest', 'FRSD');
CREATE TABLE tblCROPCOM_Default (
  CNUM INTEGER PRIMARY KEY,
  CPNM TEXT,
  WA Double,
  HI Double,
  TOP Double,
  TBS Double,
  DMLA Double,
  DLAI Double,
  DLAP1 Double,
  DLAP2 Double,
  RLAD Double,
  RBMD Double,
  ALT Double,
  GSI Double,
  CAF Double,
  SDW Double,
  HMX Double,
  RDMX Double,
  WAC2 Double,
  CNY Double,
  CPY Double,
  CKY Double,
  WSYF Double,
  PST Double,
  COSD Double,
  PRYG Double,
  PRYF Double,
  WCY Double,
  BN1 Double,
  BN2 Double,
  BN3 Double,
  BP1 Double,
  BP2 Double,
  BP3 Double,
  BK1 Double,
  BK2 Double,
  BK3 Double,
  BW1 Double,
  BW2 Double,
  BW3 Double,
  IDC Double,
  FRST1 Double,
  FRST2 Double,
  WAVP Double,
  VPTH Double,
  VPD2 Double,
  RWPC1 Double,
  RWPC2 Double,
  GMHU Double,
  PPLP1 Double,
  PPLP2 Double,
  STX1 Double,
  STX2 Double,
  BLG1 Double,
  BLG2 Double,
  WUB Double,
  FTO Double,
  FLT Double,
  CROPNAME TEXT,
  OPS_NAME TEXT
);
INSERT INTO tblCROPCOM_Default VALUES (1, 'CORN', 40.0, 0.5, 25.0, 8.0, 6.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 2.5, 2.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 4, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 'Corn', 'CORN');
INSERT INTO tblCROPCOM_Default VALUES (2, 'PAST', 35.0, 0.9, 25.0, 5.0, 4.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0.5, 2.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 6, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 'Pasture', 'PAST');
INSERT INTO tblCROPCOM_Default VALUES (3, 'FRSD', 15.0, 0.8, 30.0, 10.0, 5.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 10.0, 3.5, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 7, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 'Deciduous forest', 'FRSD');
CREATE TABLE tblFERTCOM (
  FTID INTEGER PRIMARY KEY,
  FTNM TEXT,
  FN Double,
  FP Double,
  FK Double,
  FNO Double,
  FPO Double,
  FNH3 Double,
  FOC Double,
  FSLT Double,
  FCST Double,
  FERTNAME TEXT
);
INSERT INTO tblFERTCOM VALUES (1, 'ELEM-N', 1.0, 0, 0, 0, 0, 0.0, 0, 0, 0, 'Elemental nitrogen');
INSERT INTO tblFERTCOM VALUES (2, 'ELEM-P', 0, 1.0, 0, 0, 0, 0, 0, 0, 0, 'Elemental phosphorus');
INSERT INTO tblFERTCOM VALUES (3, 'MANURE', 0.03, 0.01, 0.02, 0, 0, 0, 0.3, 0, 0, 'Cattle manure');
CREATE TABLE tblFERTCOM_Default (
  FTID INTEGER PRIMARY KEY,
  FTNM TEXT,
  FN Double,
  FP Double,
  FK Double,
  FNO Double,
  FPO Double,
  FNH3 Double,
  FOC Double,
  FSLT Double,
  FCST Double,
  FERTNAME TEXT
);
INSERT INTO tblFERTCOM_Default VALUES (1, 'ELEM-N', 1.0, 0, 0, 0, 0, 0.0, 0, 0, 0, 'Elemental nitrogen');
INSERT INTO tblFERTCOM_Default VALUES (2, 'ELEM-P', 0, 1.0, 0, 0, 0, 0, 0, 0, 0, 'Elemental phosphorus');
INSERT INTO tblFERTCOM_Default VALUES (3, 'MANURE', 0.03, 0.01, 0.02, 0, 0, 0, 0.3, 0, 0, 'Cattle manure');
CREATE TABLE tblPESTCOM (
  PESTID INTEGER PRIMARY KEY,
  PSTN TEXT,
  PSOL Double,
  PHLS Double,
  PHLF Double,
  PWOF Double,
  PKOC Double,
  PCST Double
);
INSERT INTO tblPESTCOM VALUES (1, 'HERBICIDE A', 30.0, 7.0, 5.0, 0.5, 100.0, 10.0);
INSERT INTO tblPESTCOM VALUES (2, 'INSECTICIDE B', 5.0, 30.0, 10.0, 0.4, 1000.0, 20.0);
CREATE TABLE tblPESTCOM_Default (
  PESTID INTEGER PRIMARY KEY,
  PSTN TEXT,
  PSOL Double,
  PHLS Double,
  PHLF Double,
  PWOF Double,
  PKOC Double,
  PCST Double
);
INSERT INTO tblPESTCOM_Default VALUES (1, 'HERBICIDE A', 30.0, 7.0, 5.0, 0.5, 100.0, 10.0);
INSERT INTO tblPESTCOM_Default VALUES (2, 'INSECTICIDE B', 5.0, 30.0, 10.0, 0.4, 1000.0, 20.0);
CREATE TABLE tblOpCodeLookup (
  IHC INTEGER,
  [DESC] TEXT
);
INSERT INTO tblOpCodeLookup VALUES (0, 'Plow, cultivate, other');
INSERT INTO tblOpCodeLookup VALUES (1, 'Kill crop');
INSERT INTO tblOpCodeLookup VALUES (2, 'Harvest without kill');
INSERT INTO tblOpCodeLookup VALUES (3, 'Harvest once during simulation without kill');
INSERT INTO tblOpCodeLookup VALUES (4, 'Tractor');
INSERT INTO tblOpCodeLookup VALUES (5, 'Plant in rows');
INSERT INTO tblOpCodeLookup VALUES (6, 'Plant with drill');
INSERT INTO tblOpCodeLookup VALUES (7, 'Apply pesticide');
INSERT INTO tblOpCodeLookup VALUES (8, 'Irrigate');
INSERT INTO tblOpCodeLookup VALUES (9, 'Fertilize');
INSERT INTO tblOpCodeLookup VALUES (10, 'Bagging and Ties (cotton)');
INSERT INTO tblOpCodeLookup VALUES (11, 'Ginning');
INSERT INTO tblOpCodeLookup VALUES (12, 'Hauling');
INSERT INTO tblOpCodeLookup VALUES (13, 'Drying');
INSERT INTO tblOpCodeLookup VALUES (14, 'Burn');
INSERT INTO tblOpCodeLookup VALUES (15, 'Puddle');
INSERT INTO tblOpCodeLookup VALUES (16, 'Destroy puddle');
INSERT INTO tblOpCodeLookup VALUES (17, 'Builds furrow dikes');
INSERT INTO tblOpCodeLookup VALUES (18, 'Destroys furrow dikes');
INSERT INTO tblOpCodeLookup VALUES (19, 'Start grazing');
INSERT INTO tblOpCodeLookup VALUES (20, 'Stop grazing');
INSERT INTO tblOpCodeLookup VALUES (21, 'Scrape manure from pens');
INSERT INTO tblOpCodeLookup VALUES (22, 'Auto mow');
INSERT INTO tblOpCodeLookup VALUES (23, 'Plastic cover');
INSERT INTO tblOpCodeLookup VALUES (24, 'Remove plastic cover');
INSERT INTO tblOpCodeLookup VALUES (25, 'Stop drainage system flow');
INSERT INTO tblOpCodeLookup VALUES (26, 'Resume drainage flow');
CREATE TABLE tblTILLCOM (
  TNUM INTEGER PRIMARY KEY,
  TIL TEXT,
  PCD TEXT,
  PRIC Double,
  XLP Double,
  HRY Double,
  HRL Double,
  PWR Double,
  WDT Double,
  SPD Double,
  RC1 Double,
  RC2 Double,
  XLB Double,
  FCM Double,
  VR1 Double,
  VR2 Double,
  EFM Double,
  RTI Double,
  EMX Double,
  RR Double,
  TLD Double,
  RHT Double,
  RIN Double,
  DKH Double,
  DKI Double,
  IHC Double,
  HE Double,
  ORHI Double,
  FRCP Double,
  FPOP Double,
  EQP TEXT,
  STIR Double,
  CFEM Double
);
INSERT INTO tblTILLCOM VALUES (1, 'TRAC100', 'T', 0, 0, 0, 0, 100.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 4, 0, 0, 0, 0, 'Tractor 100 kW', 0, 0);
INSERT INTO tblTILLCOM VALUES (2, 'TRAC200', 'T', 0, 0, 0, 0, 200.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 4, 0, 0, 0, 0, 'Tractor 200 kW', 0, 0);
INSERT INTO tblTILLCOM VALUES (3, 'DISK', '', 0, 0, 0, 0, 0, 6.0, 8.0, 0, 0, 0, 0, 0, 0, 0, 0, 0.5, 0, 100.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 'Tandem disk', 0, 0);
INSERT INTO tblTILLCOM VALUES (4, 'CHISEL', '', 0, 0, 0, 0, 0, 4.0, 7.0, 0, 0, 0, 0, 0, 0, 0, 0, 0.3, 0, 200.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 'Chisel plow', 0, 0);
INSERT INTO tblTILLCOM VALUES (5, 'KILL', '', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 1, 0, 0, 0, 0, 'Kill crop', 0, 0);
INSERT INTO tblTILLCOM VALUES (6, 'COMBINE', '', 0, 0, 0, 0, 0, 6.0, 6.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 2, 0.95, 0, 0, 0, 'Combine', 0, 0);
INSERT INTO tblTILLCOM VALUES (7, 'HAY CUT', '', 0, 0, 0, 0, 0, 4.0, 10.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 3, 0.9, 0, 0, 0, 'Hay cutting', 0, 0);
INSERT INTO tblTILLCOM VALUES (8, 'PLANTER', '', 0, 0, 0, 0, 0, 6.0, 8.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 50.0, 0, 0, 0, 0, 5, 0, 0, 0, 0, 'Row planter', 0, 0);
INSERT INTO tblTILLCOM VALUES (9, 'DRILL', '', 0, 0, 0, 0, 0, 4.0, 9.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 30.0, 0, 0, 0, 0, 6, 0, 0, 0, 0, 'Grain drill', 0, 0);
INSERT INTO tblTILLCOM VALUES (10, 'SPRAYER', '', 0, 0, 0, 0, 0, 12.0, 10.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 7, 0, 0, 0, 0, 'Boom sprayer', 0, 0);
INSERT INTO tblTILLCOM VALUES (11, 'SPRINKLR', '', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 8, 0, 0, 0, 0, 'Sprinkler irrigation', 0, 0);
INSERT INTO tblTILLCOM VALUES (12, 'FURROW', '', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 8, 0, 0, 0, 0, 'Furrow irrigation', 0, 0);
INSERT INTO tblTILLCOM VALUES (13, 'FERTAPP', '', 0, 0, 0, 0, 0, 10.0, 10.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 9, 0, 0, 0, 0, 'Fertilizer applicator', 0, 0);
CREATE TABLE tblTILLCOM_Default (
  TNUM INTEGER PRIMARY KEY,
  TIL TEXT,
  PCD TEXT,
  PRIC Double,
  XLP Double,
  HRY Double,
  HRL Double,
  PWR Double,
  WDT Double,
  SPD Double,
  RC1 Double,
  RC2 Double,
  XLB Double,
  FCM Double,
  VR1 Double,
  VR2 Double,
  EFM Double,
  RTI Double,
  EMX Double,
  RR Double,
  TLD Double,
  RHT Double,
  RIN Double,
  DKH Double,
  DKI Double,
  IHC Double,
  HE Double,
  ORHI Double,
  FRCP Double,
  FPOP Double,
  COTL TEXT,
  EQP TEXT
);
INSERT INTO tblTILLCOM_Default VALUES (1, 'TRAC100', 'T', 0, 0, 0, 0, 100.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 4, 0, 0, 0, 0, '', 'Tractor 100 kW');
INSERT INTO tblTILLCOM_Default VALUES (2, 'TRAC200', 'T', 0, 0, 0, 0, 200.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 4, 0, 0, 0, 0, '', 'Tractor 200 kW');
INSERT INTO tblTILLCOM_Default VALUES (3, 'DISK', '', 0, 0, 0, 0, 0, 6.0, 8.0, 0, 0, 0, 0, 0, 0, 0, 0, 0.5, 0, 100.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, '', 'Tandem disk');
INSERT INTO tblTILLCOM_Default VALUES (4, 'CHISEL', '', 0, 0, 0, 0, 0, 4.0, 7.0, 0, 0, 0, 0, 0, 0, 0, 0, 0.3, 0, 200.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, '', 'Chisel plow');
INSERT INTO tblTILLCOM_Default VALUES (5, 'KILL', '', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 1, 0, 0, 0, 0, '', 'Kill crop');
INSERT INTO tblTILLCOM_Default VALUES (6, 'COMBINE', '', 0, 0, 0, 0, 0, 6.0, 6.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 2, 0.95, 0, 0, 0, '', 'Combine');
INSERT INTO tblTILLCOM_Default VALUES (7, 'HAY CUT', '', 0, 0, 0, 0, 0, 4.0, 10.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 3, 0.9, 0, 0, 0, '', 'Hay cutting');
INSERT INTO tblTILLCOM_Default VALUES (8, 'PLANTER', '', 0, 0, 0, 0, 0, 6.0, 8.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 50.0, 0, 0, 0, 0, 5, 0, 0, 0, 0, '', 'Row planter');
INSERT INTO tblTILLCOM_Default VALUES (9, 'DRILL', '', 0, 0, 0, 0, 0, 4.0, 9.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 30.0, 0, 0, 0, 0, 6, 0, 0, 0, 0, '', 'Grain drill');
INSERT INTO tblTILLCOM_Default VALUES (10, 'SPRAYER', '', 0, 0, 0, 0, 0, 12.0, 10.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 7, 0, 0, 0, 0, '', 'Boom sprayer');
INSERT INTO tblTILLCOM_Default VALUES (11, 'SPRINKLR', '', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 8, 0, 0, 0, 0, '', 'Sprinkler irrigation');
INSERT INTO tblTILLCOM_Default VALUES (12, 'FURROW', '', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 8, 0, 0, 0, 0, '', 'Furrow irrigation');
INSERT INTO tblTILLCOM_Default VALUES (13, 'FERTAPP', '', 0, 0, 0, 0, 0, 10.0, 10.0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 9, 0, 0, 0, 0, '', 'Fertilizer applicator');
CREATE TABLE tblOPSCCOM (
  OPS_ID INTEGER PRIMARY KEY,
  NAME TEXT,
  [DESC] TEXT
);
INSERT INTO tblOPSCCOM VALUES (1, 'CORN', 'Corn, disk, plant, fertilize, harvest');
INSERT INTO tblOPSCCOM VALUES (2, 'PAST', 'Pasture, drill, hay cut');
INSERT INTO tblOPSCCOM VALUES (3, 'FRSD', 'Deciduous forest');
INSERT INTO tblOPSCCOM VALUES (4, 'BERM', 'Grass berm');
CREATE TABLE tblAPEXOPSC (
  OPID INTEGER PRIMARY KEY,
  OPS_ID INTEGER,
  LUN INTEGER,
  IAUI INTEGER,
  IAUF INTEGER,
  IAMF INTEGER,
  ISPF INTEGER,
  ILQF INTEGER,
  IAUL INTEGER,
  DESCR TEXT,
  OPV1 Double,
  OPV2 Double,
  OPV3 Double,
  OPV4 Double,
  OPV5 Double,
  OPV6 Double,
  OPV7 Double,
  OPV8 Double,
  JX1 INTEGER,
  JX2 INTEGER,
  JX3 INTEGER,
  JX4 INTEGER,
  JX5 INTEGER,
  JX6 INTEGER,
  JX7 INTEGER
);
INSERT INTO tblAPEXOPSC VALUES (1, 1, 1, 0, 0, 0, 0, 0, 0, 'Plow, cultivate, other', 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 1, 4, 20, 3, 1, 1, 0);
INSERT INTO tblAPEXOPSC VALUES (2, 1, 1, 0, 0, 0, 0, 0, 0, 'Plant in rows', 1500.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 1, 5, 1, 8, 1, 1, 0);
INSERT INTO tblAPEXOPSC VALUES (3, 1, 1, 0, 0, 0, 0, 0, 0, 'Fertilize', 150.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 1, 5, 2, 13, 1, 1, 1);
INSERT INTO tblAPEXOPSC VALUES (4, 1, 1, 0, 0, 0, 0, 0, 0, 'Harvest without kill', 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 1, 10, 15, 6, 1, 1, 0);
INSERT INTO tblAPEXOPSC VALUES (5, 1, 1, 0, 0, 0, 0, 0, 0, 'Kill crop', 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 1, 10, 20, 5, 1, 1, 0);
INSERT INTO tblAPEXOPSC VALUES (6, 2, 2, 0, 0, 0, 0, 0, 0, 'Plant with drill', 1200.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 1, 4, 1, 9, 1, 2, 0);
INSERT INTO tblAPEXOPSC VALUES (7, 2, 2, 0, 0, 0, 0, 0, 0, 'Harvest once during simulation without kill', 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 1, 7, 1, 7, 1, 2, 0);
INSERT INTO tblAPEXOPSC VALUES (8, 3, 3, 0, 0, 0, 0, 0, 0, 'Plant with drill', 2000.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 1, 3, 1, 9, 2, 3, 0);
INSERT INTO tblAPEXOPSC VALUES (9, 4, 2, 0, 0, 0, 0, 0, 0, 'Plant with drill', 1200.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 1, 4, 1, 9, 1, 2, 0);
CREATE TABLE tblLuHydGrpLookup (
  LandUseID INTEGER,
  LandUse TEXT,
  Cover TEXT,
  Condition TEXT
);
INSERT INTO tblLuHydGrpLookup VALUES (1, 'Row crops', 'Straight row', 'Good');
INSERT INTO tblLuHydGrpLookup VALUES (2, 'Pasture', 'NA', 'Good');
INSERT INTO tblLuHydGrpLookup VALUES (3, 'Woods', 'NA', 'Good');
CREATE TABLE tblAPEXOutFiles (
  ID INTEGER PRIMARY KEY,
  FileName TEXT,
  FileDesc TEXT,
  FileNum INTEGER
);
INSERT INTO tblAPEXOutFiles VALUES (1, 'SAO', 'Subarea output', 1);
INSERT INTO tblAPEXOutFiles VALUES (2, 'RCH', 'Reach output', 2);
INSERT INTO tblAPEXOutFiles VALUES (3, 'OUT', 'Standard output', 3);
CREATE TABLE tblAPEXOutputVar (
  VarName TEXT,
  VarDesc TEXT
);
CREATE TABLE tblAPEXConcVar (
  VarName TEXT,
  VarDesc TEXT
);
CREATE TABLE tblAPEXStateVar (
  VarName TEXT,
  VarDesc TEXT
);
CREATE TABLE tblAPEXPRNT_Default (
  ID INTEGER PRIMARY KEY,
  PARM TEXT,
  VarNum INTEGER,
  VarName TEXT
);
INSERT INTO tblAPEXPRNT_Default VALUES (1, 'KFL', 1, 'SAO');
INSERT INTO tblAPEXPRNT_Default VALUES (2, 'KFL', 2, 'RCH');
CREATE TABLE tblWPM1MO (
  WID INTEGER PRIMARY KEY,
  FNAME TEXT,
  STATE TEXT,
  STATION TEXT,
  LAT Double,
  LON Double,
  ELEV Double,
  OBMX_01 Double,
  OBMX_02 Double,
  OBMX_03 Double,
  OBMX_04 Double,
  OBMX_05 Double,
  OBMX_06 Double,
  OBMX_07 Double,
  OBMX_08 Double,
  OBMX_09 Double,
  OBMX_10 Double,
  OBMX_11 Double,
  OBMX_12 Double,
  OBMN_01 Double,
  OBMN_02 Double,
  OBMN_03 Double,
  OBMN_04 Double,
  OBMN_05 Double,
  OBMN_06 Double,
  OBMN_07 Double,
  OBMN_08 Double,
  OBMN_09 Double,
  OBMN_10 Double,
  OBMN_11 Double,
  OBMN_12 Double,
  SDTMX_01 Double,
  SDTMX_02 Double,
  SDTMX_03 Double,
  SDTMX_04 Double,
  SDTMX_05 Double,
  SDTMX_06 Double,
  SDTMX_07 Double,
  SDTMX_08 Double,
  SDTMX_09 Double,
  SDTMX_10 Double,
  SDTMX_11 Double,
  SDTMX_12 Double,
  SDTMN_01 Double,
  SDTMN_02 Double,
  SDTMN_03 Double,
  SDTMN_04 Double,
  SDTMN_05 Double,
  SDTMN_06 Double,
  SDTMN_07 Double,
  SDTMN_08 Double,
  SDTMN_09 Double,
  SDTMN_10 Double,
  SDTMN_11 Double,
  SDTMN_12 Double,
  RMO_01 Double,
  RMO_02 Double,
  RMO_03 Double,
  RMO_04 Double,
  RMO_05 Double,
  RMO_06 Double,
  RMO_07 Double,
  RMO_08 Double,
  RMO_09 Double,
  RMO_10 Double,
  RMO_11 Double,
  RMO_12 Double,
  RST2_01 Double,
  RST2_02 Double,
  RST2_03 Double,
  RST2_04 Double,
  RST2_05 Double,
  RST2_06 Double,
  RST2_07 Double,
  RST2_08 Double,
  RST2_09 Double,
  RST2_10 Double,
  RST2_11 Double,
  RST2_12 Double,
  RST3_01 Double,
  RST3_02 Double,
  RST3_03 Double,
  RST3_04 Double,
  RST3_05 Double,
  RST3_06 Double,
  RST3_07 Double,
  RST3_08 Double,
  RST3_09 Double,
  RST3_10 Double,
  RST3_11 Double,
  RST3_12 Double,
  PRW1_01 Double,
  PRW1_02 Double,
  PRW1_03 Double,
  PRW1_04 Double,
  PRW1_05 Double,
  PRW1_06 Double,
  PRW1_07 Double,
  PRW1_08 Double,
  PRW1_09 Double,
  PRW1_10 Double,
  PRW1_11 Double,
  PRW1_12 Double,
  PRW2_01 Double,
  PRW2_02 Double,
  PRW2_03 Double,
  PRW2_04 Double,
  PRW2_05 Double,
  PRW2_06 Double,
  PRW2_07 Double,
  PRW2_08 Double,
  PRW2_09 Double,
  PRW2_10 Double,
  PRW2_11 Double,
  PRW2_12 Double,
  DAYP_01 Double,
  DAYP_02 Double,
  DAYP_03 Double,
  DAYP_04 Double,
  DAYP_05 Double,
  DAYP_06 Double,
  DAYP_07 Double,
  DAYP_08 Double,
  DAYP_09 Double,
  DAYP_10 Double,
  DAYP_11 Double,
  DAYP_12 Double,
  WI_01 Double,
  WI_02 Double,
  WI_03 Double,
  WI_04 Double,
  WI_05 Double,
  WI_06 Double,
  WI_07 Double,
  WI_08 Double,
  WI_09 Double,
  WI_10 Double,
  WI_11 Double,
  WI_12 Double,
  OBSL_01 Double,
  OBSL_02 Double,
  OBSL_03 Double,
  OBSL_04 Double,
  OBSL_05 Double,
  OBSL_06 Double,
  OBSL_07 Double,
  OBSL_08 Double,
  OBSL_09 Double,
  OBSL_10 Double,
  OBSL_11 Double,
  OBSL_12 Double,
  RH_01 Double,
  RH_02 Double,
  RH_03 Double,
  RH_04 Double,
  RH_05 Double,
  RH_06 Double,
  RH_07 Double,
  RH_08 Double,
  RH_09 Double,
  RH_10 Double,
  RH_11 Double,
  RH_12 Double,
  UAV_01 Double,
  UAV_02 Double,
  UAV_03 Double,
  UAV_04 Double,
  UAV_05 Double,
  UAV_06 Double,
  UAV_07 Double,
  UAV_08 Double,
  UAV_09 Double,
  UAV_10 Double,
  UAV_11 Double,
  UAV_12 Double
);
INSERT INTO tblWPM1MO VALUES (1, '', 'IA', 'CENTRAL IA', 42.0, -93.6, 300.0, 2.0, 4.6, 9.8, 16.3, 21.5, 26.7, 28.0, 26.7, 22.8, 16.3, 9.8, 4.6, -8.0, -5.8, -1.4, 4.1, 8.5, 12.9, 14.0, 12.9, 9.6, 4.1, -1.4, -5.8, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 37.5, 45.0, 60.0, 75.0, 90.0, 90.0, 75.0, 67.5, 67.5, 60.0, 52.5, 45.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 3.5, 4.2, 5.6, 7.0, 8.4, 8.4, 7.0, 6.3, 6.3, 5.6, 4.9, 4.2, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 7.0, 8.8, 12.4, 16.9, 20.5, 24.1, 25.0, 24.1, 21.4, 16.9, 12.4, 8.8, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0);
INSERT INTO tblWPM1MO VALUES (2, '', 'TX', 'CENTRAL TX', 31.1, -97.3, 200.0, 13.0, 15.6, 20.8, 27.3, 32.5, 37.7, 39.0, 37.7, 33.8, 27.3, 20.8, 15.6, 2.0, 4.2, 8.6, 14.1, 18.5, 22.9, 24.0, 22.9, 19.6, 14.1, 8.6, 4.2, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 35.0, 42.0, 56.0, 70.0, 84.0, 84.0, 70.0, 63.0, 63.0, 56.0, 49.0, 42.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 3.5, 4.2, 5.6, 7.0, 8.4, 8.4, 7.0, 6.3, 6.3, 5.6, 4.9, 4.2, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 7.0, 8.8, 12.4, 16.9, 20.5, 24.1, 25.0, 24.1, 21.4, 16.9, 12.4, 8.8, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0);
CREATE TABLE tblWPM1MO_Default (
  WID INTEGER PRIMARY KEY,
  STATE TEXT,
  STATION TEXT,
  LAT Double,
  LON Double,
  ELEV Double,
  OBMX_01 Double,
  OBMX_02 Double,
  OBMX_03 Double,
  OBMX_04 Double,
  OBMX_05 Double,
  OBMX_06 Double,
  OBMX_07 Double,
  OBMX_08 Double,
  OBMX_09 Double,
  OBMX_10 Double,
  OBMX_11 Double,
  OBMX_12 Double,
  OBMN_01 Double,
  OBMN_02 Double,
  OBMN_03 Double,
  OBMN_04 Double,
  OBMN_05 Double,
  OBMN_06 Double,
  OBMN_07 Double,
  OBMN_08 Double,
  OBMN_09 Double,
  OBMN_10 Double,
  OBMN_11 Double,
  OBMN_12 Double,
  SDTMX_01 Double,
  SDTMX_02 Double,
  SDTMX_03 Double,
  SDTMX_04 Double,
  SDTMX_05 Double,
  SDTMX_06 Double,
  SDTMX_07 Double,
  SDTMX_08 Double,
  SDTMX_09 Double,
  SDTMX_10 Double,
  SDTMX_11 Double,
  SDTMX_12 Double,
  SDTMN_01 Double,
  SDTMN_02 Double,
  SDTMN_03 Double,
  SDTMN_04 Double,
  SDTMN_05 Double,
  SDTMN_06 Double,
  SDTMN_07 Double,
  SDTMN_08 Double,
  SDTMN_09 Double,
  SDTMN_10 Double,
  SDTMN_11 Double,
  SDTMN_12 Double,
  RMO_01 Double,
  RMO_02 Double,
  RMO_03 Double,
  RMO_04 Double,
  RMO_05 Double,
  RMO_06 Double,
  RMO_07 Double,
  RMO_08 Double,
  RMO_09 Double,
  RMO_10 Double,
  RMO_11 Double,
  RMO_12 Double,
  RST2_01 Double,
  RST2_02 Double,
  RST2_03 Double,
  RST2_04 Double,
  RST2_05 Double,
  RST2_06 Double,
  RST2_07 Double,
  RST2_08 Double,
  RST2_09 Double,
  RST2_10 Double,
  RST2_11 Double,
  RST2_12 Double,
  RST3_01 Double,
  RST3_02 Double,
  RST3_03 Double,
  RST3_04 Double,
  RST3_05 Double,
  RST3_06 Double,
  RST3_07 Double,
  RST3_08 Double,
  RST3_09 Double,
  RST3_10 Double,
  RST3_11 Double,
  RST3_12 Double,
  PRW1_01 Double,
  PRW1_02 Double,
  PRW1_03 Double,
  PRW1_04 Double,
  PRW1_05 Double,
  PRW1_06 Double,
  PRW1_07 Double,
  PRW1_08 Double,
  PRW1_09 Double,
  PRW1_10 Double,
  PRW1_11 Double,
  PRW1_12 Double,
  PRW2_01 Double,
  PRW2_02 Double,
  PRW2_03 Double,
  PRW2_04 Double,
  PRW2_05 Double,
  PRW2_06 Double,
  PRW2_07 Double,
  PRW2_08 Double,
  PRW2_09 Double,
  PRW2_10 Double,
  PRW2_11 Double,
  PRW2_12 Double,
  DAYP_01 Double,
  DAYP_02 Double,
  DAYP_03 Double,
  DAYP_04 Double,
  DAYP_05 Double,
  DAYP_06 Double,
  DAYP_07 Double,
  DAYP_08 Double,
  DAYP_09 Double,
  DAYP_10 Double,
  DAYP_11 Double,
  DAYP_12 Double,
  WI_01 Double,
  WI_02 Double,
  WI_03 Double,
  WI_04 Double,
  WI_05 Double,
  WI_06 Double,
  WI_07 Double,
  WI_08 Double,
  WI_09 Double,
  WI_10 Double,
  WI_11 Double,
  WI_12 Double,
  OBSL_01 Double,
  OBSL_02 Double,
  OBSL_03 Double,
  OBSL_04 Double,
  OBSL_05 Double,
  OBSL_06 Double,
  OBSL_07 Double,
  OBSL_08 Double,
  OBSL_09 Double,
  OBSL_10 Double,
  OBSL_11 Double,
  OBSL_12 Double,
  RH_01 Double,
  RH_02 Double,
  RH_03 Double,
  RH_04 Double,
  RH_05 Double,
  RH_06 Double,
  RH_07 Double,
  RH_08 Double,
  RH_09 Double,
  RH_10 Double,
  RH_11 Double,
  RH_12 Double,
  DATETOUCHED DATETIME,
  UAV_01 Double,
  UAV_02 Double,
  UAV_03 Double,
  UAV_04 Double,
  UAV_05 Double,
  UAV_06 Double,
  UAV_07 Double,
  UAV_08 Double,
  UAV_09 Double,
  UAV_10 Double,
  UAV_11 Double,
  UAV_12 Double
);
INSERT INTO tblWPM1MO_Default VALUES (1, 'IA', 'CENTRAL IA', 42.0, -93.6, 300.0, 2.0, 4.6, 9.8, 16.3, 21.5, 26.7, 28.0, 26.7, 22.8, 16.3, 9.8, 4.6, -8.0, -5.8, -1.4, 4.1, 8.5, 12.9, 14.0, 12.9, 9.6, 4.1, -1.4, -5.8, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 37.5, 45.0, 60.0, 75.0, 90.0, 90.0, 75.0, 67.5, 67.5, 60.0, 52.5, 45.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 3.5, 4.2, 5.6, 7.0, 8.4, 8.4, 7.0, 6.3, 6.3, 5.6, 4.9, 4.2, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 7.0, 8.8, 12.4, 16.9, 20.5, 24.1, 25.0, 24.1, 21.4, 16.9, 12.4, 8.8, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, NULL, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0);
INSERT INTO tblWPM1MO_Default VALUES (2, 'TX', 'CENTRAL TX', 31.1, -97.3, 200.0, 13.0, 15.6, 20.8, 27.3, 32.5, 37.7, 39.0, 37.7, 33.8, 27.3, 20.8, 15.6, 2.0, 4.2, 8.6, 14.1, 18.5, 22.9, 24.0, 22.9, 19.6, 14.1, 8.6, 4.2, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 35.0, 42.0, 56.0, 70.0, 84.0, 84.0, 70.0, 63.0, 63.0, 56.0, 49.0, 42.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 3.5, 4.2, 5.6, 7.0, 8.4, 8.4, 7.0, 6.3, 6.3, 5.6, 4.9, 4.2, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 7.0, 8.8, 12.4, 16.9, 20.5, 24.1, 25.0, 24.1, 21.4, 16.9, 12.4, 8.8, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, NULL, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0);
CREATE TABLE tblWPM1MO_US (
  WID INTEGER PRIMARY KEY,
  STATE TEXT,
  STATION TEXT,
  LAT Double,
  LON Double,
  ELEV Double,
  OBMX_01 Double,
  OBMX_02 Double,
  OBMX_03 Double,
  OBMX_04 Double,
  OBMX_05 Double,
  OBMX_06 Double,
  OBMX_07 Double,
  OBMX_08 Double,
  OBMX_09 Double,
  OBMX_10 Double,
  OBMX_11 Double,
  OBMX_12 Double,
  OBMN_01 Double,
  OBMN_02 Double,
  OBMN_03 Double,
  OBMN_04 Double,
  OBMN_05 Double,
  OBMN_06 Double,
  OBMN_07 Double,
  OBMN_08 Double,
  OBMN_09 Double,
  OBMN_10 Double,
  OBMN_11 Double,
  OBMN_12 Double,
  SDTMX_01 Double,
  SDTMX_02 Double,
  SDTMX_03 Double,
  SDTMX_04 Double,
  SDTMX_05 Double,
  SDTMX_06 Double,
  SDTMX_07 Double,
  SDTMX_08 Double,
  SDTMX_09 Double,
  SDTMX_10 Double,
  SDTMX_11 Double,
  SDTMX_12 Double,
  SDTMN_01 Double,
  SDTMN_02 Double,
  SDTMN_03 Double,
  SDTMN_04 Double,
  SDTMN_05 Double,
  SDTMN_06 Double,
  SDTMN_07 Double,
  SDTMN_08 Double,
  SDTMN_09 Double,
  SDTMN_10 Double,
  SDTMN_11 Double,
  SDTMN_12 Double,
  RMO_01 Double,
  RMO_02 Double,
  RMO_03 Double,
  RMO_04 Double,
  RMO_05 Double,
  RMO_06 Double,
  RMO_07 Double,
  RMO_08 Double,
  RMO_09 Double,
  RMO_10 Double,
  RMO_11 Double,
  RMO_12 Double,
  RST2_01 Double,
  RST2_02 Double,
  RST2_03 Double,
  RST2_04 Double,
  RST2_05 Double,
  RST2_06 Double,
  RST2_07 Double,
  RST2_08 Double,
  RST2_09 Double,
  RST2_10 Double,
  RST2_11 Double,
  RST2_12 Double,
  RST3_01 Double,
  RST3_02 Double,
  RST3_03 Double,
  RST3_04 Double,
  RST3_05 Double,
  RST3_06 Double,
  RST3_07 Double,
  RST3_08 Double,
  RST3_09 Double,
  RST3_10 Double,
  RST3_11 Double,
  RST3_12 Double,
  PRW1_01 Double,
  PRW1_02 Double,
  PRW1_03 Double,
  PRW1_04 Double,
  PRW1_05 Double,
  PRW1_06 Double,
  PRW1_07 Double,
  PRW1_08 Double,
  PRW1_09 Double,
  PRW1_10 Double,
  PRW1_11 Double,
  PRW1_12 Double,
  PRW2_01 Double,
  PRW2_02 Double,
  PRW2_03 Double,
  PRW2_04 Double,
  PRW2_05 Double,
  PRW2_06 Double,
  PRW2_07 Double,
  PRW2_08 Double,
  PRW2_09 Double,
  PRW2_10 Double,
  PRW2_11 Double,
  PRW2_12 Double,
  DAYP_01 Double,
  DAYP_02 Double,
  DAYP_03 Double,
  DAYP_04 Double,
  DAYP_05 Double,
  DAYP_06 Double,
  DAYP_07 Double,
  DAYP_08 Double,
  DAYP_09 Double,
  DAYP_10 Double,
  DAYP_11 Double,
  DAYP_12 Double,
  WI_01 Double,
  WI_02 Double,
  WI_03 Double,
  WI_04 Double,
  WI_05 Double,
  WI_06 Double,
  WI_07 Double,
  WI_08 Double,
  WI_09 Double,
  WI_10 Double,
  WI_11 Double,
  WI_12 Double,
  OBSL_01 Double,
  OBSL_02 Double,
  OBSL_03 Double,
  OBSL_04 Double,
  OBSL_05 Double,
  OBSL_06 Double,
  OBSL_07 Double,
  OBSL_08 Double,
  OBSL_09 Double,
  OBSL_10 Double,
  OBSL_11 Double,
  OBSL_12 Double,
  RH_01 Double,
  RH_02 Double,
  RH_03 Double,
  RH_04 Double,
  RH_05 Double,
  RH_06 Double,
  RH_07 Double,
  RH_08 Double,
  RH_09 Double,
  RH_10 Double,
  RH_11 Double,
  RH_12 Double,
  UAV_01 Double,
  UAV_02 Double,
  UAV_03 Double,
  UAV_04 Double,
  UAV_05 Double,
  UAV_06 Double,
  UAV_07 Double,
  UAV_08 Double,
  UAV_09 Double,
  UAV_10 Double,
  UAV_11 Double,
  UAV_12 Double
);
INSERT INTO tblWPM1MO_US VALUES (1, 'IA', 'CENTRAL IA', 42.0, -93.6, 300.0, 2.0, 4.6, 9.8, 16.3, 21.5, 26.7, 28.0, 26.7, 22.8, 16.3, 9.8, 4.6, -8.0, -5.8, -1.4, 4.1, 8.5, 12.9, 14.0, 12.9, 9.6, 4.1, -1.4, -5.8, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 37.5, 45.0, 60.0, 75.0, 90.0, 90.0, 75.0, 67.5, 67.5, 60.0, 52.5, 45.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 3.5, 4.2, 5.6, 7.0, 8.4, 8.4, 7.0, 6.3, 6.3, 5.6, 4.9, 4.2, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 7.0, 8.8, 12.4, 16.9, 20.5, 24.1, 25.0, 24.1, 21.4, 16.9, 12.4, 8.8, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0);
INSERT INTO tblWPM1MO_US VALUES (2, 'TX', 'CENTRAL TX', 31.1, -97.3, 200.0, 13.0, 15.6, 20.8, 27.3, 32.5, 37.7, 39.0, 37.7, 33.8, 27.3, 20.8, 15.6, 2.0, 4.2, 8.6, 14.1, 18.5, 22.9, 24.0, 22.9, 19.6, 14.1, 8.6, 4.2, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 35.0, 42.0, 56.0, 70.0, 84.0, 84.0, 70.0, 63.0, 63.0, 56.0, 49.0, 42.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 3.5, 4.2, 5.6, 7.0, 8.4, 8.4, 7.0, 6.3, 6.3, 5.6, 4.9, 4.2, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 7.0, 8.8, 12.4, 16.9, 20.5, 24.1, 25.0, 24.1, 21.4, 16.9, 12.4, 8.8, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0);
INSERT INTO tblWPM1MO_US VALUES (3, 'NE', 'EASTERN NE', 41.2, -96.0, 350.0, 3.0, 5.6, 10.8, 17.3, 22.5, 27.7, 29.0, 27.7, 23.8, 17.3, 10.8, 5.6, -9.0, -6.8, -2.4, 3.1, 7.5, 11.9, 13.0, 11.9, 8.6, 3.1, -2.4, -6.8, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 3.5, 30.0, 36.0, 48.0, 60.0, 72.0, 72.0, 60.0, 54.0, 54.0, 48.0, 42.0, 36.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 9.0, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 1.5, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.2, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 0.45, 3.5, 4.2, 5.6, 7.0, 8.4, 8.4, 7.0, 6.3, 6.3, 5.6, 4.9, 4.2, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 20.0, 7.0, 8.8, 12.4, 16.9, 20.5, 24.1, 25.0, 24.1, 21.4, 16.9, 12.4, 8.8, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.65, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0);
CREATE TABLE tblWINDMO (
  WID INTEGER PRIMARY KEY,
  STATE TEXT,
  STATION TEXT,
  LAT Double,
  LON Double,
  ELEV Double,
  WVL_01 Double,
  WVL_02 Double,
  WVL_03 Double,
  WVL_04 Double,
  WVL_05 Double,
  WVL_06 Double,
  WVL_07 Double,
  WVL_08 Double,
  WVL_09 Double,
  WVL_10 Double,
  WVL_11 Double,
  WVL_12 Double,
  DIR1_01 Double,
  DIR1_02 Double,
  DIR1_03 Double,
  DIR1_04 Double,
  DIR1_05 Double,
  DIR1_06 Double,
  DIR1_07 Double,
  DIR1_08 Double,
  DIR1_09 Double,
  DIR1_10 Double,
  DIR1_11 Double,
  DIR1_12 Double,
  DIR2_01 Double,
  DIR2_02 Double,
  DIR2_03 Double,
  DIR2_04 Double,
  DIR2_05 Double,
  DIR2_06 Double,
  DIR2_07 Double,
  DIR2_08 Double,
  DIR2_09 Double,
  DIR2_10 Double,
  DIR2_11 Double,
  DIR2_12 Double,
  DIR3_01 Double,
  DIR3_02 Double,
  DIR3_03 Double,
  DIR3_04 Double,
  DIR3_05 Double,
  DIR3_06 Double,
  DIR3_07 Double,
  DIR3_08 Double,
  DIR3_09 Double,
  DIR3_10 Double,
  DIR3_11 Double,
  DIR3_12 Double,
  DIR4_01 Double,
  DIR4_02 Double,
  DIR4_03 Double,
  DIR4_04 Double,
  DIR4_05 Double,
  DIR4_06 Double,
  DIR4_07 Double,
  DIR4_08 Double,
  DIR4_09 Double,
  DIR4_10 Double,
  DIR4_11 Double,
  DIR4_12 Double,
  DIR5_01 Double,
  DIR5_02 Double,
  DIR5_03 Double,
  DIR5_04 Double,
  DIR5_05 Double,
  DIR5_06 Double,
  DIR5_07 Double,
  DIR5_08 Double,
  DIR5_09 Double,
  DIR5_10 Double,
  DIR5_11 Double,
  DIR5_12 Double,
  DIR6_01 Double,
  DIR6_02 Double,
  DIR6_03 Double,
  DIR6_04 Double,
  DIR6_05 Double,
  DIR6_06 Double,
  DIR6_07 Double,
  DIR6_08 Double,
  DIR6_09 Double,
  DIR6_10 Double,
  DIR6_11 Double,
  DIR6_12 Double,
  DIR7_01 Double,
  DIR7_02 Double,
  DIR7_03 Double,
  DIR7_04 Double,
  DIR7_05 Double,
  DIR7_06 Double,
  DIR7_07 Double,
  DIR7_08 Double,
  DIR7_09 Double,
  DIR7_10 Double,
  DIR7_11 Double,
  DIR7_12 Double,
  DIR8_01 Double,
  DIR8_02 Double,
  DIR8_03 Double,
  DIR8_04 Double,
  DIR8_05 Double,
  DIR8_06 Double,
  DIR8_07 Double,
  DIR8_08 Double,
  DIR8_09 Double,
  DIR8_10 Double,
  DIR8_11 Double,
  DIR8_12 Double,
  DIR9_01 Double,
  DIR9_02 Double,
  DIR9_03 Double,
  DIR9_04 Double,
  DIR9_05 Double,
  DIR9_06 Double,
  DIR9_07 Double,
  DIR9_08 Double,
  DIR9_09 Double,
  DIR9_10 Double,
  DIR9_11 Double,
  DIR9_12 Double,
  DIR10_01 Double,
  DIR10_02 Double,
  DIR10_03 Double,
  DIR10_04 Double,
  DIR10_05 Double,
  DIR10_06 Double,
  DIR10_07 Double,
  DIR10_08 Double,
  DIR10_09 Double,
  DIR10_10 Double,
  DIR10_11 Double,
  DIR10_12 Double,
  DIR11_01 Double,
  DIR11_02 Double,
  DIR11_03 Double,
  DIR11_04 Double,
  DIR11_05 Double,
  DIR11_06 Double,
  DIR11_07 Double,
  DIR11_08 Double,
  DIR11_09 Double,
  DIR11_10 Double,
  DIR11_11 Double,
  DIR11_12 Double,
  DIR12_01 Double,
  DIR12_02 Double,
  DIR12_03 Double,
  DIR12_04 Double,
  DIR12_05 Double,
  DIR12_06 Double,
  DIR12_07 Double,
  DIR12_08 Double,
  DIR12_09 Double,
  DIR12_10 Double,
  DIR12_11 Double,
  DIR12_12 Double,
  DIR13_01 Double,
  DIR13_02 Double,
  DIR13_03 Double,
  DIR13_04 Double,
  DIR13_05 Double,
  DIR13_06 Double,
  DIR13_07 Double,
  DIR13_08 Double,
  DIR13_09 Double,
  DIR13_10 Double,
  DIR13_11 Double,
  DIR13_12 Double,
  DIR14_01 Double,
  DIR14_02 Double,
  DIR14_03 Double,
  DIR14_04 Double,
  DIR14_05 Double,
  DIR14_06 Double,
  DIR14_07 Double,
  DIR14_08 Double,
  DIR14_09 Double,
  DIR14_10 Double,
  DIR14_11 Double,
  DIR14_12 Double,
  DIR15_01 Double,
  DIR15_02 Double,
  DIR15_03 Double,
  DIR15_04 Double,
  DIR15_05 Double,
  DIR15_06 Double,
  DIR15_07 Double,
  DIR15_08 Double,
  DIR15_09 Double,
  DIR15_10 Double,
  DIR15_11 Double,
  DIR15_12 Double,
  DIR16_01 Double,
  DIR16_02 Double,
  DIR16_03 Double,
  DIR16_04 Double,
  DIR16_05 Double,
  DIR16_06 Double,
  DIR16_07 Double,
  DIR16_08 Double,
  DIR16_09 Double,
  DIR16_10 Double,
  DIR16_11 Double,
  DIR16_12 Double,
  FNAME TEXT
);
INSERT INTO tblWINDMO VALUES (1, 'IA', 'CENTRAL IA', 42.0, -93.6, 300.0, 4.5, 4.5, 4.5, 4.5, 4.5, 4.5, 4.5, 4.5, 4.5, 4.5, 4.5, 4.5, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, '');
INSERT INTO tblWINDMO VALUES (2, 'TX', 'CENTRAL TX', 31.1, -97.3, 200.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, '');
CREATE TABLE tblWINDMO_Default (
  WID INTEGER PRIMARY KEY,
  STATE TEXT,
  STATION TEXT,
  LAT Double,
  LON Double,
  ELEV Double,
  WVL_01 Double,
  WVL_02 Double,
  WVL_03 Double,
  WVL_04 Double,
  WVL_05 Double,
  WVL_06 Double,
  WVL_07 Double,
  WVL_08 Double,
  WVL_09 Double,
  WVL_10 Double,
  WVL_11 Double,
  WVL_12 Double,
  DIR1_01 Double,
  DIR1_02 Double,
  DIR1_03 Double,
  DIR1_04 Double,
  DIR1_05 Double,
  DIR1_06 Double,
  DIR1_07 Double,
  DIR1_08 Double,
  DIR1_09 Double,
  DIR1_10 Double,
  DIR1_11 Double,
  DIR1_12 Double,
  DIR2_01 Double,
  DIR2_02 Double,
  DIR2_03 Double,
  DIR2_04 Double,
  DIR2_05 Double,
  DIR2_06 Double,
  DIR2_07 Double,
  DIR2_08 Double,
  DIR2_09 Double,
  DIR2_10 Double,
  DIR2_11 Double,
  DIR2_12 Double,
  DIR3_01 Double,
  DIR3_02 Double,
  DIR3_03 Double,
  DIR3_04 Double,
  DIR3_05 Double,
  DIR3_06 Double,
  DIR3_07 Double,
  DIR3_08 Double,
  DIR3_09 Double,
  DIR3_10 Double,
  DIR3_11 Double,
  DIR3_12 Double,
  DIR4_01 Double,
  DIR4_02 Double,
  DIR4_03 Double,
  DIR4_04 Double,
  DIR4_05 Double,
  DIR4_06 Double,
  DIR4_07 Double,
  DIR4_08 Double,
  DIR4_09 Double,
  DIR4_10 Double,
  DIR4_11 Double,
  DIR4_12 Double,
  DIR5_01 Double,
  DIR5_02 Double,
  DIR5_03 Double,
  DIR5_04 Double,
  DIR5_05 Double,
  DIR5_06 Double,
  DIR5_07 Double,
  DIR5_08 Double,
  DIR5_09 Double,
  DIR5_10 Double,
  DIR5_11 Double,
  DIR5_12 Double,
  DIR6_01 Double,
  DIR6_02 Double,
  DIR6_03 Double,
  DIR6_04 Double,
  DIR6_05 Double,
  DIR6_06 Double,
  DIR6_07 Double,
  DIR6_08 Double,
  DIR6_09 Double,
  DIR6_10 Double,
  DIR6_11 Double,
  DIR6_12 Double,
  DIR7_01 Double,
  DIR7_02 Double,
  DIR7_03 Double,
  DIR7_04 Double,
  DIR7_05 Double,
  DIR7_06 Double,
  DIR7_07 Double,
  DIR7_08 Double,
  DIR7_09 Double,
  DIR7_10 Double,
  DIR7_11 Double,
  DIR7_12 Double,
  DIR8_01 Double,
  DIR8_02 Double,
  DIR8_03 Double,
  DIR8_04 Double,
  DIR8_05 Double,
  DIR8_06 Double,
  DIR8_07 Double,
  DIR8_08 Double,
  DIR8_09 Double,
  DIR8_10 Double,
  DIR8_11 Double,
  DIR8_12 Double,
  DIR9_01 Double,
  DIR9_02 Double,
  DIR9_03 Double,
  DIR9_04 Double,
  DIR9_05 Double,
  DIR9_06 Double,
  DIR9_07 Double,
  DIR9_08 Double,
  DIR9_09 Double,
  DIR9_10 Double,
  DIR9_11 Double,
  DIR9_12 Double,
  DIR10_01 Double,
  DIR10_02 Double,
  DIR10_03 Double,
  DIR10_04 Double,
  DIR10_05 Double,
  DIR10_06 Double,
  DIR10_07 Double,
  DIR10_08 Double,
  DIR10_09 Double,
  DIR10_10 Double,
  DIR10_11 Double,
  DIR10_12 Double,
  DIR11_01 Double,
  DIR11_02 Double,
  DIR11_03 Double,
  DIR11_04 Double,
  DIR11_05 Double,
  DIR11_06 Double,
  DIR11_07 Double,
  DIR11_08 Double,
  DIR11_09 Double,
  DIR11_10 Double,
  DIR11_11 Double,
  DIR11_12 Double,
  DIR12_01 Double,
  DIR12_02 Double,
  DIR12_03 Double,
  DIR12_04 Double,
  DIR12_05 Double,
  DIR12_06 Double,
  DIR12_07 Double,
  DIR12_08 Double,
  DIR12_09 Double,
  DIR12_10 Double,
  DIR12_11 Double,
  DIR12_12 Double,
  DIR13_01 Double,
  DIR13_02 Double,
  DIR13_03 Double,
  DIR13_04 Double,
  DIR13_05 Double,
  DIR13_06 Double,
  DIR13_07 Double,
  DIR13_08 Double,
  DIR13_09 Double,
  DIR13_10 Double,
  DIR13_11 Double,
  DIR13_12 Double,
  DIR14_01 Double,
  DIR14_02 Double,
  DIR14_03 Double,
  DIR14_04 Double,
  DIR14_05 Double,
  DIR14_06 Double,
  DIR14_07 Double,
  DIR14_08 Double,
  DIR14_09 Double,
  DIR14_10 Double,
  DIR14_11 Double,
  DIR14_12 Double,
  DIR15_01 Double,
  DIR15_02 Double,
  DIR15_03 Double,
  DIR15_04 Double,
  DIR15_05 Double,
  DIR15_06 Double,
  DIR15_07 Double,
  DIR15_08 Double,
  DIR15_09 Double,
  DIR15_10 Double,
  DIR15_11 Double,
  DIR15_12 Double,
  DIR16_01 Double,
  DIR16_02 Double,
  DIR16_03 Double,
  DIR16_04 Double,
  DIR16_05 Double,
  DIR16_06 Double,
  DIR16_07 Double,
  DIR16_08 Double,
  DIR16_09 Double,
  DIR16_10 Double,
  DIR16_11 Double,
  DIR16_12 Double,
  DATETOUCHED DATETIME
);
INSERT INTO tblWINDMO_Default VALUES (1, 'IA', 'CENTRAL IA', 42.0, -93.6, 300.0, 4.5, 4.5, 4.5, 4.5, 4.5, 4.5, 4.5, 4.5, 4.5, 4.5, 4.5, 4.5, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, NULL);
INSERT INTO tblWINDMO_Default VALUES (2, 'TX', 'CENTRAL TX', 31.1, -97.3, 200.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, NULL);
CREATE TABLE tblWINDMO_US (
  WID INTEGER PRIMARY KEY,
  STATE TEXT,
  STATION TEXT,
  LAT Double,
  LON Double,
  ELEV Double,
  WVL_01 Double,
  WVL_02 Double,
  WVL_03 Double,
  WVL_04 Double,
  WVL_05 Double,
  WVL_06 Double,
  WVL_07 Double,
  WVL_08 Double,
  WVL_09 Double,
  WVL_10 Double,
  WVL_11 Double,
  WVL_12 Double,
  DIR1_01 Double,
  DIR1_02 Double,
  DIR1_03 Double,
  DIR1_04 Double,
  DIR1_05 Double,
  DIR1_06 Double,
  DIR1_07 Double,
  DIR1_08 Double,
  DIR1_09 Double,
  DIR1_10 Double,
  DIR1_11 Double,
  DIR1_12 Double,
  DIR2_01 Double,
  DIR2_02 Double,
  DIR2_03 Double,
  DIR2_04 Double,
  DIR2_05 Double,
  DIR2_06 Double,
  DIR2_07 Double,
  DIR2_08 Double,
  DIR2_09 Double,
  DIR2_10 Double,
  DIR2_11 Double,
  DIR2_12 Double,
  DIR3_01 Double,
  DIR3_02 Double,
  DIR3_03 Double,
  DIR3_04 Double,
  DIR3_05 Double,
  DIR3_06 Double,
  DIR3_07 Double,
  DIR3_08 Double,
  DIR3_09 Double,
  DIR3_10 Double,
  DIR3_11 Double,
  DIR3_12 Double,
  DIR4_01 Double,
  DIR4_02 Double,
  DIR4_03 Double,
  DIR4_04 Double,
  DIR4_05 Double,
  DIR4_06 Double,
  DIR4_07 Double,
  DIR4_08 Double,
  DIR4_09 Double,
  DIR4_10 Double,
  DIR4_11 Double,
  DIR4_12 Double,
  DIR5_01 Double,
  DIR5_02 Double,
  DIR5_03 Double,
  DIR5_04 Double,
  DIR5_05 Double,
  DIR5_06 Double,
  DIR5_07 Double,
  DIR5_08 Double,
  DIR5_09 Double,
  DIR5_10 Double,
  DIR5_11 Double,
  DIR5_12 Double,
  DIR6_01 Double,
  DIR6_02 Double,
  DIR6_03 Double,
  DIR6_04 Double,
  DIR6_05 Double,
  DIR6_06 Double,
  DIR6_07 Double,
  DIR6_08 Double,
  DIR6_09 Double,
  DIR6_10 Double,
  DIR6_11 Double,
  DIR6_12 Double,
  DIR7_01 Double,
  DIR7_02 Double,
  DIR7_03 Double,
  DIR7_04 Double,
  DIR7_05 Double,
  DIR7_06 Double,
  DIR7_07 Double,
  DIR7_08 Double,
  DIR7_09 Double,
  DIR7_10 Double,
  DIR7_11 Double,
  DIR7_12 Double,
  DIR8_01 Double,
  DIR8_02 Double,
  DIR8_03 Double,
  DIR8_04 Double,
  DIR8_05 Double,
  DIR8_06 Double,
  DIR8_07 Double,
  DIR8_08 Double,
  DIR8_09 Double,
  DIR8_10 Double,
  DIR8_11 Double,
  DIR8_12 Double,
  DIR9_01 Double,
  DIR9_02 Double,
  DIR9_03 Double,
  DIR9_04 Double,
  DIR9_05 Double,
  DIR9_06 Double,
  DIR9_07 Double,
  DIR9_08 Double,
  DIR9_09 Double,
  DIR9_10 Double,
  DIR9_11 Double,
  DIR9_12 Double,
  DIR10_01 Double,
  DIR10_02 Double,
  DIR10_03 Double,
  DIR10_04 Double,
  DIR10_05 Double,
  DIR10_06 Double,
  DIR10_07 Double,
  DIR10_08 Double,
  DIR10_09 Double,
  DIR10_10 Double,
  DIR10_11 Double,
  DIR10_12 Double,
  DIR11_01 Double,
  DIR11_02 Double,
  DIR11_03 Double,
  DIR11_04 Double,
  DIR11_05 Double,
  DIR11_06 Double,
  DIR11_07 Double,
  DIR11_08 Double,
  DIR11_09 Double,
  DIR11_10 Double,
  DIR11_11 Double,
  DIR11_12 Double,
  DIR12_01 Double,
  DIR12_02 Double,
  DIR12_03 Double,
  DIR12_04 Double,
  DIR12_05 Double,
  DIR12_06 Double,
  DIR12_07 Double,
  DIR12_08 Double,
  DIR12_09 Double,
  DIR12_10 Double,
  DIR12_11 Double,
  DIR12_12 Double,
  DIR13_01 Double,
  DIR13_02 Double,
  DIR13_03 Double,
  DIR13_04 Double,
  DIR13_05 Double,
  DIR13_06 Double,
  DIR13_07 Double,
  DIR13_08 Double,
  DIR13_09 Double,
  DIR13_10 Double,
  DIR13_11 Double,
  DIR13_12 Double,
  DIR14_01 Double,
  DIR14_02 Double,
  DIR14_03 Double,
  DIR14_04 Double,
  DIR14_05 Double,
  DIR14_06 Double,
  DIR14_07 Double,
  DIR14_08 Double,
  DIR14_09 Double,
  DIR14_10 Double,
  DIR14_11 Double,
  DIR14_12 Double,
  DIR15_01 Double,
  DIR15_02 Double,
  DIR15_03 Double,
  DIR15_04 Double,
  DIR15_05 Double,
  DIR15_06 Double,
  DIR15_07 Double,
  DIR15_08 Double,
  DIR15_09 Double,
  DIR15_10 Double,
  DIR15_11 Double,
  DIR15_12 Double,
  DIR16_01 Double,
  DIR16_02 Double,
  DIR16_03 Double,
  DIR16_04 Double,
  DIR16_05 Double,
  DIR16_06 Double,
  DIR16_07 Double,
  DIR16_08 Double,
  DIR16_09 Double,
  DIR16_10 Double,
  DIR16_11 Double,
  DIR16_12 Double
);
INSERT INTO tblWINDMO_US VALUES (1, 'IA', 'CENTRAL IA', 42.0, -93.6, 300.0, 4.5, 4.5, 4.5, 4.5, 4.5, 4.5, 4.5, 4.5, 4.5, 4.5, 4.5, 4.5, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0);
INSERT INTO tblWINDMO_US VALUES (2, 'TX', 'CENTRAL TX', 31.1, -97.3, 200.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 4.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0);
INSERT INTO tblWINDMO_US VALUES (3, 'NE', 'EASTERN NE', 41.2, -96.0, 350.0, 5.0, 5.0, 5.0, 5.0, 5.0, 5.0, 5.0, 5.0, 5.0, 5.0, 5.0, 5.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 8.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0, 6.0);
CREATE TABLE usersoil (
  OBJECTID INTEGER PRIMARY KEY,
  MUID TEXT,
  SEQN INTEGER,
  SNAM TEXT,
  S5ID TEXT,
  CMPPCT Double,
  NLAYERS INTEGER,
  HYDGRP TEXT,
  SOL_ZMX Double,
  ANION_EXCL Double,
  SOL_CRK Double,
  TEXTURE TEXT,
  SOL_Z1 Double,
  SOL_BD1 Double,
  SOL_AWC1 Double,
  SOL_K1 Double,
  SOL_CBN1 Double,
  CLAY1 Double,
  SILT1 Double,
  SAND1 Double,
  ROCK1 Double,
  SOL_ALB1 Double,
  USLE_K1 Double,
  SOL_EC1 Double,
  SOL_Z2 Double,
  SOL_BD2 Double,
  SOL_AWC2 Double,
  SOL_K2 Double,
  SOL_CBN2 Double,
  CLAY2 Double,
  SILT2 Double,
  SAND2 Double,
  ROCK2 Double,
  SOL_ALB2 Double,
  USLE_K2 Double,
  SOL_EC2 Double,
  SOL_Z3 Double,
  SOL_BD3 Double,
  SOL_AWC3 Double,
  SOL_K3 Double,
  SOL_CBN3 Double,
  CLAY3 Double,
  SILT3 Double,
  SAND3 Double,
  ROCK3 Double,
  SOL_ALB3 Double,
  USLE_K3 Double,
  SOL_EC3 Double,
  SOL_Z4 Double,
  SOL_BD4 Double,
  SOL_AWC4 Double,
  SOL_K4 Double,
  SOL_CBN4 Double,
  CLAY4 Double,
  SILT4 Double,
  SAND4 Double,
  ROCK4 Double,
  SOL_ALB4 Double,
  USLE_K4 Double,
  SOL_EC4 Double,
  SOL_Z5 Double,
  SOL_BD5 Double,
  SOL_AWC5 Double,
  SOL_K5 Double,
  SOL_CBN5 Double,
  CLAY5 Double,
  SILT5 Double,
  SAND5 Double,
  ROCK5 Double,
  SOL_ALB5 Double,
  USLE_K5 Double,
  SOL_EC5 Double,
  SOL_Z6 Double,
  SOL_BD6 Double,
  SOL_AWC6 Double,
  SOL_K6 Double,
  SOL_CBN6 Double,
  CLAY6 Double,
  SILT6 Double,
  SAND6 Double,
  ROCK6 Double,
  SOL_ALB6 Double,
  USLE_K6 Double,
  SOL_EC6 Double,
  SOL_Z7 Double,
  SOL_BD7 Double,
  SOL_AWC7 Double,
  SOL_K7 Double,
  SOL_CBN7 Double,
  CLAY7 Double,
  SILT7 Double,
  SAND7 Double,
  ROCK7 Double,
  SOL_ALB7 Double,
  USLE_K7 Double,
  SOL_EC7 Double,
  SOL_Z8 Double,
  SOL_BD8 Double,
  SOL_AWC8 Double,
  SOL_K8 Double,
  SOL_CBN8 Double,
  CLAY8 Double,
  SILT8 Double,
  SAND8 Double,
  ROCK8 Double,
  SOL_ALB8 Double,
  USLE_K8 Double,
  SOL_EC8 Double,
  SOL_Z9 Double,
  SOL_BD9 Double,
  SOL_AWC9 Double,
  SOL_K9 Double,
  SOL_CBN9 Double,
  CLAY9 Double,
  SILT9 Double,
  SAND9 Double,
  ROCK9 Double,
  SOL_ALB9 Double,
  USLE_K9 Double,
  SOL_EC9 Double,
  SOL_Z10 Double,
  SOL_BD10 Double,
  SOL_AWC10 Double,
  SOL_K10 Double,
  SOL_CBN10 Double,
  CLAY10 Double,
  SILT10 Double,
  SAND10 Double,
  ROCK10 Double,
  SOL_ALB10 Double,
  USLE_K10 Double,
  SOL_EC10 Double
);
INSERT INTO usersoil VALUES (1, '', 1, 'USERLOAM', '', 100.0, 3, 'B', 1500.0, 0.5, 0.5, 'SIL', 200.0, 1.35, 0.2, 15.0, 2.0, 22.0, 60.0, 18.0, 0.0, 0.15, 0.32, 0.0, 700.0, 1.45, 0.18, 10.0, 0.8, 28.0, 55.0, 17.0, 2.0, 0.15, 0.32, 0.0, 1500.0, 1.55, 0.16, 5.0, 0.3, 30.0, 50.0, 20.0, 5.0, 0.15, 0.32, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0);
INSERT INTO usersoil VALUES (2, '', 1, 'USERCLAY', '', 100.0, 2, 'C', 1200.0, 0.5, 0.5, 'CL', 250.0, 1.4, 0.17, 5.0, 1.5, 35.0, 35.0, 30.0, 0.0, 0.13, 0.28, 0.0, 1200.0, 1.55, 0.15, 2.0, 0.5, 40.0, 30.0, 30.0, 3.0, 0.13, 0.28, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0);
CREATE TABLE soilrng (
  FIELD TEXT,
  MIN_ Double,
  MAX_ Double
);
INSERT INTO soilrng VALUES ('NLAYERS', 1, 10);
INSERT INTO soilrng VALUES ('SOL_ZMX', 0, 3500);
INSERT INTO soilrng VALUES ('ANION_EXCL', 0.01, 1);
INSERT INTO soilrng VALUES ('SOL_CRK', 0, 1);
INSERT INTO soilrng VALUES ('SOL_Z1', 0, 3500);
INSERT INTO soilrng VALUES ('SOL_BD1', 0.9, 2.5);
INSERT INTO soilrng VALUES ('SOL_AWC1', 0, 1);
INSERT INTO soilrng VALUES ('SOL_K1', 0, 2000);
INSERT INTO soilrng VALUES ('SOL_CBN1', 0.05, 10);
INSERT INTO soilrng VALUES ('CLAY1', 0, 100);
INSERT INTO soilrng VALUES ('SILT1', 0, 100);
INSERT INTO soilrng VALUES ('SAND1', 0, 100);
INSERT INTO soilrng VALUES ('ROCK1', 0, 100);
INSERT INTO soilrng VALUES ('SOL_ALB1', 0, 0.25);
INSERT INTO soilrng VALUES ('USLE_K1', 0, 0.65);
INSERT INTO soilrng VALUES ('SOL_EC1', 0, 100);
CREATE TABLE usgs (
  OBJECTID INTEGER PRIMARY KEY,
  VALUE INTEGER,
  CPNM TEXT
);
INSERT INTO usgs VALUES (1, 21, 'CORN');
INSERT INTO usgs VALUES (2, 22, 'PAST');
INSERT INTO usgs VALUES (3, 41, 'FRSD');
CREATE TABLE nlcd_lu (
  OBJECTID INTEGER PRIMARY KEY,
  VALUE INTEGER,
  CPNM TEXT
);
INSERT INTO nlcd_lu VALUES (1, 82, 'CORN');
INSERT INTO nlcd_lu VALUES (2, 81, 'PAST');
INSERT INTO nlcd_lu VALUES (3, 41, 'FRSD');
CREATE TABLE nlcd2001_lu (
  OBJECTID INTEGER PRIMARY KEY,
  VALUE INTEGER,
  CPNM TEXT
);
INSERT INTO nlcd2001_lu VALUES (1, 82, 'CORN');
INSERT INTO nlcd2001_lu VALUES (2, 81, 'PAST');
INSERT INTO nlcd2001_lu VALUES (3, 41, 'FRSD');
COMMIT;
