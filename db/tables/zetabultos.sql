-- Packages of an entry declaration (CrearDocumentoXML: Select * From zetabultos)
CREATE TABLE IF NOT EXISTS zetabultos (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  numint INT NOT NULL,
  idbultos INT NOT NULL,
  cantidad INT NOT NULL DEFAULT 0,
  peso DECIMAL(18,2) NOT NULL DEFAULT 0,
  descrip VARCHAR(100) NOT NULL DEFAULT '',
  KEY (numint)
);
