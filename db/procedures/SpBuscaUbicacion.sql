DELIMITER //
CREATE OR REPLACE PROCEDURE SpBuscaUbicacion(IN p_id INT)
BEGIN
  -- where the client is in the free zone
  SELECT c.codigo, c.recinto, r.descrip AS descrecinto, c.manzana, c.galpon
  FROM clientes c LEFT JOIN recintos r ON r.codigo = c.recinto WHERE c.codigo = p_id;
END //
DELIMITER ;
