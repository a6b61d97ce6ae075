-- Regions of the country (region)
CREATE TABLE IF NOT EXISTS regiones (
  idregion INT NOT NULL PRIMARY KEY,
  Nombre VARCHAR(100) NOT NULL DEFAULT ''
);
