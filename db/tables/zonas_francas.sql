-- Free zones (zonas_francas)
CREATE TABLE IF NOT EXISTS zonas_francas (
  idzonafranca INT NOT NULL PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT ''
);
