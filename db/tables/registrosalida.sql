-- Exit registration of a visaed document, one group (idsalida) a warehouse and package type
CREATE TABLE IF NOT EXISTS registrosalida (
  idsalida INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  numdoc INT NOT NULL,
  tipodoc INT NOT NULL DEFAULT 0,
  bodega INT NOT NULL DEFAULT 0,
  idbulto INT NOT NULL DEFAULT 0,
  cantidad INT NOT NULL DEFAULT 0,
  peso DECIMAL(12,2) NOT NULL DEFAULT 0,
  fecha DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  KEY (numdoc)
);
