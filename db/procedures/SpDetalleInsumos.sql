DELIMITER //
CREATE OR REPLACE PROCEDURE SpDetalleInsumos(IN p_numint INT)
BEGIN
  -- every input of a production report by item
  SELECT i.item AS Item, i.zeta, i.cantidad AS Cantidad, i.codinsumo, i.bodega, i.cifuni, i.ciftotal, i.inguni, i.ingtot
  FROM insumosinforme i WHERE i.idinforme = p_numint ORDER BY i.item, i.idinsumos;
END //
DELIMITER ;
