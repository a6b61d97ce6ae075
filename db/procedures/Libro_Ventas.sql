DELIMITER //
CREATE OR REPLACE PROCEDURE Libro_Ventas(IN p_d DATETIME, IN p_h DATETIME)
BEGIN
  -- sales book: every invoice of a date range with its totals and taxes; an annulled one shows as void with no amounts
  SELECT f.tipdoc, IFNULL(t.descrip, '') AS documento, f.numdoc, f.rutadq, f.digveradq,
    IF(f.estado = 'ANULADA', 'NULA', f.nombre) AS nombre, f.fechadoc, f.dolar,
    IF(f.estado = 'ANULADA', 0, f.totcif) AS totalcif, IF(f.estado = 'ANULADA', 0, f.totvta) AS totalvta,
    IF(f.estado = 'ANULADA', 0, f.ley18211 + f.valiva + f.valotrimpt) AS totimp
  FROM factura f LEFT JOIN tipodoc t ON t.doc = f.tipdoc
  WHERE DATE(f.fechadoc) BETWEEN DATE(p_d) AND DATE(p_h)
  ORDER BY f.fechadoc, f.numdoc;
END //
DELIMITER ;
