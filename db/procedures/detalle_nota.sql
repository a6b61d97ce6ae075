DELIMITER //
CREATE OR REPLACE PROCEDURE detalle_nota(IN p_xbus INT)
BEGIN
  SELECT numite, codigo, descrip, zeta, cifuni, umed, uset, cantidad, vtauni, vtatot, cliitem, valfob, valfle, valseg,
    bodega, iso, numint
  FROM detnota WHERE numint = p_xbus ORDER BY numite;
END //
DELIMITER ;
