-- Client types, their price percentage and associated brands (SpTiposClientes)
CREATE TABLE IF NOT EXISTS tipos_clientes (
  IdtipoCliente INT NOT NULL PRIMARY KEY,
  TipoCliente VARCHAR(50) NOT NULL DEFAULT '',
  porcentaje DECIMAL(10,2) NOT NULL DEFAULT 0,
  marcaCliente VARCHAR(500) NOT NULL DEFAULT ''
);
