-- Schema of FY3Data.db, the SQLite database that stands in for the Access file FY3Data.mdb.
-- The tables and columns carry the names and types of FY3DataDataSet; the data layer runs this
-- script when it opens a database that holds no tables.
CREATE TABLE tblBathyHpsoInterp (Reservoir_ID INT, Elevation_ft DOUBLE, Volume_Mgal DOUBLE, Area_sqmi DOUBLE, LInContact_ft DOUBLE);
CREATE TABLE tblDailyClimate (ClimateTblID INTEGER PRIMARY KEY AUTOINCREMENT, ReservoirID INT, Date DATETIME, Precip DOUBLE, Evap DOUBLE);
CREATE TABLE tblDailyStreamflow (FlowtblID INTEGER PRIMARY KEY AUTOINCREMENT, ResID INT, Date DATETIME, Streamflow DOUBLE);
CREATE TABLE tblMainReservoirTable (Reservoir_ID INTEGER PRIMARY KEY AUTOINCREMENT, FullPWSID VARCHAR(50), SupplierID INT, PalisCode INT, ReservoirName VARCHAR(50), WatershedArea DOUBLE, SpillwayElevation DOUBLE, LowestIntakeElevation DOUBLE, Flashboards DOUBLE, BottomResElevation DOUBLE, UsableReservoirCapacity DOUBLE, Longitude DOUBLE, HasGroundWater BIT, Transmissivity DOUBLE, StorageCoefficient DOUBLE, WidthOfAquifer DOUBLE);
CREATE TABLE tblPublicWaterSuppliers (PWS_ID INTEGER PRIMARY KEY AUTOINCREMENT, PublicWaterSupplierID INT, PublicWaterSupplierName VARCHAR(50), Address1 VARCHAR(50), Address2 VARCHAR(50), Town VARCHAR(50), State VARCHAR(50), ZipCode VARCHAR(50), ContactName1 VARCHAR(50), Phone1 VARCHAR(50), Email1 VARCHAR(50), Contact_Name2 VARCHAR(50), Phone2 VARCHAR(50), Email2 VARCHAR(50), Comments TEXT, HowSystemConnected TEXT, FullPWS_ID VARCHAR(50));
CREATE TABLE tblWaterUse (ID INTEGER PRIMARY KEY AUTOINCREMENT, ResID DOUBLE, Month DOUBLE, PeakUsageFactor DOUBLE, Release_Mgal DOUBLE, OtherWd_Mgal DOUBLE);
CREATE TABLE tblSYEBasinCharacteristics (SYEID INT PRIMARY KEY, Reservoir_ID INT, Reservoir_Name VARCHAR(50), Area2Mi DOUBLE, ElevFT DOUBLE, PrecipIN DOUBLE, ALakePct DOUBLE, OutletX INT, OutletY INT, TempMAX DOUBLE, WetlandPct DOUBLE, SurfGeoPct DOUBLE, CentroidX INT, CentroidY INT, "Index Gage" VARCHAR(50));
CREATE TABLE tblDillaStQ (ID INTEGER PRIMARY KEY AUTOINCREMENT, Date DATETIME, Qmgd DOUBLE);
CREATE TABLE tblTempConfigurationTable (ResName VARCHAR(50), TransferMEthod VARCHAR(50), PumpCap DOUBLE, FeedsInto VARCHAR(50));
CREATE TABLE tblTempWU (ResID INT, Month INT, PUF DOUBLE, OtherUsers DOUBLE, Releases DOUBLE, ResName VARCHAR(50));
CREATE TABLE tblTempSimOptions (ResName VARCHAR(50), FailNum INT, FailPer INT, FailDur DOUBLE, FailMag DOUBLE, pctRed1 DOUBLE, pctRed2 DOUBLE, pctRed3 DOUBLE, pctStor1 DOUBLE, pctStor2 DOUBLE, pctStor3 DOUBLE);
CREATE TABLE tblTempResInfo (ResID INT, ResName VARCHAR(50), DrainageArea DOUBLE, MaxCapacity DOUBLE, SpillWayElev DOUBLE, IntakeElev DOUBLE, BottomElev DOUBLE, Transmissivity DOUBLE, StorageCoef DOUBLE, AquWidth DOUBLE, PALIS INT, PWSID VARCHAR(50));
