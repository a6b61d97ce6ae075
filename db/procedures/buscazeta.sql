DELIMITER //
CREATE OR REPLACE PROCEDURE buscazeta(IN p_xbusq INT)
BEGIN
  -- header of an entry declaration with the names of its codes (for its XML and its print); its
  -- approval state and numbers come from enviados once it was sent. The print's DataSet (DocuentoIngreso)
  -- holds the guarantee type's letter and the warehouse's number as bod
  SELECT z.numint, z.tipdoc, z.tipdoc AS tipodoc, z.doc, z.fecha, IFNULL(e.estado, z.estado) AS estado, z.origen, z.glosa,
    z.adicional, z.region_codigo, z.comuna, z.paisprocedencia, z.paisor, z.pueemb, z.rutusu, z.digver, z.rutr2, z.tipotram,
    z.codubirec, z.codubiman, z.codubigal, z.boddes, z.codmon, z.codvia, z.tipcla, z.tipcla AS clausula, z.valfob, z.valfle,
    z.valseg, z.valcifus, z.factor, z.ajuste, z.monto_operacion, z.trasext, z.traschile, z.codigo_almacenista,
    z.codigo_almacenista AS cod_almacenista, z.almacenista, z.ubic_zonaprimaria,
    IFNULL(z.numvis, IF(IFNULL(e.numerovis, '0') IN ('', '0'), NULL, e.numerovis)) AS numvis,
    CAST(IFNULL(z.numvis, IF(IFNULL(e.numerovis, '0') IN ('', '0'), NULL, e.numerovis)) AS CHAR) AS numerovis,
    IFNULL(z.fechavis, IF(IFNULL(e.numerovis, '0') IN ('', '0'), NULL, e.fechavis)) AS fechavis,
    IFNULL(z.numlegal, IFNULL(e.numlegal, '')) AS numlegal, IFNULL(z.codaduanero, NULLIF(e.doc, '')) AS codaduanero,
    IFNULL(z.numatencion, NULLIF(e.numeroat, 0)) AS numatencion, IFNULL(pv.descrip, '') AS proveedor,
    IFNULL(t.descrip, '') AS descrip, CAST(z.boddes AS CHAR) AS bod, m.codubimall, m.codubisecm,
    m.codubimod, m.ndeposito,
    m.fdeposito, CONCAT(z.codubirec, '-', z.codubiman, '-', z.codubigal) AS ubicacion, IFNULL(mo.descrip, '') AS moneda,
    IFNULL(pp.descrip, '') AS paisproce, IFNULL(po.descrip, '') AS paisorigen, IFNULL(v.descrip, '') AS trasporte,
    IFNULL(pr.Nombre, '') AS procedes, IFNULL(tr.descrip, '') AS Tramite, IFNULL(pu.descrip, '') AS Npuerto,
    IFNULL(r.Nombre, '') AS Nregion, LEFT(de.tipgar, 1) AS tipogaran, de.numgar AS numgaran, de.anogar, de.rutr1, de.digr1 AS digvr1
  FROM zeta z LEFT JOIN enviados e ON e.numint = z.numint AND e.tipodoc = z.tipdoc
    LEFT JOIN proveedores pv ON pv.codigo = z.rutr2 LEFT JOIN tipodoc t ON t.doc = z.doc
    LEFT JOIN modulo m ON m.bodega = z.boddes LEFT JOIN monedas mo ON mo.codigo = z.codmon
    LEFT JOIN pais pp ON pp.codigo = z.paisprocedencia LEFT JOIN pais po ON po.codigo = z.paisor
    LEFT JOIN via_transporte v ON v.codigo = z.codvia LEFT JOIN procedencias pr ON pr.sigla = z.origen
    LEFT JOIN tramites tr ON tr.codigo = z.tipotram LEFT JOIN puertos pu ON pu.codigo = z.pueemb
    LEFT JOIN regiones r ON r.idregion = z.region_codigo LEFT JOIN datos_emp de ON de.rut = z.rutusu
  WHERE z.numint = p_xbusq;
END //
DELIMITER ;
