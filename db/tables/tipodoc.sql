-- Document types: codigo is the SVE type (101 entry, 201 exit ...), tipo the menu group (mdoc),
-- doc the row's own number
CREATE TABLE IF NOT EXISTS tipodoc (
  doc INT NOT NULL PRIMARY KEY,
  codigo INT NOT NULL,
  descrip VARCHAR(100) NOT NULL DEFAULT '',
  impuesto INT NOT NULL DEFAULT 0,
  origen CHAR(3) NOT NULL DEFAULT '',
  destino CHAR(3) NULL,
  venta INT NOT NULL DEFAULT 0,
  tipo INT NOT NULL DEFAULT 1
);
