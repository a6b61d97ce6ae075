-- People who sign documents for the company (SpFirmas)
CREATE TABLE IF NOT EXISTS firmas (
  idfirma INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  rutfirma INT NOT NULL DEFAULT 0,
  digfirma CHAR(1) NOT NULL DEFAULT ''
);
