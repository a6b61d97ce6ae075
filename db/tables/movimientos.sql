-- Every change of a balance in saldos, written by the triggers of saldos (kardex): cantidad and
-- saldo are the physical quantity moved and left, cantdoc and disponible the uncommitted ones.
-- A procedure may name the document behind a change in @mov_tipo, @mov_folio, @mov_doc, @mov_descrip.
CREATE TABLE IF NOT EXISTS movimientos (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  fecha DATETIME NOT NULL,
  tipo VARCHAR(20) NOT NULL,
  folio INT NOT NULL DEFAULT 0,
  item DECIMAL(10,0) NOT NULL DEFAULT 0,
  documento VARCHAR(30) NOT NULL DEFAULT '',
  descrip VARCHAR(200) NOT NULL DEFAULT '',
  costo DECIMAL(18,2) NOT NULL DEFAULT 0,
  codigo VARCHAR(16) NOT NULL,
  zeta VARCHAR(17) NOT NULL,
  bodega INT NOT NULL,
  cantidad DECIMAL(18,2) NOT NULL,
  saldo DECIMAL(18,2) NOT NULL,
  cantdoc DECIMAL(18,2) NOT NULL DEFAULT 0,
  disponible DECIMAL(18,2) NOT NULL DEFAULT 0,
  KEY (zeta, bodega),
  KEY (codigo, bodega)
);
