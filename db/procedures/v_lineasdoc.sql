CREATE OR REPLACE VIEW v_lineasdoc AS
  -- the lines of every exit document by its SVE type and number: an invoice's (201, 203) or a note's (301, 401, 402)
  SELECT f.doc AS tipodoc, d.numdoc, d.numite, d.codigo, d.descrip, d.cantidad, d.zeta, d.bodega, d.cifuni, d.costo
  FROM detfactura d JOIN factura f ON f.numdoc = d.numdoc
  UNION ALL
  SELECT n.tipdoc, d.numint, d.numite, d.codigo, d.descrip, d.cantidad, d.zeta, d.bodega, d.cifuni, d.costo
  FROM detnota d JOIN nota n ON n.numint = d.numint
  WHERE n.tipdoc NOT IN (201, 203);
