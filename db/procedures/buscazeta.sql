DELIMITER //
CREATE OR REPLACE PROCEDURE buscazeta(IN p_xbusq INT)
BEGIN
  -- header of an entry declaration; its approval state and numbers come from enviados once sent
  SELECT z.numint, z.tipdoc, z.doc, z.fecha, IFNULL(e.estado, z.estado) AS estado, z.origen, z.glosa, z.adicional,
    z.region_codigo, z.comuna, z.paisprocedencia, z.paisor, z.pueemb, z.rutusu, z.digver, z.rutr2, z.tipotram, z.codubirec,
    z.codubiman, z.codubigal, z.boddes, z.codmon, z.codvia, z.tipcla, z.tipcla AS clausula, z.valfob, z.valfle, z.valseg,
    z.valcifus, z.factor, z.ajuste, z.monto_operacion, z.trasext, z.traschile, z.codigo_almacenista,
    z.codigo_almacenista AS cod_almacenista, z.almacenista, z.ubic_zonaprimaria,
    IFNULL(z.numvis, IF(IFNULL(e.numerovis, '0') IN ('', '0'), NULL, e.numerovis)) AS numvis,
    IFNULL(z.fechavis, IF(IFNULL(e.numerovis, '0') IN ('', '0'), NULL, e.fechavis)) AS fechavis,
    IFNULL(z.numlegal, NULLIF(e.numlegal, '')) AS numlegal, IFNULL(z.codaduanero, NULLIF(e.doc, '')) AS codaduanero,
    IFNULL(z.numatencion, NULLIF(e.numeroat, 0)) AS numatencion, IFNULL(p.descrip, '') AS proveedor
  FROM zeta z LEFT JOIN enviados e ON e.numint = z.numint AND e.tipodoc = z.tipdoc
    LEFT JOIN proveedores p ON p.codigo = z.rutr2
  WHERE z.numint = p_xbusq;
END //
DELIMITER ;
