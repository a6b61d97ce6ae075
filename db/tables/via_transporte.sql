-- Means of transport (via_transportes)
CREATE TABLE IF NOT EXISTS via_transporte (
  codigo INT NOT NULL PRIMARY KEY,
  descrip VARCHAR(100) NOT NULL DEFAULT ''
);
