DELIMITER //
CREATE OR REPLACE PROCEDURE imprimir_Decsalida(IN p_x_factura INT)
BEGIN
  -- a sales note's (or other exit document's) header as it is printed and sent to SVE
  SELECT n.*, IFNULL(LEFT(t.descrip, 50), '') AS descrip, mo.descrip AS desmoneda, pd.Nombre AS Ndestino, po.Nombre AS Norigen,
    mb.descrip AS desbodega, mb.codubimall, mb.codubisecm, mb.codubimod
  FROM nota n
  LEFT JOIN tipodoc t ON t.doc = n.doc
  LEFT JOIN monedas mo ON mo.codigo = n.monorigen
  LEFT JOIN procedencias pd ON pd.sigla = n.destino
  LEFT JOIN procedencias po ON po.sigla = n.procedencia
  LEFT JOIN modulo mb ON mb.bodega = n.boddes
  WHERE n.numint = p_x_factura;
END //
DELIMITER ;
