-- Suppliers (frmProve); pais is the country's name, as frmProve's country combo gives and shows it
CREATE TABLE IF NOT EXISTS proveedores (
  codigo INT NOT NULL PRIMARY KEY,
  descrip VARCHAR(100) NOT NULL DEFAULT '',
  rut INT NOT NULL DEFAULT 0,
  dv CHAR(1) NOT NULL DEFAULT '',
  direccion VARCHAR(200) NOT NULL DEFAULT '',
  telefono VARCHAR(30) NOT NULL DEFAULT '',
  ciudad VARCHAR(50) NOT NULL DEFAULT '',
  pais VARCHAR(100) NOT NULL DEFAULT '',
  email VARCHAR(100) NOT NULL DEFAULT '',
  fechaing DATETIME NULL,
  id INT NOT NULL DEFAULT 0
);
