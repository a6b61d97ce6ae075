DELIMITER //
CREATE OR REPLACE PROCEDURE SpDetalleInsumosInforme(IN p_numint INT, IN p_item INT)
BEGIN
  SELECT i.idinsumos, i.item, i.ciftotal, i.inguni, i.ingtot, i.bodega, i.cifuni, i.zeta, i.cantidad, i.codinsumo,
    IFNULL(p.codara, '') AS codara, i.idinforme, i.tipodoc
  FROM insumosinforme i LEFT JOIN productos p ON p.codigo = i.codinsumo
  WHERE i.idinforme = p_numint AND i.item = p_item ORDER BY i.idinsumos;
END //
DELIMITER ;
