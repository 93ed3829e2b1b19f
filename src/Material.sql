-- The tables of the material database that the export reads.
CREATE TABLE Artikel (
    LfKennz VARCHAR(20),
    ArtikelNr VARCHAR(50),
    TextKennz INT,
    Kurztext1 VARCHAR(100),
    Kurztext2 VARCHAR(100),
    Dimtext TEXT,
    LangtextNr VARCHAR(20)
);

CREATE TABLE Langtexte (
    LfKennz VARCHAR(20),
    LangtextNr VARCHAR(20),
    Langtext TEXT
);
