-- X-ray diffraction database (xrddb.accdb). XRAY: the three strongest powder lines of each
-- mineral, d-spacing in angstroms and relative intensity, then the mineral name and its
-- Powder Diffraction File card number (the hidden column). Minerals: formula, crystal system
-- and a reference link.
CREATE TABLE [XRAY] (
    [D1] REAL,
    [I1] REAL,
    [D2] REAL,
    [I2] REAL,
    [D3] REAL,
    [I3] REAL,
    [Mineral Name] TEXT COLLATE NOCASE PRIMARY KEY,
    [PDF] TEXT COLLATE NOCASE
);
INSERT INTO [XRAY] VALUES (3.343, 100, 4.257, 22, 1.818, 14, 'Quartz', '46-1045');
INSERT INTO [XRAY] VALUES (3.035, 100, 2.285, 18, 2.095, 18, 'Calcite', '5-586');
INSERT INTO [XRAY] VALUES (2.821, 100, 1.994, 55, 1.628, 15, 'Halite', '5-628');
INSERT INTO [XRAY] VALUES (2.969, 100, 3.429, 84, 2.099, 57, 'Galena', '5-592');
INSERT INTO [XRAY] VALUES (1.633, 100, 2.709, 85, 2.423, 66, 'Pyrite', '42-1340');
INSERT INTO [XRAY] VALUES (2.700, 100, 2.519, 70, 1.694, 45, 'Hematite', '33-664');

CREATE TABLE [Minerals] (
    [Mineral Name] TEXT COLLATE NOCASE PRIMARY KEY,
    [Formula] TEXT COLLATE NOCASE,
    [Crystal System] TEXT COLLATE NOCASE,
    [Reference] TEXT COLLATE NOCASE
);
INSERT INTO [Minerals] VALUES ('Quartz', 'SiO2', 'Trigonal', 'https://rruff.info/Quartz-info (RRUFF)');
INSERT INTO [Minerals] VALUES ('Calcite', 'CaCO3', 'Trigonal', 'https://rruff.info/Calcite-info (RRUFF)');
INSERT INTO [Minerals] VALUES ('Halite', 'NaCl', 'Isometric', 'https://rruff.info/Halite-info (RRUFF)');
INSERT INTO [Minerals] VALUES ('Galena', 'PbS', 'Isometric', 'https://rruff.info/Galena-info (RRUFF)');
INSERT INTO [Minerals] VALUES ('Pyrite', 'FeS2', 'Isometric', 'https://rruff.info/Pyrite-info (RRUFF)');
INSERT INTO [Minerals] VALUES ('Hematite', 'Fe2O3', 'Trigonal', 'https://rruff.info/Hematite-info (RRUFF)');
