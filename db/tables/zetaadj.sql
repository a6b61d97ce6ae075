-- Attached documents of an entry declaration (adjuntos)
CREATE TABLE IF NOT EXISTS zetaadj (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  numint INT NOT NULL,
  codigo VARCHAR(6) NOT NULL,
  nrodoc VARCHAR(30) NOT NULL DEFAULT '',
  fecha DATE NULL,
  emisor VARCHAR(100) NOT NULL DEFAULT '',
  rut INT NOT NULL DEFAULT 0,
  dig CHAR(1) NOT NULL DEFAULT '',
  aduana INT NOT NULL DEFAULT 0,
  auto VARCHAR(30) NOT NULL DEFAULT '',
  descrip VARCHAR(200) NOT NULL DEFAULT '',
  KEY (numint)
);
