DELIMITER //
CREATE OR REPLACE PROCEDURE Sp_CabCambios(IN p_numint INT)
BEGIN
  -- header of a change of location (301) or destruction/consumption (401) as printed: its destination, its visa and
  -- who signs it
  SELECT n.numint, n.destino AS Sigla, pd.Nombre, LEFT(IFNULL(e.numerovis, CAST(n.nrovis AS CHAR)), 10) AS numerovis,
    IFNULL(e.fechavis, n.fechavis) AS fechavis, IFNULL(e.doc, '') AS doc,
    LEFT(CONCAT(m.codubimall, '-', m.codubisecm, '-', m.codubimod), 13) AS ubidestino, LEFT(m.descrip, 50) AS descrip,
    n.tipdoc AS tipodoc, n.rutclie,
    IFNULL(NULLIF(e.rutfirma, 0), f.rutfirma) AS rutfirma, n.rutusuario, n.monorigen AS codigo, IFNULL(LEFT(mo.descrip, 50), '') AS desmoneda,
    n.Glosa, n.fecha, t.descrip AS documento
  FROM nota n
  LEFT JOIN enviados e ON e.numint = n.numint AND e.tipodoc = n.tipdoc
  LEFT JOIN procedencias pd ON pd.sigla = n.destino
  LEFT JOIN modulo m ON m.bodega = n.boddes
  LEFT JOIN firmas f ON f.idfirma = n.idfirma
  LEFT JOIN monedas mo ON mo.codigo = n.monorigen
  LEFT JOIN tipodoc t ON t.doc = n.doc
  WHERE n.numint = p_numint AND n.tipdoc NOT IN (201, 203);
END //
DELIMITER ;
