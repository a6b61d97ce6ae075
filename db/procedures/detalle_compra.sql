DELIMITER //
CREATE OR REPLACE PROCEDURE detalle_compra(IN p_num INT, IN p_ano INT)
BEGIN
  -- the items an entry (by visa number and year) brought into its warehouse, with their CIF and entry cost
  SELECT s.item, s.nrovis, s.saldoini, s.cifuni, ROUND(s.saldoini * s.cifuni, 2) AS ciftotal, s.costo AS Ing_uni,
    ROUND(s.saldoini * s.costo, 2) AS Ing_total, s.zeta, s.codigo, s.descrip, s.fechavis
  FROM saldos s JOIN zeta z ON z.numint = s.nroint AND z.tipdoc = s.tipdoc AND z.boddes = s.bodega
  WHERE z.numvis = p_num AND YEAR(z.fechavis) = p_ano
  ORDER BY s.item;
END //
DELIMITER ;
