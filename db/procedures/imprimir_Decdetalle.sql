DELIMITER //
CREATE OR REPLACE PROCEDURE imprimir_Decdetalle(IN p_x_factura INT)
BEGIN
  -- a sales note's lines as they are printed, sent to SVE and entered into the destination module: the entry each
  -- comes out of, the units it is counted in (cumed) and kept in at the module (medmod), its origin location
  SELECT d.numint, n.fecha, n.doc, d.numite, d.cliitem, d.cantidad, d.codigo, d.npart, d.tipdocing, d.anodocing,
    d.numdocing, d.itedocing, d.umed, IFNULL(NULLIF(d.cumed, 0), u.codigo) AS cumed,
    IFNULL(NULLIF(d.medmod, 0), p.umed) AS medmod, d.uset, d.descrip, d.cifuni, d.costo, d.vtauni, d.vtatot, d.mercon,
    d.valfob, d.valfle, d.valseg, d.zeta, d.vehiculo, d.iso, d.fac, d.consumo, d.bodega, d.salida,
    IFNULL(NULLIF(d.codara, ''), p.codara) AS codara,
    IFNULL(NULLIF(d.gal, ''), LEFT(m.codubimod, 5)) AS gal, IFNULL(NULLIF(d.manz, ''), LEFT(m.codubisecm, 2)) AS manz,
    IFNULL(NULLIF(d.ubic, ''), LEFT(m.codubimall, 7)) AS ubic, d.fechavis, d.nrovis, d.ano, d.item, d.moneda,
    IF(d.boddes = 0, n.boddes, d.boddes) AS boddes, d.descripcion, IFNULL(NULLIF(d.desmar, ''), IFNULL(LEFT(ma.descrip, 50), '')) AS desmar,
    IFNULL(NULLIF(d.codmod, ''), p.codmod) AS codmod
  FROM detnota d
  JOIN nota n ON n.numint = d.numint
  LEFT JOIN unidades u ON u.sigla = d.umed
  LEFT JOIN productos p ON p.codigo = d.codigo
  LEFT JOIN marcas ma ON ma.codigo = p.codmar
  LEFT JOIN modulo m ON m.bodega = d.bodega
  WHERE d.numint = p_x_factura
  ORDER BY d.numite;
END //
DELIMITER ;
