-- Inputs a production report's item uses, each out of a zeta in a warehouse
CREATE TABLE IF NOT EXISTS insumosinforme (
  idinsumos INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  idinforme INT NOT NULL,
  item INT NOT NULL,
  codinsumo VARCHAR(16) NOT NULL,
  cantidad DECIMAL(18,2) NOT NULL DEFAULT 0,
  cifuni DECIMAL(18,4) NOT NULL DEFAULT 0,
  ciftotal DECIMAL(18,2) NOT NULL DEFAULT 0,
  inguni DECIMAL(18,2) NOT NULL DEFAULT 0,
  ingtot DECIMAL(18,2) NOT NULL DEFAULT 0,
  precio DECIMAL(18,2) NOT NULL DEFAULT 0,
  zeta VARCHAR(17) NOT NULL DEFAULT '',
  bodega INT NOT NULL DEFAULT 0,
  tipodoc INT NOT NULL DEFAULT 0,
  fecha DATETIME NULL,
  KEY (idinforme, item)
);
