DELIMITER //
CREATE OR REPLACE PROCEDURE SpSeleUbicacion(IN p_id INT)
BEGIN
  -- the client's location as SVE writes it: precinct-block-shed
  SELECT codigo, CONCAT(TRIM(recinto), '-', TRIM(manzana), '-', TRIM(galpon)) AS ubicacion
  FROM clientes WHERE codigo = p_id AND recinto <> '';
END //
DELIMITER ;
