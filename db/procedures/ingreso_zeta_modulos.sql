DELIMITER //
CREATE OR REPLACE PROCEDURE ingreso_zeta_modulos(IN p_xNroint INT, IN p_xNrovis INT, IN p_xFecha DATETIME, IN p_xFechavis DATETIME, IN p_xTipdoc INT, IN p_xAno INT, IN p_xItem INT, IN p_xSaldoini DECIMAL(18,2), IN p_xSaldodoc DECIMAL(18,2), IN p_xSaldofis DECIMAL(18,2), IN p_xCifuni DECIMAL(18,4), IN p_xCosto DECIMAL(18,2), IN p_xCifpesos DECIMAL(18,0), IN p_xCostopes DECIMAL(18,0), IN p_xCodigo VARCHAR(16), IN p_xUmed VARCHAR(10), IN p_xDescrip VARCHAR(200), IN p_xBodega INT, IN p_xUset DECIMAL(9,3), IN p_xCodara VARCHAR(8), IN p_xdolar DECIMAL(18,2), IN p_xzeta VARCHAR(17), IN p_xmoneda INT, IN p_numite INT, IN p_npart VARCHAR(16))
BEGIN
  -- adds the quantity of a zeta item that an approved exit document (p_xNroint) moved into a
  -- warehouse or sales module; a zeta that is there already grows by that quantity, once for each exit document
  IF EXISTS (SELECT 1 FROM movimientos WHERE tipo = 'TRASPASO' AND folio = p_xNroint AND zeta = TRIM(p_xzeta) AND bodega = p_xBodega) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Salida ya fue ingresada al modulo';
  END IF;
  SET @mov_tipo = 'TRASPASO', @mov_folio = p_xNroint, @mov_doc = TRIM(p_xzeta), @mov_descrip = NULL;
  INSERT INTO saldos (zeta, bodega, nroint, nrovis, fecha, fechavis, tipdoc, ano, item, numite, npart, codigo, descrip, umed,
    uset, codara, saldoini, saldodoc, saldofis, cifuni, costo, cifpesos, costopes, dolar, moneda)
  VALUES (TRIM(p_xzeta), p_xBodega, IFNULL(p_xNroint, 0), IFNULL(p_xNrovis, 0), p_xFecha, p_xFechavis, IFNULL(p_xTipdoc, 0),
    IFNULL(p_xAno, 0), IFNULL(p_xItem, 0), IFNULL(p_numite, 0), IFNULL(TRIM(p_npart), ''), TRIM(p_xCodigo),
    IFNULL(TRIM(p_xDescrip), ''), IFNULL(TRIM(p_xUmed), ''), IFNULL(p_xUset, 0), TRIM(IFNULL(p_xCodara, '')),
    IFNULL(p_xSaldoini, 0), IFNULL(p_xSaldodoc, 0), IFNULL(p_xSaldofis, 0), IFNULL(p_xCifuni, 0), IFNULL(p_xCosto, 0),
    IFNULL(p_xCifpesos, 0), IFNULL(p_xCostopes, 0), IFNULL(p_xdolar, 0), IFNULL(p_xmoneda, 13))
  ON DUPLICATE KEY UPDATE saldoini = saldoini + VALUES(saldoini), saldodoc = saldodoc + VALUES(saldodoc),
    saldofis = saldofis + VALUES(saldofis), cifuni = VALUES(cifuni), costo = VALUES(costo), cifpesos = VALUES(cifpesos),
    costopes = VALUES(costopes), dolar = VALUES(dolar), nroint = VALUES(nroint);
  SET @mov_tipo = NULL, @mov_folio = NULL, @mov_doc = NULL;
END //
DELIMITER ;
