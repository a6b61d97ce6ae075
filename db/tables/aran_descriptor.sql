-- Descriptors that a tariff code asks for beyond the ones every code needs (SpDescriptores)
CREATE TABLE IF NOT EXISTS aran_descriptor (
  codara VARCHAR(8) NOT NULL,
  descriptor INT NOT NULL,
  tipo CHAR(1) NOT NULL DEFAULT 'M',
  PRIMARY KEY (codara, descriptor)
);
