DELIMITER //
CREATE OR REPLACE PROCEDURE Busca_cli(IN p_xbus INT)
BEGIN
  SELECT codigo, rut, digv, nombres, apaterno, amaterno, direccion, pais, pasaporte, recinto, manzana, galpon, sub,
    telefono, marketunit, idtipoCliente, codadu, codava, codvia, comuna, numero
  FROM clientes WHERE codigo = p_xbus;
END //
DELIMITER ;
