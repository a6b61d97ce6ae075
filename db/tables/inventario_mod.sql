-- Stock of each zeta kept by a sales module's own inventory (SpIngresoInventarioMod)
CREATE TABLE IF NOT EXISTS inventario_mod (
  bodega INT NOT NULL,
  zeta VARCHAR(17) NOT NULL,
  cantidad DECIMAL(18,2) NOT NULL DEFAULT 0,
  PRIMARY KEY (bodega, zeta)
);
