-- Descriptor values of a product (agrecurdes, moddescriptor, busca_descriptor)
CREATE TABLE IF NOT EXISTS prod_descriptor (
  codigo VARCHAR(16) NOT NULL,
  descriptor INT NOT NULL,
  codara VARCHAR(8) NOT NULL DEFAULT '',
  npart VARCHAR(16) NOT NULL DEFAULT '',
  descrip VARCHAR(100) NOT NULL DEFAULT '',
  PRIMARY KEY (codigo, descriptor)
);
