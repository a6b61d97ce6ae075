DELIMITER //
CREATE OR REPLACE PROCEDURE SpFactura(IN p_xbus INT)
BEGIN
  SELECT numite, codigo, descrip, zeta, cifuni, umed, uset, cantidad, vtauni, vtatot, cliitem, valfob, valfle, valseg,
    bodega, iso, numdoc, numint
  FROM detfactura WHERE numdoc = p_xbus ORDER BY numite;
END //
DELIMITER ;
