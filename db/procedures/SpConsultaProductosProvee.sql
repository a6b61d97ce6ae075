DELIMITER //
CREATE OR REPLACE PROCEDURE SpConsultaProductosProvee(IN p_codproveedor INT, IN p_sinsaldos INT)
BEGIN
  -- a supplier's products in stock by zeta; with p_sinsaldos = 1 also those already sold out
  SELECT s.codigo, IFNULL(p.descrip, s.descrip) AS descripcion, s.nrovis AS nvisacion,
    COALESCE(s.fechavis, s.fecha, TIMESTAMP '1900-01-01 00:00:00') AS fechavis, s.zeta, s.saldoini, s.saldofis AS saldosfis, s.cifuni AS cif, s.costo
  FROM saldos s LEFT JOIN productos p ON p.codigo = s.codigo
  WHERE (s.prove = p_codproveedor OR p.codprov = p_codproveedor) AND (IFNULL(p_sinsaldos, 0) = 1 OR s.saldofis > 0)
  ORDER BY s.codigo, s.fechavis;
END //
DELIMITER ;
