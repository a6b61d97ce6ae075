-- Items of an exit registration group: codigo-fechavis(year)-numvis-numite name the item of the
-- visaed document (SVE type, year and number of its visa, item)
CREATE TABLE IF NOT EXISTS detregistrosalida (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  idsalida INT NOT NULL,
  numdoc INT NOT NULL,
  tipodoc INT NOT NULL DEFAULT 0,
  bodega INT NOT NULL DEFAULT 0,
  numite INT NOT NULL,
  codigo INT NOT NULL DEFAULT 0,
  numvis INT NOT NULL DEFAULT 0,
  fechavis INT NOT NULL DEFAULT 0,
  UNIQUE KEY (numdoc, tipodoc, numite),
  KEY (idsalida)
);
