-- Warehouse keepers of an entry declaration (frmDocumentosIngreso's cboalmacenista; their code
-- and name go to zeta.codigo_almacenista/almacenista, the XML sends the name for codes over 1)
CREATE TABLE IF NOT EXISTS almacenistas (
  codigo INT NOT NULL PRIMARY KEY,
  descrip VARCHAR(100) NOT NULL DEFAULT ''
);
