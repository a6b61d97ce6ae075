-- Packages of a sales note (by tipodoc): type (tipo_bulto), count, weight
CREATE TABLE IF NOT EXISTS notabultos (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  numint INT NOT NULL,
  tipodoc INT NOT NULL DEFAULT 201,
  idbultos INT NOT NULL DEFAULT 0,
  cantidad INT NOT NULL DEFAULT 0,
  peso DECIMAL(12,2) NOT NULL DEFAULT 0,
  descrip VARCHAR(100) NOT NULL DEFAULT '',
  KEY (numint, tipodoc)
);
