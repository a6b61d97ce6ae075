DELIMITER //
CREATE OR REPLACE PROCEDURE SpdetalleInformeProd(IN p_numint INT)
BEGIN
  -- the products a production report makes, with their tariff code, unit, CIF and entry value from their inputs
  SELECT d.item AS Item, d.idproducto, d.descrip, d.cantidad AS Cantidad, IFNULL(p.codara, '') AS codara,
    IFNULL(p.umed, 0) AS umed, IFNULL(p.uporset, 0) AS uporset, IFNULL(SUM(i.ciftotal), 0) AS CifTot,
    IFNULL(SUM(i.ingtot), 0) AS IngTotal
  FROM detinformeprod d LEFT JOIN productos p ON p.codigo = d.idproducto
  LEFT JOIN insumosinforme i ON i.idinforme = d.idinforme AND i.item = d.item
  WHERE d.idinforme = p_numint
  GROUP BY d.item, d.idproducto, d.descrip, d.cantidad, p.codara, p.umed, p.uporset
  ORDER BY d.item;
END //
DELIMITER ;
