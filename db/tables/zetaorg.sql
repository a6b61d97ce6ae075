-- Authorisations of outside bodies for the items of an entry declaration (detalleorg)
CREATE TABLE IF NOT EXISTS zetaorg (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  numint INT NOT NULL,
  item INT NOT NULL,
  codigo VARCHAR(10) NOT NULL,
  descrip VARCHAR(100) NOT NULL DEFAULT '',
  tipo VARCHAR(5) NOT NULL DEFAULT '',
  numero INT NOT NULL DEFAULT 0,
  fecha DATE NULL,
  declara CHAR(1) NOT NULL DEFAULT 'N',
  glosa VARCHAR(200) NOT NULL DEFAULT '',
  KEY (numint)
);
