DELIMITER //
CREATE OR REPLACE PROCEDURE SpBuscaClienteDirec(IN p_idcliente INT)
BEGIN
  SELECT codigo, nombres, direccion, numero, comuna, pais FROM clientes WHERE codigo = p_idcliente;
END //
DELIMITER ;
