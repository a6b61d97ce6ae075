-- Descriptor values of a zeta by company (frmZetadescriptores: agrecurdes1, SpDescriptorZetas)
CREATE TABLE IF NOT EXISTS tras_descriptor (
  codigo VARCHAR(18) NOT NULL,
  descriptor INT NOT NULL,
  empresa INT NOT NULL DEFAULT 0,
  arancel VARCHAR(8) NOT NULL DEFAULT '',
  npart VARCHAR(16) NOT NULL DEFAULT '',
  descrip VARCHAR(100) NOT NULL DEFAULT '',
  PRIMARY KEY (codigo, descriptor, empresa)
);
