DELIMITER //
CREATE OR REPLACE PROCEDURE libera_insumos(IN p_idinforme INT, IN p_item INT, IN p_idinsumo INT)
BEGIN
  -- deletes inputs of a production report (one, an item's, or all) giving their reserved quantity back to the balances
  SET @mov_tipo = 'LIBERA', @mov_folio = p_idinforme, @mov_doc = CONCAT('104-', p_idinforme), @mov_descrip = NULL;
  UPDATE saldos s JOIN (SELECT zeta, bodega, SUM(cantidad) AS cantidad FROM insumosinforme
      WHERE idinforme = p_idinforme AND (p_item IS NULL OR item = p_item) AND (p_idinsumo IS NULL OR idinsumos = p_idinsumo)
      GROUP BY zeta, bodega) i ON i.zeta = s.zeta AND i.bodega = s.bodega
  SET s.saldodoc = s.saldodoc + i.cantidad;
  SET @mov_tipo = NULL, @mov_folio = NULL, @mov_doc = NULL;
  DELETE FROM insumosinforme WHERE idinforme = p_idinforme AND (p_item IS NULL OR item = p_item)
    AND (p_idinsumo IS NULL OR idinsumos = p_idinsumo);
END //
DELIMITER ;
