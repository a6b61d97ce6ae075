-- Warehouses: tipo 1 free-zone warehouse (recinto), 2 sales module (FrmBodegas)
CREATE TABLE IF NOT EXISTS modulo (
  bodega INT NOT NULL PRIMARY KEY,
  descrip VARCHAR(200) NOT NULL DEFAULT '',
  codubimall VARCHAR(4) NOT NULL DEFAULT '',
  codubisecm VARCHAR(2) NOT NULL DEFAULT '',
  codubimod VARCHAR(7) NOT NULL DEFAULT '',
  tipo INT NOT NULL DEFAULT 1,
  codigo VARCHAR(10) NOT NULL DEFAULT '',
  subd VARCHAR(10) NOT NULL DEFAULT '',
  ndeposito INT NOT NULL DEFAULT 0,
  fdeposito DATETIME NULL,
  empresa INT NULL
);
