-- Communes (SpComunas)
CREATE TABLE IF NOT EXISTS comunas (
  codigo INT NOT NULL PRIMARY KEY,
  descrip VARCHAR(100) NOT NULL DEFAULT ''
);
