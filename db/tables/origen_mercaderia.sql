-- Origins of goods (SpOrimercaderia)
CREATE TABLE IF NOT EXISTS origen_mercaderia (
  codigo INT NOT NULL PRIMARY KEY,
  descrip VARCHAR(100) NOT NULL DEFAULT ''
);
