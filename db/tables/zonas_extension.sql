-- Free-zone extension zones (zonas_extension)
CREATE TABLE IF NOT EXISTS zonas_extension (
  idzonaextension INT NOT NULL PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT ''
);
