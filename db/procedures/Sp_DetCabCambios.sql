DELIMITER //
CREATE OR REPLACE PROCEDURE Sp_DetCabCambios(IN p_numint INT)
BEGIN
  -- items of a change of location or destruction/consumption as printed, with the warehouse each leaves from; codigo
  -- is the item's currency (DatoCambioUbicacion holds it as a number, as the header's), producto its product's code
  SELECT d.numite, d.cantidad, d.umed, d.zeta, d.cifuni, d.descrip, IFNULL(NULLIF(d.codara, ''), p.codara) AS codara,
    d.uset, mo.descrip AS desmoneda, d.moneda AS codigo, m.descrip AS desbodega, ROUND(d.cifuni * d.cantidad, 2) AS Ciftot,
    d.numint, d.codigo AS producto
  FROM detnota d JOIN nota n ON n.numint = d.numint
  LEFT JOIN productos p ON p.codigo = d.codigo
  LEFT JOIN modulo m ON m.bodega = d.bodega
  LEFT JOIN monedas mo ON mo.codigo = d.moneda
  WHERE d.numint = p_numint AND n.tipdoc NOT IN (201, 203)
  ORDER BY d.numite;
END //
DELIMITER ;
