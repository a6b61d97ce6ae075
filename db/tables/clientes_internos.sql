-- Master table kept through frmMantenedor (menu "Clientes Internos")
CREATE TABLE IF NOT EXISTS clientes_internos (
  codigo INT NOT NULL PRIMARY KEY,
  descrip VARCHAR(100) NOT NULL DEFAULT ''
);
