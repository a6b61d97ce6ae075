-- Terms (days) to complete an exit by each code (codplacum) of an advance post (avanzadas.codsalida)
CREATE TABLE IF NOT EXISTS codsalida (
  codplacum INT NOT NULL PRIMARY KEY,
  descrip VARCHAR(100) NOT NULL DEFAULT '',
  dias INT NOT NULL DEFAULT 0
);
