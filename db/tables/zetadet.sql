-- Items of an entry declaration (SPdetallezeta, busca_detalle_zeta)
CREATE TABLE IF NOT EXISTS zetadet (
  numint INT NOT NULL,
  numite INT NOT NULL,
  codprodint VARCHAR(16) NOT NULL,
  descrip VARCHAR(200) NOT NULL DEFAULT '',
  unimed VARCHAR(5) NOT NULL DEFAULT '',
  umed INT NOT NULL DEFAULT 0,
  cant DECIMAL(18,2) NOT NULL DEFAULT 0,
  can_arancelaria DECIMAL(18,2) NOT NULL DEFAULT 0,
  fobite DECIMAL(18,2) NOT NULL DEFAULT 0,
  ciftot DECIMAL(18,2) NOT NULL DEFAULT 0,
  cifuni DECIMAL(18,4) NOT NULL DEFAULT 0,
  uniporset DECIMAL(9,3) NOT NULL DEFAULT 0,
  boddes INT NOT NULL DEFAULT 0,
  shime VARCHAR(20) NOT NULL DEFAULT '',
  npart VARCHAR(16) NOT NULL DEFAULT '',
  codara VARCHAR(8) NOT NULL DEFAULT '',
  invoice VARCHAR(30) NOT NULL DEFAULT '',
  PRIMARY KEY (numint, numite)
);
