-- ZalrinexLinearisationsProdRelease.mdb as SQLite: the build (RalvoTra.vbproj, target
-- BuildDatabase) runs this script through sqlite3 into Database/ZalrinexLinearisationsProdRelease.mdb
-- next to the exe, and SetupDatabase copies that file as it would the Jet database.
-- Tables and columns follow the typed DataSet (InitClass of each XxxDataTable), in its column order.
-- Types: Integer -> INTEGER; Single -> REAL; Double -> DOUBLE; Text(n) -> VARCHAR(n) COLLATE NOCASE
-- (Jet compares text case-insensitively); Yes/No -> BOOLEAN (True = -1); OLE Object -> BLOB;
-- AutoNumber -> INTEGER PRIMARY KEY AUTOINCREMENT. No FOREIGN KEYs: the DataSet has no relations.
-- "-- req": LoadIModuleShape (ConfigurationForm.IModuleShape.vb) reads the column with a strict conversion, so it
-- must be non-NULL and in range for the joined row to load. Join keys used there:
--   Instrument.CompensationID -> Compensation.CompensationID
--   Instrument.CharacterisationKey -> Characterisation.CharacterisationID
--   Characterisation.DefaultName -> DefaultZalrinex.DefaultID (an INTEGER, unlike DefaultZalrinex.DefaultName)
--   Instrument.LinearisationKey -> Linearisation.LinearisationID

CREATE TABLE CalibrationReports (
    AnalogueNumber INTEGER PRIMARY KEY AUTOINCREMENT,
    CalType INTEGER,
    CalResult VARCHAR(4) COLLATE NOCASE,
    CalDate VARCHAR(50) COLLATE NOCASE,
    SerialNumber VARCHAR(16) COLLATE NOCASE,
    GasType VARCHAR(50) COLLATE NOCASE,
    GasRange INTEGER,
    GasUnits VARCHAR(50) COLLATE NOCASE,
    OutputType VARCHAR(3) COLLATE NOCASE,
    AnalogueLowOutput DOUBLE,
    AnalogueHighOutput DOUBLE,
    AnalogueZeroTrim INTEGER,
    AnalogueCheckLow DOUBLE,
    AnalogueCheckHigh DOUBLE,
    CalibrationLevel DOUBLE,
    NextCalDue VARCHAR(50) COLLATE NOCASE,
    PreGasCheck DOUBLE,
    PostGasCheck DOUBLE,
    AmbientTemperature DOUBLE,
    OwnerName VARCHAR(250) COLLATE NOCASE,
    OwnerAddress1 VARCHAR(250) COLLATE NOCASE,
    OwnerAddress2 VARCHAR(250) COLLATE NOCASE,
    OwnerAddress3 VARCHAR(250) COLLATE NOCASE,
    OwnerPostCode VARCHAR(20) COLLATE NOCASE,
    OwnerCountry VARCHAR(50) COLLATE NOCASE,
    OwnerTel VARCHAR(50) COLLATE NOCASE,
    OwnerFax VARCHAR(50) COLLATE NOCASE,
    OwnerEMail VARCHAR(50) COLLATE NOCASE,
    CertificateNumber VARCHAR(10) COLLATE NOCASE,
    OwnerLogo BLOB,
    CylinderLotNumber VARCHAR(20) COLLATE NOCASE,
    CylinderExpiryDate VARCHAR(20) COLLATE NOCASE,
    CylinderGasType VARCHAR(4) COLLATE NOCASE,
    CylinderConcentration VARCHAR(10) COLLATE NOCASE,
    ConformityHeader VARCHAR(254) COLLATE NOCASE,
    ConformityLine1 VARCHAR(254) COLLATE NOCASE,
    ConformityLine2 VARCHAR(254) COLLATE NOCASE,
    ConformityLine3 VARCHAR(254) COLLATE NOCASE
);

