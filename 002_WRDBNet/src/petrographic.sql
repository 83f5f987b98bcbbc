-- Petrographic rock database (petrographic.accdb): igneous, metamorphic and sedimentary rocks.
-- Column order is the order the grid reads by index. Texture, Structure, Composition and
-- Occurrence use the words of the query form's lists.
CREATE TABLE [Igneous Rocks] (
    [Rock Name] TEXT COLLATE NOCASE,
    [Rock Group] TEXT COLLATE NOCASE,
    [Family] TEXT COLLATE NOCASE,
    [Texture] TEXT COLLATE NOCASE,
    [Structure] TEXT COLLATE NOCASE,
    [Composition] TEXT COLLATE NOCASE,
    [Occurrence] TEXT COLLATE NOCASE,
    [Description] TEXT COLLATE NOCASE,
    [ID] TEXT COLLATE NOCASE PRIMARY KEY,
    [Image1] TEXT COLLATE NOCASE,
    [Image2] TEXT COLLATE NOCASE,
    [Link] TEXT COLLATE NOCASE
);
INSERT INTO [Igneous Rocks] VALUES ('Granite', 'Igneous', 'Granite-Rhyolite', 'Crystalline', 'Massive', 'Quartz, K feldspar, Plagioclase, Biotite, Hornblende', 'Plutonic', 'Coarse-grained felsic rock with 20 to 60 percent quartz among the light minerals; forms batholiths in continental crust.', '1', 'granite.jpg', 'granite2.jpg', 'https://en.wikipedia.org/wiki/Granite');
INSERT INTO [Igneous Rocks] VALUES ('Basalt', 'Igneous', 'Gabbro-Basalt', 'Microcrystalline', 'Flow', 'Plagioclase, Augite, Olivine', 'Volcanic', 'Fine-grained dark mafic lava, often vesicular; the most common rock of the ocean floor.', '2', 'basalt.jpg', 'basalt2.jpg', 'https://en.wikipedia.org/wiki/Basalt');
INSERT INTO [Igneous Rocks] VALUES ('Gneiss', 'Metamorphic', 'Quartzofeldspathic', 'Crystalline', 'Banded', 'Quartz, K feldspar, Plagioclase, Biotite, Garnet', 'Regional metamorphic', 'Coarse-grained high-grade rock with alternating light felsic and dark mafic bands.', '3', 'gneiss.jpg', 'gneiss2.jpg', 'https://en.wikipedia.org/wiki/Gneiss');
INSERT INTO [Igneous Rocks] VALUES ('Marble', 'Metamorphic', 'Calcareous', 'Recrystallized', 'Massive', 'Calcite, Dolomite', 'Contact metamorphic', 'Recrystallized limestone or dolostone of interlocking carbonate grains; fizzes in dilute acid.', '4', 'marble.jpg', 'marble2.jpg', 'https://en.wikipedia.org/wiki/Marble');
INSERT INTO [Igneous Rocks] VALUES ('Sandstone', 'Sedimentary', 'Arenite', 'Clastic', 'Bedded, laminated', 'Quartz, K feldspar, Rock fragments, Clay', 'Basin', 'Sand-sized grains of 0.0625 to 2 mm cemented by silica, calcite or iron oxide.', '5', 'sandstone.jpg', 'sandstone2.jpg', 'https://en.wikipedia.org/wiki/Sandstone');
INSERT INTO [Igneous Rocks] VALUES ('Limestone', 'Sedimentary', 'Carbonate', 'Biogenic', 'Bedded, laminated', 'Calcite, Dolomite, Clay', 'Basin', 'Carbonate rock built largely of shell and skeletal fragments of marine organisms.', '6', 'limestone.jpg', 'limestone2.jpg', 'https://en.wikipedia.org/wiki/Limestone');
