DELIMITER //
CREATE OR REPLACE PROCEDURE SpTiposClientes()
BEGIN
  SELECT IdtipoCliente, TipoCliente, porcentaje, marcaCliente FROM tipos_clientes ORDER BY TipoCliente;
END //
DELIMITER ;
