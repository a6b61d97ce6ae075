DELIMITER //
CREATE OR REPLACE PROCEDURE SpBuscaTiposClientes(IN p_idtipocliente INT)
BEGIN
  SELECT IdtipoCliente, TipoCliente, porcentaje, marcaCliente FROM tipos_clientes WHERE IdtipoCliente = p_idtipocliente;
END //
DELIMITER ;
