-- Production reports (SVE type 104): goods made in a warehouse out of inputs (insumosinforme)
CREATE TABLE IF NOT EXISTS informeprod (
  idinforme INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  fecha DATETIME NOT NULL,
  origen CHAR(3) NOT NULL DEFAULT 'EXT',
  idfirma INT NOT NULL DEFAULT 0,
  idmoneda INT NOT NULL DEFAULT 13,
  idbodega INT NOT NULL DEFAULT 0,
  estado VARCHAR(30) NOT NULL DEFAULT 'PENDIENTE',
  tipdoc INT NOT NULL DEFAULT 104,
  rutusuario INT NOT NULL DEFAULT 0,
  digv CHAR(1) NOT NULL DEFAULT '',
  numvis INT NOT NULL DEFAULT 0,
  fechavis DATETIME NOT NULL DEFAULT '1900-01-01',
  dolar DECIMAL(10,2) NOT NULL DEFAULT 0
);
