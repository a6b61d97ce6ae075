DELIMITER //
CREATE OR REPLACE PROCEDURE cliente()
BEGIN
  SELECT codigo, rut, digv, nombres, apaterno, amaterno, direccion, pais, pasaporte, recinto, manzana, galpon, sub,
    telefono, marketunit, idtipoCliente, codadu, codava, codvia, comuna, numero
  FROM clientes ORDER BY nombres;
END //
DELIMITER ;
