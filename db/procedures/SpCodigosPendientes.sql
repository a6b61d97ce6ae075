DELIMITER //
CREATE OR REPLACE PROCEDURE SpCodigosPendientes(IN p_codigo VARCHAR(16), IN p_estado VARCHAR(30))
BEGIN
  -- the notes in that state (PENDIENTE) that take the product, with their client and quantity
  SELECT n.numint, d.numite, n.nombre, d.cantidad, d.zeta, d.bodega
  FROM nota n JOIN detnota d ON d.numint = n.numint
  WHERE d.codigo = TRIM(p_codigo) AND n.estado = p_estado ORDER BY n.numint, d.numite;
END //
DELIMITER ;
