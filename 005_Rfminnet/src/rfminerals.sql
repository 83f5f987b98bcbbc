-- Rock-forming minerals database (rfminerals.accdb): hand-specimen properties (RFMinerals) and
-- thin-section optical properties (Optical). Column order is the order the grids read by index.
-- For uniaxial minerals Nalpha holds the lower and Ngamma the higher refractive index.
CREATE TABLE [RFMinerals] (
    [Mineral Name] TEXT COLLATE NOCASE,
    [Formula] TEXT COLLATE NOCASE,
    [Crystal System] TEXT COLLATE NOCASE,
    [Color] TEXT COLLATE NOCASE,
    [Opacity] TEXT COLLATE NOCASE,
    [Lustre] TEXT COLLATE NOCASE,
    [MinGroup] TEXT COLLATE NOCASE,
    [Streak] TEXT COLLATE NOCASE,
    [HardnessLow] TEXT COLLATE NOCASE,
    [HardnessHigh] TEXT COLLATE NOCASE,
    [SGLow] TEXT COLLATE NOCASE,
    [SGHigh] TEXT COLLATE NOCASE,
    [Cleavages] TEXT COLLATE NOCASE,
    [Cleavage Direction] TEXT COLLATE NOCASE,
    [Fracture] TEXT COLLATE NOCASE,
    [Habit] TEXT COLLATE NOCASE,
    [Other] TEXT COLLATE NOCASE,
    [Comments] TEXT COLLATE NOCASE,
    [ID] TEXT COLLATE NOCASE PRIMARY KEY,
    [Image1] TEXT COLLATE NOCASE,
    [Image2] TEXT COLLATE NOCASE
);
INSERT INTO [RFMinerals] VALUES ('Quartz', 'SiO2', 'Trigonal', 'Colorless, white, smoky, pink, purple', 'Transparent to translucent', 'Vitreous', 'Tectosilicate (silica group)', 'White', '7', '7', '2.65', '2.66', 'None', 'None', 'Conchoidal', 'Six-sided prisms ending in rhombohedra; massive', 'Piezoelectric', 'Most common mineral of the continental crust', '1', 'quartz.jpg', 'quartz2.jpg');
INSERT INTO [RFMinerals] VALUES ('Orthoclase', 'KAlSi3O8', 'Monoclinic', 'Colorless, white, pink, salmon', 'Translucent', 'Vitreous, pearly on cleavage', 'Tectosilicate (feldspar group)', 'White', '6', '6.5', '2.55', '2.63', 'Perfect and good', '2 directions at 90 degrees', 'Uneven', 'Short prisms, Carlsbad twins', 'Carlsbad twins common', 'Essential mineral of granite and syenite', '2', 'orthoclase.jpg', 'orthoclase2.jpg');
INSERT INTO [RFMinerals] VALUES ('Forsterite', 'Mg2SiO4', 'Orthorhombic', 'Olive green, yellow-green', 'Transparent to translucent', 'Vitreous', 'Nesosilicate (olivine group)', 'White', '6.5', '7', '3.21', '3.33', 'Poor', '2 directions', 'Conchoidal', 'Granular masses, equant grains', 'Weathers to serpentine and iddingsite', 'Magnesium end-member of olivine; in basalt, gabbro and peridotite', '3', 'forsterite.jpg', 'forsterite2.jpg');
INSERT INTO [RFMinerals] VALUES ('Biotite', 'K(Mg,Fe)3AlSi3O10(OH)2', 'Monoclinic', 'Black, dark brown, dark green', 'Translucent', 'Vitreous to pearly', 'Phyllosilicate (mica group)', 'White to gray', '2.5', '3', '2.7', '3.3', 'Perfect', '1 direction (basal)', 'Micaceous', 'Pseudohexagonal tabular crystals, flakes', 'Thin sheets are flexible and elastic', 'Common in granite, schist and gneiss', '4', 'biotite.jpg', 'biotite2.jpg');
INSERT INTO [RFMinerals] VALUES ('Calcite', 'CaCO3', 'Trigonal', 'Colorless, white', 'Transparent to translucent', 'Vitreous', 'Carbonate (calcite group)', 'White', '3', '3', '2.71', '2.72', 'Perfect', '3 directions not at 90 degrees (rhombohedral)', 'Conchoidal', 'Scalenohedra and rhombohedra', 'Fizzes in cold dilute HCl; strong double refraction', 'Main mineral of limestone and marble', '5', 'calcite.jpg', 'calcite2.jpg');

