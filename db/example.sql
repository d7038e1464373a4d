-- A few example rows, so that the program has something to open on.
INSERT INTO Bases (BaseID, BaseName) VALUES (1, 'Acrylic'), (2, 'Polyester');
INSERT INTO Series (SerieID, BaseID, SerieName) VALUES (1, 1, 'AC 100'), (2, 1, 'AC 200'), (3, 2, 'PE 500');
INSERT INTO ColorSeries (ColorSerieID, ColorSerieName) VALUES (1, 'NCS'), (2, 'RAL');
INSERT INTO Components (CompID, CompCode, CompName, Density) VALUES
    (1, 'W-01', 'Titanium White', 1.25),
    (2, 'B-02', 'Carbon Black', 1.10),
    (3, 'Y-03', 'Oxide Yellow', 1.40),
    (4, 'R-04', 'Oxide Red', 1.60);
INSERT INTO Recipes (RecipeID, BaseID, SerieID, ColorSerieID, RecipeNo) VALUES
    (1, 1, 1, 1, 'S 1050-Y'),
    (2, 1, 1, 1, 'S 3020-R'),
    (3, 2, 3, 2, '1015');
INSERT INTO RecipeDetails (RecipeID, CompID, CompAmount) VALUES
    (1, 1, 85.5), (1, 3, 12.5), (1, 2, 2),
    (2, 4, 70), (2, 1, 25), (2, 2, 5),
    (3, 3, 60), (3, 1, 40);
