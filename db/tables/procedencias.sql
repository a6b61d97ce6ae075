-- Origins and destinations of goods: EXT, RDP, ZFE, OZF (origen)
CREATE TABLE IF NOT EXISTS procedencias (
  sigla CHAR(3) NOT NULL PRIMARY KEY,
  Nombre VARCHAR(100) NOT NULL DEFAULT ''
);
