-- Containers of a sales note (by tipodoc): container type (contenedores), number and seal
CREATE TABLE IF NOT EXISTS notacontenedor (
  idcont INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  numint INT NOT NULL,
  tipodoc INT NOT NULL DEFAULT 201,
  idcontenedor VARCHAR(10) NOT NULL DEFAULT '',
  nrocont VARCHAR(20) NOT NULL DEFAULT '',
  sello VARCHAR(20) NOT NULL DEFAULT '',
  KEY (numint, tipodoc)
);
