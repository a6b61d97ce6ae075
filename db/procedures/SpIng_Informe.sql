DELIMITER //
CREATE OR REPLACE PROCEDURE SpIng_Informe(IN p_xFecha DATETIME, IN p_xorigen CHAR(3), IN p_xidfirma INT, IN p_xCodmon INT,
  IN p_xbodega INT, IN p_estado VARCHAR(30), IN p_tipdoc INT, IN p_num INT, IN p_rutusuario INT, IN p_digv CHAR(1),
  OUT p_id INT, OUT p_msg VARCHAR(200))
proc: BEGIN
  -- header of a production report: a new one when p_num is 0, else report p_num while it is not sent
  IF IFNULL(p_num, 0) = 0 THEN
    INSERT INTO informeprod (fecha, origen, idfirma, idmoneda, idbodega, estado, tipdoc, rutusuario, digv)
    VALUES (IFNULL(p_xFecha, NOW()), IFNULL(p_xorigen, 'EXT'), IFNULL(p_xidfirma, 0), IFNULL(p_xCodmon, 13),
      IFNULL(p_xbodega, 0), IFNULL(p_estado, 'PENDIENTE'), IFNULL(p_tipdoc, 104), IFNULL(p_rutusuario, 0), IFNULL(p_digv, ''));
    SET p_id = LAST_INSERT_ID();
    SET p_msg = CONCAT('Informe de Producción N° ', p_id, ' creado');
  ELSE
    SET p_id = p_num;
    IF NOT EXISTS (SELECT 1 FROM informeprod WHERE idinforme = p_num AND estado = 'PENDIENTE') THEN
      SET p_msg = CONCAT('Informe N° ', p_num, ' no existe o ya fue enviado');
      LEAVE proc;
    END IF;
    UPDATE informeprod SET fecha = IFNULL(p_xFecha, fecha), origen = IFNULL(p_xorigen, origen),
      idfirma = IFNULL(p_xidfirma, idfirma), idmoneda = IFNULL(p_xCodmon, idmoneda), idbodega = IFNULL(p_xbodega, idbodega),
      rutusuario = IFNULL(p_rutusuario, rutusuario), digv = IFNULL(p_digv, digv)
    WHERE idinforme = p_num;
    SET p_msg = CONCAT('Informe de Producción N° ', p_num, ' actualizado');
  END IF;
END //
DELIMITER ;
