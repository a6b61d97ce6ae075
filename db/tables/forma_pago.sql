-- Payment forms (forma_pagos)
CREATE TABLE IF NOT EXISTS forma_pago (
  codigo INT NOT NULL PRIMARY KEY,
  descrip VARCHAR(100) NOT NULL DEFAULT ''
);
