DELIMITER //
CREATE OR REPLACE PROCEDURE SpEli_Insumos(IN p_idinsumo INT, IN p_item INT, IN p_tipo INT, OUT p_msg VARCHAR(200))
proc: BEGIN
  -- deletes an input (of the item given) of a production report not yet sent
  DECLARE v_inf INT;
  SELECT i.idinforme INTO v_inf FROM insumosinforme i JOIN informeprod p ON p.idinforme = i.idinforme
  WHERE i.idinsumos = p_idinsumo AND (p_item IS NULL OR i.item = p_item) AND p.estado = 'PENDIENTE';
  IF v_inf IS NULL THEN
    SET p_msg = CONCAT('Insumo ', IFNULL(p_idinsumo, 0), ' no existe o su informe ya fue enviado');
    LEAVE proc;
  END IF;
  CALL libera_insumos(v_inf, NULL, p_idinsumo);
  SET p_msg = CONCAT('Insumo ', p_idinsumo, ' eliminado');
END //
DELIMITER ;
