-- SVE descriptors of goods (1 name, 2 model, 3 type, 4 brand ...); tipo M is required for every
-- tariff code; lista names the value list of a descriptor that takes its values from one
CREATE TABLE IF NOT EXISTS descriptor (
  codigo INT NOT NULL PRIMARY KEY,
  descrip VARCHAR(100) NOT NULL DEFAULT '',
  tipo CHAR(1) NOT NULL DEFAULT 'O',
  lista CHAR(2) NULL
);
