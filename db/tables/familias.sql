-- Master table kept through frmMantenedor
CREATE TABLE IF NOT EXISTS familias (
  codigo INT NOT NULL PRIMARY KEY,
  descrip VARCHAR(100) NOT NULL DEFAULT ''
);
