-- Users of the system (login, frmUsuarios)
CREATE TABLE IF NOT EXISTS vendedor (
  codigo INT NOT NULL PRIMARY KEY,
  descrip VARCHAR(50) NOT NULL,
  comision DECIMAL(10,2) NOT NULL DEFAULT 0,
  nivel INT NOT NULL DEFAULT 0,
  clave VARCHAR(20) NOT NULL DEFAULT '',
  bodega INT NOT NULL DEFAULT 0,
  usuario VARCHAR(50) NOT NULL DEFAULT '',
  pass VARCHAR(50) NOT NULL DEFAULT '',
  empresa INT NULL,
  rutAgente INT NOT NULL DEFAULT 0,
  digAgente CHAR(1) NOT NULL DEFAULT '',
  valAgente TINYINT(1) NOT NULL DEFAULT 0
);
