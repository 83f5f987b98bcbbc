-- Economic minerals database (econmin.accdb): physical properties (EconMin2) and
-- reflected-light optical properties (Optical) of ore minerals.
-- Column order is the order the grids read by index.
CREATE TABLE [EconMin2] (
    [Ore] TEXT COLLATE NOCASE,
    [Uses] TEXT COLLATE NOCASE,
    [Mineral Name] TEXT COLLATE NOCASE,
    [Formula] TEXT COLLATE NOCASE,
    [Crystal System] TEXT COLLATE NOCASE,
    [Color] TEXT COLLATE NOCASE,
    [Opacity] TEXT COLLATE NOCASE,
    [Lustre] TEXT COLLATE NOCASE,
    [Streak] TEXT COLLATE NOCASE,
    [HardnessLow] TEXT COLLATE NOCASE,
    [HardnessHigh] TEXT COLLATE NOCASE,
    [SGLow] TEXT COLLATE NOCASE,
    [SGHigh] TEXT COLLATE NOCASE,
    [Cleavages] TEXT COLLATE NOCASE,
    [Cleavage Direction] TEXT COLLATE NOCASE,
    [Fracture] TEXT COLLATE NOCASE,
    [Habit] TEXT COLLATE NOCASE,
    [Model] TEXT COLLATE NOCASE,
    [Other] TEXT COLLATE NOCASE,
    [ID] TEXT COLLATE NOCASE PRIMARY KEY,
    [Image1] TEXT COLLATE NOCASE,
    [Image2] TEXT COLLATE NOCASE,
    [Link] TEXT COLLATE NOCASE
);
INSERT INTO [EconMin2] VALUES ('Lead', 'Principal ore of lead; batteries, radiation shielding, solder; by-product silver', 'Galena', 'PbS', 'Isometric', 'Lead-gray', 'Opaque', 'Metallic', 'Lead-gray', '2.5', '2.75', '7.4', '7.6', 'Perfect', '3 directions at 90 degrees (cubic)', 'Subconchoidal', 'Cubes and octahedra, granular masses', 'Mississippi Valley-type Pb-Zn', 'Very heavy; silver-bearing galena is an important silver ore', '1', 'galena.jpg', 'galena2.jpg', 'https://en.wikipedia.org/wiki/Galena');
INSERT INTO [EconMin2] VALUES ('Zinc', 'Principal ore of zinc; galvanizing, brass; by-product cadmium, indium, germanium', 'Sphalerite', 'ZnS', 'Isometric', 'Yellow, brown, black, red', 'Transparent to translucent', 'Resinous to adamantine', 'Pale brown to light yellow', '3.5', '4', '3.9', '4.1', 'Perfect', '6 directions (dodecahedral)', 'Conchoidal', 'Tetrahedral crystals, cleavable masses', 'Mississippi Valley-type Pb-Zn', 'Iron content darkens the color; often fluorescent', '2', 'sphalerite.jpg', 'sphalerite2.jpg', 'https://en.wikipedia.org/wiki/Sphalerite');
INSERT INTO [EconMin2] VALUES ('Copper', 'Principal ore of copper; wiring, plumbing, alloys', 'Chalcopyrite', 'CuFeS2', 'Tetragonal', 'Brass-yellow, iridescent tarnish', 'Opaque', 'Metallic', 'Greenish black', '3.5', '4', '4.1', '4.3', 'Poor', '1 direction', 'Uneven', 'Pseudo-tetrahedral crystals, massive', 'Porphyry copper', 'Softer and more yellow than pyrite', '3', 'chalcopyrite.jpg', 'chalcopyrite2.jpg', 'https://en.wikipedia.org/wiki/Chalcopyrite');
INSERT INTO [EconMin2] VALUES ('Iron', 'Principal ore of iron; steel, red pigment, polishing powder', 'Hematite', 'Fe2O3', 'Trigonal', 'Steel-gray to black; red when earthy', 'Opaque', 'Metallic to earthy', 'Reddish brown', '5.5', '6.5', '5.0', '5.3', 'None', 'None (parting only)', 'Uneven to subconchoidal', 'Tabular crystals, botryoidal, micaceous (specularite), earthy', 'Banded iron formation', 'Red-brown streak tells it from magnetite', '4', 'hematite.jpg', 'hematite2.jpg', 'https://en.wikipedia.org/wiki/Hematite');
INSERT INTO [EconMin2] VALUES ('Tin', 'Principal ore of tin; solder, tinplate, bronze', 'Cassiterite', 'SnO2', 'Tetragonal', 'Brown to black', 'Translucent to opaque', 'Adamantine to submetallic', 'White to brownish', '6', '7', '6.8', '7.1', 'Imperfect', '2 directions (prismatic)', 'Subconchoidal to uneven', 'Short prisms, elbow twins, fibrous (wood tin)', 'Tin greisen and placer', 'Unusually heavy for a non-metallic mineral', '5', 'cassiterite.jpg', 'cassiterite2.jpg', 'https://en.wikipedia.org/wiki/Cassiterite');

