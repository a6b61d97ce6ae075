DELIMITER //
CREATE OR REPLACE PROCEDURE buscar_zeta(IN p_xzeta VARCHAR(17), IN p_bodega INT)
BEGIN
  SELECT zeta, bodega, codigo, descrip, umed, saldofis, saldodoc, cifuni, cifpesos, costo, codara, fechavis
  FROM saldos WHERE zeta = TRIM(p_xzeta) AND (p_bodega IS NULL OR bodega = p_bodega) ORDER BY bodega;
END //
DELIMITER ;
