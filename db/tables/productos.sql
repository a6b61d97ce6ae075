-- Product catalogue (frmCargaCodigos, productos1, lista_productos)
CREATE TABLE IF NOT EXISTS productos (
  codigo VARCHAR(16) NOT NULL PRIMARY KEY,
  descrip VARCHAR(200) NOT NULL DEFAULT '',
  codfam INT NOT NULL DEFAULT 0,
  mark INT NOT NULL DEFAULT 0,
  codmar INT NOT NULL DEFAULT 0,
  codmod VARCHAR(50) NOT NULL DEFAULT '',
  umed INT NOT NULL DEFAULT 0,
  uporset DECIMAL(9,3) NOT NULL DEFAULT 0,
  codara VARCHAR(8) NOT NULL DEFAULT '',
  npart VARCHAR(16) NOT NULL DEFAULT '',
  codprov INT NOT NULL DEFAULT 0,
  codproveedor VARCHAR(30) NOT NULL DEFAULT '',
  stockmin DECIMAL(18,2) NOT NULL DEFAULT 0,
  precio DECIMAL(18,2) NOT NULL DEFAULT 0,
  fechaing DATETIME NULL,
  origen INT NOT NULL DEFAULT 0,
  rdescripcion TEXT NULL,
  rcaracteristica TEXT NULL,
  rtecnicas TEXT NULL,
  imagen LONGBLOB NULL
);
