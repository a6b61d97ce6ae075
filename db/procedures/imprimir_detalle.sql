DELIMITER //
CREATE OR REPLACE PROCEDURE imprimir_detalle(IN p_x_factura INT)
BEGIN
  -- an invoice's lines as they are printed and sent to SVE: the entry each comes out of, its location, unit codes
  -- and tax
  SELECT d.numdoc, d.numint, f.fecha, f.fechadoc, f.tipdoc, d.nrovis AS numvis, d.fechavis, d.numite, d.cliitem,
    d.cantidad, d.codigo, d.npart, d.tipdocing, d.anodocing, d.numdocing, d.itedocing, d.umed, d.uset, d.descrip,
    d.cifuni, ROUND(d.cifuni * d.cantidad, 2) AS ciftotal, ROUND(d.cifuni * d.cantidad, 2) AS ciftot, d.vtauni,
    d.vtatot, d.costo, d.mercon, d.valfob, d.valfle, d.valseg, d.zeta, d.ano, d.item, d.bodega,
    IFNULL(NULLIF(d.cumed, 0), u.codigo) AS codumed, IFNULL(NULLIF(d.cumed, 0), u.codigo) AS umedcod, d.vehiculo,
    d.consumo, d.iso, d.imp, ROUND(d.imp * f.dolar, 0) AS impuestopes,
    IFNULL(NULLIF(d.codara, ''), IFNULL(NULLIF(s.codara, ''), pr.codara)) AS codara, LEFT(CONCAT(m.codubimall, '-', m.codubisecm, '-', m.codubimod), 16) AS ubicacion,
    LEFT(m.descrip, 50) AS ubicdirec, IFNULL(NULLIF(d.ubic, ''), LEFT(m.codubimall, 7)) AS ubic,
    IFNULL(NULLIF(d.manz, ''), LEFT(m.codubisecm, 2)) AS manz, IFNULL(NULLIF(d.gal, ''), LEFT(m.codubimod, 5)) AS gal,
    IFNULL(LEFT(mo.descrip, 60), '') AS moneda, f.impuesto AS tipo,
    IFNULL(d.pais_proc, CAST(NULLIF(z.paisor, 0) AS CHAR)) AS pais_proc_codigo,
    IFNULL(d.pais_proc, CAST(NULLIF(z.paisor, 0) AS CHAR)) AS pais_proc, d.tipoproducto AS TipoProducto,
    IFNULL(d.numerolegal, s.numlegal) AS numerolegal, ROUND(d.cifuni * d.cantidad * f.dolar, 0) AS cifpesos
  FROM detfactura d
  JOIN factura f ON f.numdoc = d.numdoc
  LEFT JOIN unidades u ON u.sigla = d.umed
  LEFT JOIN modulo m ON m.bodega = d.bodega
  LEFT JOIN monedas mo ON mo.codigo = d.moneda
  LEFT JOIN saldos s ON s.zeta = d.zeta AND s.bodega = d.bodega
  LEFT JOIN zeta z ON z.numint = s.nroint
  LEFT JOIN productos pr ON pr.codigo = d.codigo
  WHERE d.numdoc = p_x_factura
  ORDER BY d.numite;
END //
DELIMITER ;
