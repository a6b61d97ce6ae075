DELIMITER //
CREATE OR REPLACE PROCEDURE libro_compra(IN p_d DATETIME, IN p_h DATETIME)
BEGIN
  -- purchase book: every entry (zeta) visaed in a date range, valued from the balances it entered its warehouse with
  SELECT IFNULL(t.descrip, '') AS descrip, z.fechavis, IFNULL(p.descrip, '') AS nompro, z.numvis AS nrovis, s.ciftotal,
    z.monto_operacion AS compra_tot, s.dolar, s.Ing_total, s.ciftopesos, s.compra_pesos, z.tipdoc, z.doc, z.codmon AS moneda
  FROM zeta z
  JOIN (SELECT nroint, tipdoc, bodega, SUM(ROUND(saldoini * cifuni, 2)) AS ciftotal, MAX(dolar) AS dolar,
          SUM(ROUND(saldoini * costo, 2)) AS Ing_total, SUM(ROUND(saldoini * cifpesos, 0)) AS ciftopesos,
          SUM(ROUND(saldoini * costopes, 0)) AS compra_pesos, MAX(prove) AS prove
        FROM saldos GROUP BY nroint, tipdoc, bodega) s ON s.nroint = z.numint AND s.tipdoc = z.tipdoc AND s.bodega = z.boddes
  LEFT JOIN tipodoc t ON t.doc = z.doc
  LEFT JOIN proveedores p ON p.codigo = s.prove
  WHERE DATE(z.fechavis) BETWEEN DATE(p_d) AND DATE(p_h)
  ORDER BY z.fechavis, z.numvis;
END //
DELIMITER ;
