-- The database of the program, TRI.mdb: sqlite3 TRI.mdb < TRI.sql
-- Form1 reads Preguntas by column index: Id first, then the typed dataset's columns.
CREATE TABLE Preguntas (
    Id INTEGER PRIMARY KEY,
    Enunciado TEXT NOT NULL,
    Imagen_Enunciado TEXT,
    RespCorrecta TEXT,
    Imagen_RespCorrecta TEXT,
    RespIncorrecta1 TEXT,
    Imagen_RespIncorrecta1 TEXT,
    RespIncorrecta2 TEXT,
    Imagen_RespIncorrecta2 TEXT,
    "Vigente/Derogado" INTEGER,
    Dificultad INTEGER,
    Discriminación INTEGER,
    Comentario TEXT,
    Keywords TEXT
);

CREATE TABLE Keywords (
    Keyword TEXT PRIMARY KEY
);

INSERT INTO Keywords (Keyword) VALUES ('Algebra');
INSERT INTO Keywords (Keyword) VALUES ('Aritmetica');
INSERT INTO Keywords (Keyword) VALUES ('Estadistica');
INSERT INTO Keywords (Keyword) VALUES ('Geometria');
INSERT INTO Keywords (Keyword) VALUES ('Probabilidad');
