-- Free-zone precincts (recintos, Buscar_recintos)
CREATE TABLE IF NOT EXISTS recintos (
  codigo VARCHAR(4) NOT NULL PRIMARY KEY,
  descrip VARCHAR(100) NOT NULL DEFAULT ''
);
