-- Containers of an entry declaration (detallecont)
CREATE TABLE IF NOT EXISTS zetacont (
  idcont INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  numint INT NOT NULL,
  idcontenedor VARCHAR(10) NOT NULL,
  nrocont VARCHAR(20) NOT NULL DEFAULT '',
  sellocont VARCHAR(30) NOT NULL DEFAULT '',
  KEY (numint)
);
