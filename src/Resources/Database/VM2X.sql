CREATE TABLE Messorte (
    lfdNr INTEGER PRIMARY KEY AUTOINCREMENT,
    Bezeichnung NVARCHAR(50) NOT NULL,
    Bemerkung NVARCHAR(100),
    Funktion NVARCHAR(50),
    Kennzeichnung NVARCHAR(50),
    Nenndrehzahl INT,
    Nennleistung INT,
    ProjektNr INT,
    Aufstellung BIT,
    Wellenkupplung BIT,
    AntriebsartID INT,
    AntriebskonfigurationID INT,
    MaschinenartID INT,
    DemoOrt BIT
);
