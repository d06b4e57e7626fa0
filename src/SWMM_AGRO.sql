-- Tables of the SWMM-AGRO database (SWMM_AGRO.accdb), with the columns the program names, in the
-- order the program reads by position. Keys that the program leaves out of its INSERTs are
-- automatic.
CREATE TABLE tblScenarios (
    ScenarioID INTEGER PRIMARY KEY AUTOINCREMENT,
    ScenarioName VARCHAR(255),
    ScenarioFile VARCHAR(255),
    WeatherFolder VARCHAR(255),
    DailyMetFile VARCHAR(255),
    HourlyPrecipTable VARCHAR(255),
    SedimentTSTable VARCHAR(255),
    Scenario_Created INTEGER,
    Is_CA INTEGER,
    Is_Default INTEGER,
    Irrigation INTEGER,
    FP_Out VARCHAR(255),
    GD_Up VARCHAR(255),
    GD_Surface VARCHAR(255)
);

CREATE TABLE tblAppScenarios (
    AppScenarioID INTEGER,
    AppScenarioName VARCHAR(255),
    ScenarioName VARCHAR(255),
    ApplicationsFolder VARCHAR(255),
    TS_Created INTEGER,
    Is_Default INTEGER
);

CREATE TABLE tblChemical (
    ChemID INTEGER PRIMARY KEY,
    ChemName VARCHAR(255),
    Type INTEGER,
    PropTemperature DOUBLE,
    MolMass DOUBLE,
    MeltingPoint DOUBLE,
    VaporPressure DOUBLE,
    Solubility DOUBLE,
    LKOW DOUBLE,
    HL_Water DOUBLE,
    HL_Sed DOUBLE,
    Koc DOUBLE,
    Kp_i DOUBLE,
    D_i DOUBLE,
    s_i DOUBLE,
    Kp_p DOUBLE,
    D_p DOUBLE,
    s_p DOUBLE
);

CREATE TABLE tblAppInputs (
    AppInputID INTEGER PRIMARY KEY AUTOINCREMENT,
    AppScenarioID INTEGER,
    UseSite VARCHAR(255),
    AppRate DOUBLE,
    CaMethod INTEGER,
    AppHr INTEGER,
    NumApps INTEGER,
    NumTS INTEGER,
    TSInterval INTEGER,
    Date1 VARCHAR(255),
    Date2 VARCHAR(255),
    Date3 VARCHAR(255),
    Date4 VARCHAR(255),
    Date5 VARCHAR(255),
    Date6 VARCHAR(255),
    Date7 VARCHAR(255),
    Date8 VARCHAR(255),
    OutFile VARCHAR(255)
);

CREATE TABLE tblScenarioAppExtents (
    ScenarioAppExtentID INTEGER PRIMARY KEY AUTOINCREMENT,
    ScenarioID INTEGER,
    ScenarioName VARCHAR(255),
    ParentScenario VARCHAR(255),
    UseSite VARCHAR(255),
    Household_Frac DOUBLE,
    UseSite_TreatedFracAlwy DOUBLE,
    UseSite_TreatedFracSome DOUBLE
);

CREATE TABLE tblLandusePerv (
    Landuse VARCHAR(255),
    PervClass VARCHAR(255)
);

CREATE TABLE tblScenarioSurfAreaTreated (
    ParentScenario VARCHAR(255),
    LandscapeArea VARCHAR(255),
    UseSite VARCHAR(255),
    NeverAreaTreated_Frac DOUBLE,
    AlwaysAreaTreated_Frac DOUBLE,
    SomeAreaTreated_Frac DOUBLE
);

CREATE TABLE tblFP_OutData (
    FP_Out VARCHAR(255),
    LandscapeArea VARCHAR(255),
    FP_Out_Frac DOUBLE
);

CREATE TABLE tblGD_Param (
    GD_Up VARCHAR(255),
    GD_Surface VARCHAR(255),
    FP_Out_Frac DOUBLE
);

CREATE TABLE tblLandscapeRaingage (
    IrrigationType INTEGER,
    LandscapeArea VARCHAR(255),
    Raingage VARCHAR(255)
);
