-- Units of measure (unidades): codigo as SVE numbers them, sigla as items show them
CREATE TABLE IF NOT EXISTS unidades (
  codigo INT NOT NULL PRIMARY KEY,
  descrip VARCHAR(100) NOT NULL DEFAULT '',
  sigla VARCHAR(5) NOT NULL DEFAULT ''
);
