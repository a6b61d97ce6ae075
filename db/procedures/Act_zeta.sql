DELIMITER //
CREATE OR REPLACE PROCEDURE Act_zeta(IN p_factura INT, IN p_estado VARCHAR(30), OUT p_msg VARCHAR(200))
BEGIN
  -- sets the state of an entry declaration (TERMINADO once registered in its warehouse)
  IF NOT EXISTS (SELECT 1 FROM zeta WHERE numint = p_factura) THEN
    SET p_msg = CONCAT('Documento N° ', p_factura, ' no existe');
  ELSE
    UPDATE zeta SET estado = p_estado WHERE numint = p_factura;
    UPDATE enviados SET estado = p_estado WHERE numint = p_factura AND tipodoc = 101;
    SET p_msg = CONCAT('Documento N° ', p_factura, ' ', p_estado);
  END IF;
END //
DELIMITER ;