CREATE TABLE Characterisation (
    CharacterisationID INTEGER PRIMARY KEY AUTOINCREMENT,
    CharacterisationName VARCHAR(254) COLLATE NOCASE,
    CharacterisationIssue INTEGER,
    ModuleType INTEGER,                                    -- req
    ConfigurationVersion INTEGER,                          -- req
    UniqueModuleType INTEGER,                              -- req
    ModuleSubtype INTEGER,                                 -- req
    ColdstartTime INTEGER,                                 -- req
    WarmStartTime INTEGER,                                 -- req
    UpdateTime REAL,                                       -- req
    DampingLevel INTEGER,                                  -- req
    TemperatureLowLimit INTEGER,                           -- req
    TemperatureHighLimit INTEGER,                          -- req
    NominalLife INTEGER,                                   -- req
    ObscurationFaultLevel REAL,                            -- req
    ZeroFaultLevel REAL,                                   -- req
    SpanFaultLevel REAL,                                   -- req
    ZeroDisabled INTEGER,                                  -- req
    ObscurationWarningLevel REAL,
    DefaultName INTEGER                                    -- req
);

CREATE TABLE Compensation (
    CompensationID INTEGER PRIMARY KEY AUTOINCREMENT,
    CompensationName VARCHAR(254) COLLATE NOCASE,
    TableIssue INTEGER,                                    -- req
    NumberOfPoints INTEGER,                                -- req
    TemperaturePoint1 DOUBLE,                              -- req
    TemperaturePoint2 DOUBLE,                              -- req
    TemperaturePoint3 DOUBLE,                              -- req
    TemperaturePoint4 DOUBLE,                              -- req
    TemperaturePoint5 DOUBLE,                              -- req
    TemperaturePoint6 DOUBLE,                              -- req
    TemperaturePoint7 DOUBLE,                              -- req
    TemperaturePoint8 DOUBLE,                              -- req
    TemperaturePoint9 DOUBLE,                              -- req
    TemperaturePoint10 DOUBLE,                             -- req
    NumberOfCompensations INTEGER,                         -- req
    Compensation1Temperature1 DOUBLE,                      -- req
    Compensation2Temperature1 DOUBLE,                      -- req
    Compensation3Temperature1 DOUBLE,                      -- req
    Compensation4Temperature1 DOUBLE,                      -- req
    Compensation5Temperature1 DOUBLE,                      -- req
    Compensation1Temperature2 DOUBLE,                      -- req
    Compensation2Temperature2 DOUBLE,                      -- req
    Compensation3Temperature2 DOUBLE,                      -- req
    Compensation4Temperature2 DOUBLE,                      -- req
    Compensation5Temperature2 DOUBLE,                      -- req
    Compensation1Temperature3 DOUBLE,                      -- req
    Compensation2Temperature3 DOUBLE,                      -- req
    Compensation3Temperature3 DOUBLE,                      -- req
    Compensation4Temperature3 DOUBLE,                      -- req
    Compensation5Temperature3 DOUBLE,                      -- req
    Compensation1Temperature4 DOUBLE,                      -- req
    Compensation2Temperature4 DOUBLE,                      -- req
    Compensation3Temperature4 DOUBLE,                      -- req
    Compensation4Temperature4 DOUBLE,                      -- req
    Compensation5Temperature4 DOUBLE,                      -- req
    Compensation1Temperature5 DOUBLE,                      -- req
    Compensation2Temperature5 DOUBLE,                      -- req
    Compensation3Temperature5 DOUBLE,                      -- req
    Compensation4Temperature5 DOUBLE,                      -- req
    Compensation5Temperature5 DOUBLE,                      -- req
    Compensation1Temperature6 DOUBLE,                      -- req
    Compensation2Temperature6 DOUBLE,                      -- req
    Compensation3Temperature6 DOUBLE,                      -- req
    Compensation4Temperature6 DOUBLE,                      -- req
    Compensation5Temperature6 DOUBLE,                      -- req
    Compensation1Temperature7 DOUBLE,                      -- req
    Compensation2Temperature7 DOUBLE,                      -- req
    Compensation3Temperature7 DOUBLE,                      -- req
    Compensation4Temperature7 DOUBLE,                      -- req
    Compensation5Temperature7 DOUBLE,                      -- req
    Compensation1Temperature8 DOUBLE,                      -- req
    Compensation2Temperature8 DOUBLE,                      -- req
    Compensation3Temperature8 DOUBLE,                      -- req
    Compensation4Temperature8 DOUBLE,                      -- req
    Compensation5Temperature8 DOUBLE,                      -- req
    Compensation1Temperature9 DOUBLE,                      -- req
    Compensation2Temperature9 DOUBLE,                      -- req
    Compensation3Temperature9 DOUBLE,                      -- req
    Compensation4Temperature9 DOUBLE,                      -- req
    Compensation5Temperature9 DOUBLE,                      -- req
    Compensation1Temperature10 DOUBLE,                     -- req
    Compensation2Temperature10 DOUBLE,                     -- req
    Compensation3Temperature10 DOUBLE,                     -- req
    Compensation4Temperature10 DOUBLE,                     -- req
    Compensation5Temperature10 DOUBLE,                     -- req
    UseIdealGasLaw INTEGER                                 -- req
);

