DELIMITER //
CREATE OR REPLACE PROCEDURE cliente()
BEGIN
  -- rut as text: frmBuscarPartnumber filters it with Like
  SELECT codigo, CAST(rut AS CHAR) AS rut, digv, nombres, apaterno, amaterno, direccion, pais, pasaporte, recinto, manzana, galpon, sub,
    telefono, marketunit, idtipoCliente, codadu, codava, codvia, comuna, numero
  FROM clientes ORDER BY nombres;
END //
DELIMITER ;
