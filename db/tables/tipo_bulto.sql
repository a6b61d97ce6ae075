-- Master table kept through frmMantenedor
CREATE TABLE IF NOT EXISTS tipo_bulto (
  codigo INT NOT NULL PRIMARY KEY,
  descrip VARCHAR(100) NOT NULL DEFAULT ''
);
