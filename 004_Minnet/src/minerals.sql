-- Minerals database (minerals.accdb): name, formula, crystal system, ID and a reference link.
CREATE TABLE [Minerals] (
    [Mineral Name] TEXT COLLATE NOCASE,
    [Formula] TEXT COLLATE NOCASE,
    [Crystal System] TEXT COLLATE NOCASE,
    [ID] TEXT COLLATE NOCASE PRIMARY KEY,
    [Reference] TEXT COLLATE NOCASE
);
INSERT INTO [Minerals] VALUES ('Quartz', 'SiO2', 'Trigonal', '1', 'https://rruff.info/Quartz-info (RRUFF)');
INSERT INTO [Minerals] VALUES ('Calcite', 'CaCO3', 'Trigonal', '2', 'https://rruff.info/Calcite-info (RRUFF)');
INSERT INTO [Minerals] VALUES ('Halite', 'NaCl', 'Isometric', '3', 'https://rruff.info/Halite-info (RRUFF)');
INSERT INTO [Minerals] VALUES ('Galena', 'PbS', 'Isometric', '4', 'https://rruff.info/Galena-info (RRUFF)');
INSERT INTO [Minerals] VALUES ('Pyrite', 'FeS2', 'Isometric', '5', 'https://rruff.info/Pyrite-info (RRUFF)');
INSERT INTO [Minerals] VALUES ('Orthoclase', 'KAlSi3O8', 'Monoclinic', '6', 'https://rruff.info/Orthoclase-info (RRUFF)');
