-- Declarations of the sales modules' sales over a period (SVE type 202): header
CREATE TABLE IF NOT EXISTS cab_detalle_vta (
  numero_interno INT NOT NULL PRIMARY KEY,
  FechaDoc DATETIME NOT NULL,
  fecha_inicio DATETIME NOT NULL,
  fecha_termino DATETIME NOT NULL,
  Glosa VARCHAR(100) NOT NULL DEFAULT '',
  InfAdicional VARCHAR(100) NOT NULL DEFAULT '',
  Estado VARCHAR(30) NOT NULL DEFAULT 'PENDIENTE',
  tipodoc INT NOT NULL DEFAULT 202,
  MonedaOrigen INT NOT NULL DEFAULT 13,
  MonedaVenta INT NOT NULL DEFAULT 200,
  Procedencia VARCHAR(10) NOT NULL DEFAULT '',
  CantidadBoletas INT NOT NULL DEFAULT 0,
  CantidadFacturas INT NOT NULL DEFAULT 0,
  bodega INT NOT NULL DEFAULT 0,
  numvis INT NOT NULL DEFAULT 0,
  fechavis DATETIME NOT NULL DEFAULT '1900-01-01'
);
