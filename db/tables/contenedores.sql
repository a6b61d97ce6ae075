-- Container types (frmFacturas, detallecont)
CREATE TABLE IF NOT EXISTS contenedores (
  idcontenedor VARCHAR(10) NOT NULL PRIMARY KEY,
  numbre VARCHAR(100) NOT NULL DEFAULT ''
);