CREATE TABLE DefaultHostData (
    id INTEGER PRIMARY KEY AUTOINCREMENT,                  -- AutoNumber, but not a key in the DataSet
    OutputType VARCHAR(50) COLLATE NOCASE,
    StartUpInhibitLevel VARCHAR(50) COLLATE NOCASE,
    OperationalInhibitLevel VARCHAR(50) COLLATE NOCASE,
    ErrorLevel VARCHAR(50) COLLATE NOCASE,
    WarningLevel VARCHAR(50) COLLATE NOCASE,
    FSD VARCHAR(50) COLLATE NOCASE,
    OutputLimitLower VARCHAR(50) COLLATE NOCASE,
    OutputLimitUpper VARCHAR(50) COLLATE NOCASE,
    OutputHoldTimeOut VARCHAR(50) COLLATE NOCASE,
    IDString VARCHAR(50) COLLATE NOCASE,
    ModBusAddress VARCHAR(50) COLLATE NOCASE,
    BaudRate VARCHAR(50) COLLATE NOCASE,
    Parity VARCHAR(50) COLLATE NOCASE,
    MsgTurnAroundDelay VARCHAR(50) COLLATE NOCASE,
    ObscurationWarningOutputThreshold REAL
);

CREATE TABLE DefaultZalrinex (
    DefaultID INTEGER PRIMARY KEY AUTOINCREMENT,
    DefaultName VARCHAR(254) COLLATE NOCASE,
    DefaultIssue INTEGER,
    BumpCalLevel REAL,                                     -- req
    Alarm1Level REAL,                                      -- req
    Alarm1Type INTEGER,                                    -- req
    Alarm2Level REAL,                                      -- req
    Alarm2Type INTEGER,                                    -- req
    Alarm3Level REAL,                                      -- req
    Alarm3Type INTEGER,                                    -- req
    DisplayDecimalPoint INTEGER,                           -- req
    ZeroSuppression INTEGER,                               -- req
    DisplayName VARCHAR(16) COLLATE NOCASE,                -- req
    DisplayUnits VARCHAR(16) COLLATE NOCASE,               -- req
    BumpTestPassLowLevel REAL,                             -- req
    BumpTestPassHighLevel REAL,                            -- req
    DefaultCalibrationLevel REAL,                          -- req
    STWAAlarmLevel REAL,                                   -- req
    LTWAAlarmLevel REAL,                                   -- req
    AutoZeroSpan REAL,                                     -- req
    AmbientGasLevel REAL,                                  -- req
    PellistorSaverLevel REAL,                              -- req
    STWATime INTEGER                                       -- req
);