CREATE TABLE [Optical] (
    [Mineral Name] TEXT COLLATE NOCASE,
    [Formula] TEXT COLLATE NOCASE,
    [Crystal System] TEXT COLLATE NOCASE,
    [MinGroup] TEXT COLLATE NOCASE,
    [Color] TEXT COLLATE NOCASE,
    [Form] TEXT COLLATE NOCASE,
    [Relief] TEXT COLLATE NOCASE,
    [Birefringence] TEXT COLLATE NOCASE,
    [2V] TEXT COLLATE NOCASE,
    [Nalpha] TEXT COLLATE NOCASE,
    [Nbeta] TEXT COLLATE NOCASE,
    [Ngamma] TEXT COLLATE NOCASE,
    [OpticalSign] TEXT COLLATE NOCASE,
    [Orientation] TEXT COLLATE NOCASE,
    [Twinning] TEXT COLLATE NOCASE,
    [Pleochroism] TEXT COLLATE NOCASE,
    [Cleavage] TEXT COLLATE NOCASE,
    [Extinction] TEXT COLLATE NOCASE,
    [Alteration] TEXT COLLATE NOCASE,
    [Features] TEXT COLLATE NOCASE,
    [Occurrence] TEXT COLLATE NOCASE,
    [ID] TEXT COLLATE NOCASE PRIMARY KEY,
    [Image1] TEXT COLLATE NOCASE,
    [Image2] TEXT COLLATE NOCASE
);
INSERT INTO [Optical] VALUES ('Quartz', 'SiO2', 'Trigonal', 'Tectosilicate (silica group)', 'Colorless', 'Anhedral grains', 'Low positive', '0.009', '0 (uniaxial)', '1.544', 'n/a (uniaxial)', '1.553', 'Uniaxial (+)', 'Length-slow', 'Not visible', 'None', 'None', 'Parallel; undulose when strained', 'None', 'First-order grey and white interference colors; clear, unaltered grains', 'Granite, sandstone, quartzite, veins', '1', 'quartz_ppl.jpg', 'quartz_xpl.jpg');
INSERT INTO [Optical] VALUES ('Orthoclase', 'KAlSi3O8', 'Monoclinic', 'Tectosilicate (feldspar group)', 'Colorless, cloudy', 'Subhedral tabular grains', 'Low negative', '0.006', '35-85', '1.518', '1.522', '1.524', 'Biaxial (-)', 'Length-fast', 'Carlsbad simple twins', 'None', 'Two, at 90 degrees', 'Inclined', 'Sericite and clay', 'Cloudy brownish surface; relief below quartz', 'Granite, syenite, arkose', '2', 'orthoclase_ppl.jpg', 'orthoclase_xpl.jpg');
INSERT INTO [Optical] VALUES ('Forsterite', 'Mg2SiO4', 'Orthorhombic', 'Nesosilicate (olivine group)', 'Colorless to pale green', 'Rounded equant grains', 'High positive', '0.035', '82-90', '1.635', '1.651', '1.670', 'Biaxial (+)', 'X=b, Y=c, Z=a', 'Rare', 'None', 'Poor', 'Parallel', 'Serpentine and iddingsite along fractures', 'Irregular fractures; bright second-order interference colors', 'Peridotite, basalt, gabbro, marble', '3', 'forsterite_ppl.jpg', 'forsterite_xpl.jpg');
INSERT INTO [Optical] VALUES ('Biotite', 'K(Mg,Fe)3AlSi3O10(OH)2', 'Monoclinic', 'Phyllosilicate (mica group)', 'Brown to green', 'Tabular flakes', 'Moderate positive', '0.04-0.08', '0-25', '1.565-1.625', '1.605-1.696', '1.605-1.696', 'Biaxial (-)', 'Length-slow', 'Rare', 'Strong, pale yellow to dark brown', 'Perfect basal', 'Parallel, bird''s-eye', 'Chlorite', 'Bird''s-eye extinction; pleochroic haloes around zircon', 'Granite, schist, gneiss', '4', 'biotite_ppl.jpg', 'biotite_xpl.jpg');
INSERT INTO [Optical] VALUES ('Calcite', 'CaCO3', 'Trigonal', 'Carbonate (calcite group)', 'Colorless', 'Anhedral grains, rhombs', 'Changes on rotation (twinkling)', '0.172', '0 (uniaxial)', '1.486', 'n/a (uniaxial)', '1.658', 'Uniaxial (-)', 'Not diagnostic', 'Polysynthetic lamellae parallel to the long diagonal of the rhomb', 'None', 'Perfect rhombohedral, 3 directions', 'Symmetrical to cleavage', 'None', 'Extreme birefringence; pearly high-order interference colors', 'Limestone, marble, carbonatite, veins', '5', 'calcite_ppl.jpg', 'calcite_xpl.jpg');
