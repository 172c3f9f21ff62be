-- Schema of the collection base (Resources/Collection.mdb): the three tables that the grids, the
-- statistics and the SQL window read. The build makes the base from this file where none exists.
CREATE TABLE ALBUMS (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    [Série] TEXT,
    Numero TEXT,
    Titre TEXT,
    [Scénariste] TEXT,
    Dessinateur TEXT,
    DL TEXT,
    Edition TEXT,
    PrixAchat DOUBLE,
    DateAchat TEXT,
    [Lieu d'achat] TEXT,
    Editeur TEXT,
    Collection TEXT,
    NbPlanches INTEGER,
    Cote DOUBLE,
    Style TEXT,
    [Commentaires personnels] TEXT
);

CREATE TABLE SERIES (
    Titre TEXT PRIMARY KEY,
    Style TEXT,
    [Complète] BOOLEAN
);

CREATE TABLE AUTEURS (
    NOMouPseudo TEXT PRIMARY KEY,
    Prenom TEXT,
    Naissance TEXT,
    [Décès] TEXT,
    Commentaires TEXT
);
