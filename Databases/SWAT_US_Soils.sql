-- US soils database (SWAT_US_Soils.mdb): a table of map-unit soils per state (<St>MUIDs) and the
-- look-up of the soils grid values (Stats_grd_lu), and the soils grid statsgo_grd as a raster of the
-- ArcObjects stand-in (table GDB_Raster: Name, Data = ASCII grid text, then its attribute table with
-- the STMUID of each grid value).
BEGIN TRANSACTION;
CREATE TABLE IaMUIDs (
  MUID TEXT,
  SEQN INTEGER,
  SNAM TEXT,
  S5ID TEXT,
  NLAYERS INTEGER,
  HYDGRP TEXT,
  SOL_ALB1 Double,
  SOL_Z1 Double,
  SOL_BD1 Double,
  SAND1 Double,
  SILT1 Double,
  SOL_CBN1 Double,
  ROCK1 Double,
  SOL_K1 Double,
  SOL_EC1 Double,
  SOL_Z2 Double,
  SOL_BD2 Double,
  SAND2 Double,
  SILT2 Double,
  SOL_CBN2 Double,
  ROCK2 Double,
  SOL_K2 Double,
  SOL_EC2 Double,
  SOL_Z3 Double,
  SOL_BD3 Double,
  SAND3 Double,
  SILT3 Double,
  SOL_CBN3 Double,
  ROCK3 Double,
  SOL_K3 Double,
  SOL_EC3 Double
);
INSERT INTO IaMUIDs VALUES ('IA001', 1, 'SILTYLOAM', 'IA0001', 3, 'B', 0.15, 200.0, 1.35, 18.0, 60.0, 2.0, 0.0, 15.0, 0.0, 700.0, 1.45, 17.0, 55.0, 0.8, 2.0, 10.0, 0.0, 1500.0, 1.55, 20.0, 50.0, 0.3, 5.0, 5.0, 0.0);
INSERT INTO IaMUIDs VALUES ('IA001', 2, 'CLAYLOAM', 'IA0002', 2, 'C', 0.13, 250.0, 1.4, 30.0, 35.0, 1.5, 0.0, 5.0, 0.0, 1200.0, 1.55, 30.0, 30.0, 0.5, 3.0, 2.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0);
INSERT INTO IaMUIDs VALUES ('IA002', 1, 'SANDYLOAM', 'IA0003', 2, 'A', 0.18, 300.0, 1.5, 65.0, 25.0, 1.0, 2.0, 40.0, 0.0, 1000.0, 1.6, 68.0, 20.0, 0.3, 8.0, 30.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0);
CREATE TABLE TxMUIDs (
  MUID TEXT,
  SEQN INTEGER,
  SNAM TEXT,
  S5ID TEXT,
  NLAYERS INTEGER,
  HYDGRP TEXT,
  SOL_ALB1 Double,
  SOL_Z1 Double,
  SOL_BD1 Double,
  SAND1 Double,
  SILT1 Double,
  SOL_CBN1 Double,
  ROCK1 Double,
  SOL_K1 Double,
  SOL_EC1 Double,
  SOL_Z2 Double,
  SOL_BD2 Double,
  SAND2 Double,
  SILT2 Double,
  SOL_CBN2 Double,
  ROCK2 Double,
  SOL_K2 Double,
  SOL_EC2 Double,
  SOL_Z3 Double,
  SOL_BD3 Double,
  SAND3 Double,
  SILT3 Double,
  SOL_CBN3 Double,
  ROCK3 Double,
  SOL_K3 Double,
  SOL_EC3 Double
);
INSERT INTO TxMUIDs VALUES ('TX001', 1, 'CLAYLOAM', 'TX0001', 2, 'C', 0.13, 250.0, 1.4, 30.0, 35.0, 1.5, 0.0, 5.0, 0.0, 1200.0, 1.55, 30.0, 30.0, 0.5, 3.0, 2.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0);
INSERT INTO TxMUIDs VALUES ('TX002', 1, 'SANDYLOAM', 'TX0002', 2, 'A', 0.18, 300.0, 1.5, 65.0, 25.0, 1.0, 2.0, 40.0, 0.0, 1000.0, 1.6, 68.0, 20.0, 0.3, 8.0, 30.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0, 0.0);
CREATE TABLE Stats_grd_lu (
  OBJECTID INTEGER PRIMARY KEY,
  VALUE INTEGER,
  STMUID TEXT
);
INSERT INTO Stats_grd_lu VALUES (1, 1, 'IA001');
INSERT INTO Stats_grd_lu VALUES (2, 2, 'IA002');
INSERT INTO Stats_grd_lu VALUES (3, 3, 'TX001');
INSERT INTO Stats_grd_lu VALUES (4, 4, 'TX002');
CREATE TABLE GDB_Raster (
  Name TEXT PRIMARY KEY,
  Data TEXT
);
INSERT INTO GDB_Raster VALUES ('statsgo_grd', 'ncols 2
nrows 2
xllcorner -10000000
yllcorner -10000000
cellsize 10000000
NODATA_value -9999
inttype 1
1 2
3 4
#STANDIN-TABLE
#SHAPE 0
#SR 
#FIELDS Rowid:6:0	VALUE:1:0	COUNT:1:0	STMUID:4:5
\N	1	1	IA001
\N	2	1	IA002
\N	3	1	TX001
\N	4	1	TX002
');
COMMIT;
