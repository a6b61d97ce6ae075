-- Lines of a sales declaration (cab_detalle_vta): quantity and value sold of each zeta
CREATE TABLE IF NOT EXISTS detalleventas (
  idenvio INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  numero_interno INT NOT NULL,
  item INT NOT NULL,
  cantidad DECIMAL(18,2) NOT NULL DEFAULT 0,
  zeta VARCHAR(17) NOT NULL DEFAULT '',
  bodega VARCHAR(10) NOT NULL DEFAULT '',
  valor DECIMAL(18,2) NOT NULL DEFAULT 0,
  UNIQUE KEY (numero_interno, item)
);
