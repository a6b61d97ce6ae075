-- Currencies (moneda); 13 is the US dollar
CREATE TABLE IF NOT EXISTS monedas (
  codigo INT NOT NULL PRIMARY KEY,
  descrip VARCHAR(100) NOT NULL DEFAULT '',
  sigla VARCHAR(5) NOT NULL DEFAULT ''
);