CREATE TABLE Instrument (
    GasID INTEGER PRIMARY KEY AUTOINCREMENT,
    GasAndCertificationCode VARCHAR(50) COLLATE NOCASE,
    InstrumentName VARCHAR(254) COLLATE NOCASE,            -- req
    InstrumentIssue INTEGER,
    ModuleDescription VARCHAR(254) COLLATE NOCASE,         -- req
    SensorManufacturer VARCHAR(254) COLLATE NOCASE,
    SensorIdentification VARCHAR(16) COLLATE NOCASE,
    SensorSerialNumber VARCHAR(16) COLLATE NOCASE,
    DateOfManufacture VARCHAR(24) COLLATE NOCASE,
    ModuleSerialNumber VARCHAR(16) COLLATE NOCASE,
    ProdConfigRevision INTEGER,                            -- req
    OnCurrent INTEGER,                                     -- req
    OffCurrent INTEGER,                                    -- req
    PowerControl INTEGER,                                  -- req
    TransferedCompleteTime INTEGER,                        -- req
    BaudRate INTEGER,                                      -- req
    Parity INTEGER,                                        -- req
    MessageDelay INTEGER,                                  -- req
    ProcessorVccLow INTEGER,                               -- req
    ProcessorVccHigh INTEGER,                              -- req
    ADCRefVoltage REAL,                                    -- req
    CharacterisationKey INTEGER,                           -- req
    LinearisationKey INTEGER,                              -- req
    CompensationID INTEGER,                                -- req
    CharacterisationReleased BOOLEAN
);

CREATE TABLE Linearisation (
    LinearisationID INTEGER PRIMARY KEY AUTOINCREMENT,
    LinearisationName VARCHAR(254) COLLATE NOCASE,         -- req
    LinearisationIssue INTEGER,
    IdentifyingUnits VARCHAR(6) COLLATE NOCASE,            -- req
    Range REAL,                                            -- req
    IdentifyingVersion INTEGER,                            -- req
    IdealGain REAL,                                        -- req
    ProdCalLowerLimit REAL,                                -- req
    ProdCalUpperLimit REAL,                                -- req
    FieldCalLowerLimit REAL,                               -- req
    FieldCalUpperLimit REAL,                               -- req
    ZeroShiftFraction REAL,                                -- req
    DefaultCalLevel REAL,                                  -- req
    NumberOfLinearizationPoints INTEGER,                   -- req
    ApparentGasPoint1 REAL,                                -- req
    ApparentGasPoint2 REAL,                                -- req
    ApparentGasPoint3 REAL,                                -- req
    ApparentGasPoint4 REAL,                                -- req
    ApparentGasPoint5 REAL,                                -- req
    ApparentGasPoint6 REAL,                                -- req
    ApparentGasPoint7 REAL,                                -- req
    ApparentGasPoint8 REAL,                                -- req
    ApparentGasPoint9 REAL,                                -- req
    ApparentGasPoint10 REAL,                               -- req
    ApparentGasPoint11 REAL,                               -- req
    ApparentGasPoint12 REAL,                               -- req
    ApparentGasPoint13 REAL,                               -- req
    ApparentGasPoint14 REAL,                               -- req
    ApparentGasPoint15 REAL,                               -- req
    ApparentGasPoint16 REAL,                               -- req
    ApparentGasPoint17 REAL,                               -- req
    ApparentGasPoint18 REAL,                               -- req
    ApparentGasPoint19 REAL,                               -- req
    ApparentGasPoint20 REAL,                               -- req
    ActualGasPoint1 REAL,                                  -- req
    ActualGasPoint2 REAL,                                  -- req
    ActualGasPoint3 REAL,                                  -- req
    ActualGasPoint4 REAL,                                  -- req
    ActualGasPoint5 REAL,                                  -- req
    ActualGasPoint6 REAL,                                  -- req
    ActualGasPoint7 REAL,                                  -- req
    ActualGasPoint8 REAL,                                  -- req
    ActualGasPoint9 REAL,                                  -- req
    ActualGasPoint10 REAL,                                 -- req
    ActualGasPoint11 REAL,                                 -- req
    ActualGasPoint12 REAL,                                 -- req
    ActualGasPoint13 REAL,                                 -- req
    ActualGasPoint14 REAL,                                 -- req
    ActualGasPoint15 REAL,                                 -- req
    ActualGasPoint16 REAL,                                 -- req
    ActualGasPoint17 REAL,                                 -- req
    ActualGasPoint18 REAL,                                 -- req
    ActualGasPoint19 REAL,                                 -- req
    ActualGasPoint20 REAL                                  -- req
);

