DELIMITER //
CREATE OR REPLACE PROCEDURE datosfacturar(IN p_xnum INT, IN p_xest VARCHAR(30))
BEGIN
  -- an invoice's header, when it is in the state asked for
  SELECT f.* FROM factura f WHERE f.numdoc = p_xnum AND f.estado = p_xest;
END //
DELIMITER ;
