DELIMITER //
CREATE OR REPLACE PROCEDURE SpKardexCodigo1(IN p_codigo VARCHAR(16), IN p_bodega INT)
BEGIN
  -- stock card of a product in a sales module (same movements as a warehouse's)
  CALL SpKardexCodigo(p_codigo, p_bodega);
END //
DELIMITER ;
