DELIMITER //
CREATE OR REPLACE PROCEDURE codigo_saldos(IN p_bod VARCHAR(16), IN p_xbodega INT)
BEGIN
  -- the zetas of a product that have stock in a warehouse, oldest first
  SELECT zeta, cifuni, costo, saldoini AS Saldoini, saldodoc AS Saldodoc, saldofis AS Saldofis,
    ROUND(saldofis * cifuni, 2) AS totcif, ROUND(saldofis * costo, 2) AS totcos, nrovis, tipdoc, codigo, bodega, fechavis
  FROM saldos WHERE codigo = TRIM(p_bod) AND bodega = p_xbodega AND saldofis > 0 ORDER BY fechavis, zeta;
END //
DELIMITER ;
