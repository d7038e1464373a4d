-- Schema of the formula database (SQLite): bases and their series, colour groups, components
-- and the formulas, each formula holding the percent share of its components.
CREATE TABLE Bases (
    BaseID INTEGER PRIMARY KEY,
    BaseName TEXT NOT NULL
);

CREATE TABLE Series (
    SerieID INTEGER PRIMARY KEY,
    BaseID INTEGER NOT NULL REFERENCES Bases (BaseID),
    SerieName TEXT NOT NULL
);

CREATE TABLE ColorSeries (
    ColorSerieID INTEGER PRIMARY KEY,
    ColorSerieName TEXT NOT NULL
);

CREATE TABLE Components (
    CompID INTEGER PRIMARY KEY,
    CompCode TEXT NOT NULL,
    CompName TEXT NOT NULL,
    Density REAL NOT NULL DEFAULT 1
);

CREATE TABLE Recipes (
    RecipeID INTEGER PRIMARY KEY,
    BaseID INTEGER NOT NULL REFERENCES Bases (BaseID),
    SerieID INTEGER NOT NULL REFERENCES Series (SerieID),
    ColorSerieID INTEGER NOT NULL REFERENCES ColorSeries (ColorSerieID),
    RecipeNo TEXT NOT NULL
);

CREATE TABLE RecipeDetails (
    RecipeID INTEGER NOT NULL REFERENCES Recipes (RecipeID),
    CompID INTEGER NOT NULL REFERENCES Components (CompID),
    CompAmount REAL NOT NULL
);
