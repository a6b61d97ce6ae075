DELIMITER //
CREATE OR REPLACE PROCEDURE SpEli_ProductoInforme(IN p_idinforme INT, IN p_item INT, IN p_tipo INT, OUT p_msg VARCHAR(200))
proc: BEGIN
  -- deletes an item of a production report not yet sent, with its inputs
  IF NOT EXISTS (SELECT 1 FROM detinformeprod d JOIN informeprod i ON i.idinforme = d.idinforme
      WHERE d.idinforme = p_idinforme AND d.item = p_item AND i.estado = 'PENDIENTE') THEN
    SET p_msg = CONCAT('Item ', IFNULL(p_item, 0), ' del Informe N° ', IFNULL(p_idinforme, 0), ' no existe o ya fue enviado');
    LEAVE proc;
  END IF;
  CALL libera_insumos(p_idinforme, p_item, NULL);
  DELETE FROM detinformeprod WHERE idinforme = p_idinforme AND item = p_item;
  SET p_msg = CONCAT('Item ', p_item, ' eliminado');
END //
DELIMITER ;
