DELIMITER //
CREATE OR REPLACE PROCEDURE SpEli_InformeProd(IN p_idinforme INT, OUT p_msg VARCHAR(200))
proc: BEGIN
  -- deletes a production report not yet sent, with its items and inputs
  IF NOT EXISTS (SELECT 1 FROM informeprod WHERE idinforme = p_idinforme AND estado = 'PENDIENTE') THEN
    SET p_msg = CONCAT('Informe N° ', IFNULL(p_idinforme, 0), ' no existe o ya fue enviado');
    LEAVE proc;
  END IF;
  CALL libera_insumos(p_idinforme, NULL, NULL);
  DELETE FROM detinformeprod WHERE idinforme = p_idinforme;
  DELETE FROM informeprod WHERE idinforme = p_idinforme;
  SET p_msg = CONCAT('Informe N° ', p_idinforme, ' eliminado');
END //
DELIMITER ;