CREATE TABLE "Paste Errors" (
    GasID INTEGER,
    GasAndCertificationCode VARCHAR(255) COLLATE NOCASE,
    InstrumentName VARCHAR(255) COLLATE NOCASE,
    InstrumentIssue INTEGER,
    ModuleDescription VARCHAR(255) COLLATE NOCASE,
    SensorManufacturer VARCHAR(255) COLLATE NOCASE,
    SensorIdentification VARCHAR(255) COLLATE NOCASE,
    SensorSerialNumber VARCHAR(255) COLLATE NOCASE,
    DateOfManufacture VARCHAR(255) COLLATE NOCASE,
    ModuleSerialNumber VARCHAR(255) COLLATE NOCASE,
    ProdConfigRevision INTEGER,
    OnCurrent INTEGER,
    OffCurrent INTEGER,
    PowerControl INTEGER,
    TransferedCompleteTime INTEGER,
    BaudRate INTEGER,
    Parity INTEGER,
    MessageDelay INTEGER,
    ProcessorVccLow INTEGER,
    ProcessorVccHigh INTEGER,
    ADCRefVoltage REAL,
    CharacterisationKey INTEGER,
    LinearisationKey INTEGER,
    CompensationID INTEGER,
    CharacterisationReleased BOOLEAN
);  -- the table Access makes when a paste fails: Instrument's columns, no key, unused

-- Product rows: two gases, each with its own Characterisation, DefaultZalrinex, Compensation and
-- Linearisation row (same ID). Values fit WriteToIModule (ConfigurationForm.IModuleWrites.vb): byte fields 0..255,
-- short fields up to 32767, names up to 16 characters, ModuleDescription up to 32. BaudRate and Parity
-- are codes (2 = 19200 baud, 0 = no parity).

-- DefaultID, DefaultName, DefaultIssue, BumpCalLevel, Alarm1Level, Alarm1Type, Alarm2Level, Alarm2Type,
-- Alarm3Level, Alarm3Type, DisplayDecimalPoint, ZeroSuppression, DisplayName, DisplayUnits,
-- BumpTestPassLowLevel, BumpTestPassHighLevel, DefaultCalibrationLevel, STWAAlarmLevel, LTWAAlarmLevel,
-- AutoZeroSpan, AmbientGasLevel, PellistorSaverLevel, STWATime
INSERT INTO DefaultZalrinex VALUES (1, 'Methane 100%LEL', 1, 50, 20, 1, 40, 1, 60, 1, 0, 1, 'METHANE', '%LEL', 40, 60, 50, 0, 0, 5, 0, 100, 15);
INSERT INTO DefaultZalrinex VALUES (2, 'Propane 100%LEL', 1, 50, 20, 1, 40, 1, 60, 1, 0, 1, 'PROPANE', '%LEL', 40, 60, 50, 0, 0, 5, 0, 100, 15);

-- CharacterisationID, CharacterisationName, CharacterisationIssue, ModuleType, ConfigurationVersion,
-- UniqueModuleType, ModuleSubtype, ColdstartTime, WarmStartTime, UpdateTime, DampingLevel,
-- TemperatureLowLimit, TemperatureHighLimit, NominalLife, ObscurationFaultLevel, ZeroFaultLevel,
-- SpanFaultLevel, ZeroDisabled, ObscurationWarningLevel, DefaultName (= DefaultZalrinex.DefaultID)
INSERT INTO Characterisation VALUES (1, 'Methane 100%LEL', 1, 1, 1, 1001, 1, 120, 30, 1, 2, -40, 65, 120, 90, -10, 20, 0, 50, 1);
INSERT INTO Characterisation VALUES (2, 'Propane 100%LEL', 1, 1, 1, 1002, 2, 120, 30, 1, 2, -40, 65, 120, 90, -10, 20, 0, 50, 2);

