-- Customs advance posts (avan)
CREATE TABLE IF NOT EXISTS avanzadas (
  codigo INT NOT NULL PRIMARY KEY,
  descrip VARCHAR(100) NOT NULL DEFAULT '',
  codsalida INT NOT NULL DEFAULT 0
);
