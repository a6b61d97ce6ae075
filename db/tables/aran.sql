-- Tariff codes (frmbuscar_Aranceles)
CREATE TABLE IF NOT EXISTS aran (
  codigo VARCHAR(8) NOT NULL PRIMARY KEY,
  descrip VARCHAR(200) NOT NULL DEFAULT ''
);
