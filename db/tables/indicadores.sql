-- Monthly indicators: UTM and customs dollar (frmIncadores)
CREATE TABLE IF NOT EXISTS indicadores (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  mes INT NOT NULL,
  anio INT NOT NULL,
  UTM DECIMAL(18,2) NOT NULL DEFAULT 0,
  daduana DECIMAL(18,2) NOT NULL DEFAULT 0,
  fecha DATE NULL,
  UNIQUE KEY (anio, mes)
);
