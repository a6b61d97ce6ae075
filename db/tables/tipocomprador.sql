-- Buyer types (frmManClientes)
CREATE TABLE IF NOT EXISTS tipocomprador (
  codigo INT NOT NULL PRIMARY KEY,
  descrip VARCHAR(100) NOT NULL DEFAULT ''
);
