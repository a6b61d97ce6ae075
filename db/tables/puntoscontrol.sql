-- Customs control points (frmFacturas)
CREATE TABLE IF NOT EXISTS puntoscontrol (
  codigo INT NOT NULL PRIMARY KEY,
  descrip VARCHAR(100) NOT NULL DEFAULT '',
  aduana INT NOT NULL DEFAULT 0
);
