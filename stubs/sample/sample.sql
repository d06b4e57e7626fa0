-- Sample content for the stand-in database (the program's own Access database cannot be had):
-- a default and a non-default residential scenario with their use sites, application scenarios
-- and their inputs, two pesticides, and the lookup rows that Create Scenario File and
-- UpdateInpWashoff read for the sample scenario .inp (Residential.inp).
INSERT INTO tblScenarios (ScenarioName, ScenarioFile, WeatherFolder, DailyMetFile, HourlyPrecipTable, SedimentTSTable, Scenario_Created, Is_CA, Is_Default, Irrigation, FP_Out, GD_Up, GD_Surface) VALUES
    ('Default Residential', 'C:\Models\SWMM_AGRO\Scenarios\DefaultResidential.inp', 'C:\Models\SWMM_AGRO\Weather', 'C:\Models\SWMM_AGRO\Weather\Sample.dvf', 'C:\Models\SWMM_AGRO\Weather\Precip.mdb\tblPrecip', 'tblSedTs', 1, 1, 1, 1, '1 ft.', '1 ft.', 'Door & Wall'),
    ('Sample Residential', 'C:\Models\SWMM_AGRO\Scenarios\SampleResidential.inp', 'C:\Models\SWMM_AGRO\Weather', 'C:\Models\SWMM_AGRO\Weather\Sample.dvf', 'C:\Models\SWMM_AGRO\Weather\Precip.mdb\tblPrecip', 'tblSedTs', 0, 1, 0, 2, '2 ft.', '2 ft.', 'Wall Only');

INSERT INTO tblScenarioAppExtents (ScenarioID, ScenarioName, ParentScenario, UseSite, Household_Frac, UseSite_TreatedFracAlwy, UseSite_TreatedFracSome) VALUES
    (1, 'Default Residential', 'Residential', 'FP', 0.5, 0.4, 0.2),
    (1, 'Default Residential', 'Residential', 'LN', 0.3, 0.6, 0.1),
    (2, 'Sample Residential', 'Residential', 'FP', 0.25, 0.5, 0.25),
    (2, 'Sample Residential', 'Residential', 'LN', 0.2, 0.5, 0.5);

INSERT INTO tblAppScenarios (AppScenarioID, AppScenarioName, ScenarioName, ApplicationsFolder, TS_Created, Is_Default) VALUES
    (1, 'Default Applications', 'Default Residential', 'C:\Models\SWMM_AGRO\Applications\Default\', 1, 1),
    (2, 'Draft Applications', 'Default Residential', 'C:\Models\SWMM_AGRO\Applications\Draft\', 0, 0),
    (3, 'Sample Applications', 'Sample Residential', 'C:\Models\SWMM_AGRO\Applications\Sample\', 1, 0);

INSERT INTO tblAppInputs (AppScenarioID, UseSite, AppRate, CaMethod, AppHr, NumApps, NumTS, TSInterval, Date1, Date2, Date3, Date4, Date5, Date6, Date7, Date8, OutFile) VALUES
    (1, 'FP', 0.5, 2, 10, 2, 1, 7, '4/15', '7/15', '99/99', '99/99', '99/99', '99/99', '99/99', '99/99', 'C:\Models\SWMM_AGRO\Applications\Default\Pest_FP.dat'),
    (1, 'LN', 1.5, 1, 10, 8, 1, 7, '3/1', '4/12', '5/24', '7/5', '8/16', '9/27', '11/8', '12/20', 'C:\Models\SWMM_AGRO\Applications\Default\PstLN_6Week.dat'),
    (2, 'FP', 0.25, 2, 9, 1, 1, 7, '5/1', '99/99', '99/99', '99/99', '99/99', '99/99', '99/99', '99/99', 'C:\Models\SWMM_AGRO\Applications\Draft\Pest_FP.dat'),
    (2, 'LN', 1.0, 2, 9, 8, 2, 10, '4/1', '6/1', '8/1', '9/15', '10/1', '10/15', '11/1', '11/15', 'C:\Models\SWMM_AGRO\Applications\Draft\Pest_LN.dat'),
    (3, 'FP', 0.75, 2, 11, 2, 1, 7, '5/15', '8/15', '99/99', '99/99', '99/99', '99/99', '99/99', '99/99', 'C:\Models\SWMM_AGRO\Applications\Sample\Pest_FP.dat'),
    (3, 'LN', 2.0, 2, 11, 1, 1, 7, '6/1', '99/99', '99/99', '99/99', '99/99', '99/99', '99/99', '99/99', 'C:\Models\SWMM_AGRO\Applications\Sample\Pest_LN.dat');

INSERT INTO tblChemical (ChemID, ChemName, Type, PropTemperature, MolMass, MeltingPoint, VaporPressure, Solubility, LKOW, HL_Water, HL_Sed, Koc, Kp_i, D_i, s_i, Kp_p, D_p, s_p) VALUES
    (1, 'Bifenthrin', 1, 20, 422.9, 69, 1.8E-7, 0.0001, 6, 1000, 1000, 236610, 2.5, 0.15, 1.2, 3.5, 0.4, 1.5),
    (2, 'Permethrin', 1, 25, 391.3, 34, 2.2E-8, 0.006, 6.1, 50, 100, 100000, 1.5, 0.25, 1.1, 2, 0.6, 1.25);

INSERT INTO tblLandusePerv (Landuse, PervClass) VALUES
    ('SomeImp', 'Impervious'), ('AlwaysImp', 'Impervious'),
    ('SomePerv', 'Pervious'), ('AlwaysPerv', 'Pervious');

INSERT INTO tblScenarioSurfAreaTreated (ParentScenario, LandscapeArea, UseSite, NeverAreaTreated_Frac, AlwaysAreaTreated_Frac, SomeAreaTreated_Frac) VALUES
    ('Residential', '_LN', 'LN', 0.2, 0.6, 0.2),
    ('Residential', '_FP', 'FP', 0.5, 0.3, 0.2),
    ('Residential', '_DW_GW', 'FP', 0.5, 0.5, 0),
    ('Residential', '_RF', 'None', 1, 0, 0);

INSERT INTO tblFP_OutData (FP_Out, LandscapeArea, FP_Out_Frac) VALUES
    ('Pyreth. Hist. (5 ft.)', '_FP', 1), ('Pyreth. Curr. (Crack/Crevice)', '_FP', 0.05),
    ('Pin Spray (2-in)', '_FP', 0.1), ('1 ft.', '_FP', 0.2), ('2 ft.', '_FP', 0.4),
    ('3 ft.', '_FP', 0.6), ('4 ft.', '_FP', 0.8), ('5 ft.', '_FP', 1);

INSERT INTO tblGD_Param (GD_Up, GD_Surface, FP_Out_Frac) VALUES
    ('1 ft.', 'None', 0), ('1 ft.', 'Door & Wall', 0.3), ('1 ft.', 'Wall Only', 0.2),
    ('2 ft.', 'None', 0), ('2 ft.', 'Door & Wall', 0.6), ('2 ft.', 'Wall Only', 0.4);

INSERT INTO tblLandscapeRaingage (IrrigationType, LandscapeArea, Raingage) VALUES
    (1, 'S1_LN', 'RG_IrrOv'), (1, 'S2_FP', 'RG_IrrOv'), (1, 'S3_DW_GW', 'RG_Rain'), (1, 'S4_RF', 'RG_Rain'),
    (2, 'S1_LN', 'RG_Irr'), (2, 'S2_FP', 'RG_Rain'), (2, 'S3_DW_GW', 'RG_Rain'), (2, 'S4_RF', 'RG_Rain'),
    (3, 'S1_LN', 'RG_Rain'), (3, 'S2_FP', 'RG_Rain'), (3, 'S3_DW_GW', 'RG_Rain'), (3, 'S4_RF', 'RG_Rain');