-- CompensationID, CompensationName, TableIssue, NumberOfPoints, TemperaturePoint1..10,
-- NumberOfCompensations, then per temperature point 1..10 the values of compensations 1..5
-- (C1T1, C2T1, ..., C5T1, C1T2, ...), UseIdealGasLaw. Unused slots are 0.
INSERT INTO Compensation VALUES (1, 'Methane 100%LEL', 1, 6, -40, -20, 0, 20, 40, 65, 0, 0, 0, 0, 2,
    104, 103, 0, 0, 0,  102, 102, 0, 0, 0,  101, 101, 0, 0, 0,  100, 100, 0, 0, 0,  99, 98, 0, 0, 0,
    97, 96, 0, 0, 0,  0, 0, 0, 0, 0,  0, 0, 0, 0, 0,  0, 0, 0, 0, 0,  0, 0, 0, 0, 0,  1);
INSERT INTO Compensation VALUES (2, 'Propane 100%LEL', 1, 5, -40, -10, 20, 40, 65, 0, 0, 0, 0, 0, 1,
    106, 0, 0, 0, 0,  103, 0, 0, 0, 0,  100, 0, 0, 0, 0,  98, 0, 0, 0, 0,  95, 0, 0, 0, 0,
    0, 0, 0, 0, 0,  0, 0, 0, 0, 0,  0, 0, 0, 0, 0,  0, 0, 0, 0, 0,  0, 0, 0, 0, 0,  0);

-- LinearisationID, LinearisationName, LinearisationIssue, IdentifyingUnits, Range, IdentifyingVersion,
-- IdealGain, ProdCalLowerLimit, ProdCalUpperLimit, FieldCalLowerLimit, FieldCalUpperLimit,
-- ZeroShiftFraction, DefaultCalLevel, NumberOfLinearizationPoints, ApparentGasPoint1..20,
-- ActualGasPoint1..20. Unused points are 0.
INSERT INTO Linearisation VALUES (1, 'Methane 100%LEL', 1, '%LEL', 100, 1, 1, 0.7, 1.3, 0.5, 2, 0.05, 50, 5,
    0, 25, 50, 75, 100, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0,
    0, 24, 50, 77, 100, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0);
INSERT INTO Linearisation VALUES (2, 'Propane 100%LEL', 1, '%LEL', 100, 1, 1.2, 0.7, 1.3, 0.5, 2, 0.05, 50, 4,
    0, 30, 60, 100, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0,
    0, 27, 58, 100, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0);

-- GasID, GasAndCertificationCode, InstrumentName, InstrumentIssue, ModuleDescription, SensorManufacturer,
-- SensorIdentification, SensorSerialNumber, DateOfManufacture, ModuleSerialNumber (the last three are
-- per unit: NULL here), ProdConfigRevision, OnCurrent, OffCurrent, PowerControl, TransferedCompleteTime,
-- BaudRate, Parity, MessageDelay, ProcessorVccLow, ProcessorVccHigh, ADCRefVoltage, CharacterisationKey,
-- LinearisationKey, CompensationID, CharacterisationReleased
INSERT INTO Instrument VALUES (1, 'CH4-100LEL', 'Methane 100%LEL', 1, 'Methane 0-100%LEL IR module', 'Renriren', 'IR-CH4', NULL, NULL, NULL, 1, 100, 10, 1, 5, 2, 0, 50, 3000, 3600, 2.5, 1, 1, 1, -1);
INSERT INTO Instrument VALUES (2, 'C3H8-100LEL', 'Propane 100%LEL', 1, 'Propane 0-100%LEL IR module', 'Renriren', 'IR-C3H8', NULL, NULL, NULL, 1, 100, 10, 1, 5, 2, 0, 50, 3000, 3600, 2.5, 2, 2, 2, -1);