CREATE TABLE [Optical] (
    [Ore] TEXT COLLATE NOCASE,
    [Mineral Name] TEXT COLLATE NOCASE,
    [Formula] TEXT COLLATE NOCASE,
    [Crystal System] TEXT COLLATE NOCASE,
    [Color] TEXT COLLATE NOCASE,
    [Pleochroism] TEXT COLLATE NOCASE,
    [Anisotropy] TEXT COLLATE NOCASE,
    [IR] TEXT COLLATE NOCASE,
    [RF546] TEXT COLLATE NOCASE,
    [RF589] TEXT COLLATE NOCASE,
    [ColorIndex] TEXT COLLATE NOCASE,
    [VHN] TEXT COLLATE NOCASE,
    [PolHardness] TEXT COLLATE NOCASE,
    [Cleavage] TEXT COLLATE NOCASE,
    [Form] TEXT COLLATE NOCASE,
    [Features] TEXT COLLATE NOCASE,
    [Model] TEXT COLLATE NOCASE,
    [ID] TEXT COLLATE NOCASE PRIMARY KEY,
    [Alteration] TEXT COLLATE NOCASE,
    [Assoc] TEXT COLLATE NOCASE,
    [Image1] TEXT COLLATE NOCASE,
    [Image2] TEXT COLLATE NOCASE
);
INSERT INTO [Optical] VALUES ('Lead', 'Galena', 'PbS', 'Isometric', 'Pure white', 'None', 'Isotropic', 'None', '43.1', '42.1', 'Neutral white', '71-84', 'Low, below chalcopyrite', 'Perfect cubic; triangular cleavage pits', 'Anhedral grains, granular aggregates', 'Triangular pits; scratches easily', 'Mississippi Valley-type Pb-Zn', '1', 'Cerussite, anglesite', 'Sphalerite, pyrite, chalcopyrite', 'galena_rl.jpg', 'galena_rl2.jpg');
INSERT INTO [Optical] VALUES ('Zinc', 'Sphalerite', 'ZnS', 'Isometric', 'Grey', 'None', 'Isotropic', 'Common, yellow to brown', '17.0', '16.6', 'Grey', '128-276', 'Medium, above galena', 'Perfect dodecahedral', 'Anhedral grains, colloform bands', 'Internal reflections; chalcopyrite disease (exsolved blebs)', 'Mississippi Valley-type Pb-Zn', '2', 'Smithsonite, hemimorphite', 'Galena, pyrite, chalcopyrite', 'sphalerite_rl.jpg', 'sphalerite_rl2.jpg');
INSERT INTO [Optical] VALUES ('Copper', 'Chalcopyrite', 'CuFeS2', 'Tetragonal', 'Brass-yellow', 'Very weak', 'Weak, grey-blue to greenish', 'None', '44.2', '46.6', 'Yellow', '174-219', 'Medium, above galena', 'Poor', 'Anhedral masses, blebs in sphalerite', 'Yellower and softer than pyrite; lamellar twinning', 'Porphyry copper', '3', 'Covellite, chalcocite, goethite', 'Pyrite, bornite, sphalerite', 'chalcopyrite_rl.jpg', 'chalcopyrite_rl2.jpg');
INSERT INTO [Optical] VALUES ('Iron', 'Hematite', 'Fe2O3', 'Trigonal', 'Grey-white with bluish tint', 'Weak', 'Distinct, grey-blue to grey-yellow', 'Deep red, rare', '30.1', '28.5', 'Bluish grey-white', '920-1062', 'High', 'None; parting on basal plane', 'Tabular laths, martite after magnetite', 'Red internal reflections; lamellar twinning', 'Banded iron formation', '4', 'Goethite', 'Magnetite, ilmenite, quartz', 'hematite_rl.jpg', 'hematite_rl2.jpg');
INSERT INTO [Optical] VALUES ('Iron', 'Pyrite', 'FeS2', 'Isometric', 'Pale yellowish white', 'None', 'Isotropic, some anomalous', 'None', '51.7', '53.5', 'Pale yellow', '1505-1520', 'Very high, stands in relief', 'Poor', 'Euhedral cubes and pyritohedra', 'High relief and hardness; paler than chalcopyrite', 'Porphyry copper', '5', 'Goethite, hematite', 'Chalcopyrite, sphalerite, galena', 'pyrite_rl.jpg', 'pyrite_rl2.jpg');
