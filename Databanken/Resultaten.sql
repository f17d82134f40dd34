-- Table Resultaten of taalpunten.sdf and wiskundepunten.sdf: one row for each finished exercise.
-- The install step makes both databases from it where they don't exist yet.
CREATE TABLE IF NOT EXISTS Resultaten (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    proef NVARCHAR(100),
    datum DATETIME,
    goed INT,
    fout INT,
    voldoende NVARCHAR(100),
    achternaam NVARCHAR(100),
    voornaam NVARCHAR(100),
    tempo NVARCHAR(100),
    tijd INT
);
