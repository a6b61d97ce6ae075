DELIMITER //
CREATE OR REPLACE PROCEDURE ingreso_zeta_saldos(IN p_xNroint INT, IN p_xNrovis INT, IN p_xFecha DATETIME, IN p_xFechavis DATETIME, IN p_xTipdoc INT, IN p_xAno INT, IN p_xItem INT, IN p_xSaldoini DECIMAL(18,2), IN p_xSaldodoc DECIMAL(18,2), IN p_xSaldofis DECIMAL(18,2), IN p_xCifuni DECIMAL(18,4), IN p_xCosto DECIMAL(18,2), IN p_xCifpesos DECIMAL(18,0), IN p_xCostopes DECIMAL(18,0), IN p_xCodigo VARCHAR(16), IN p_xUmed VARCHAR(10), IN p_xDescrip VARCHAR(200), IN p_xBodega INT, IN p_xUset DECIMAL(9,3), IN p_xCodara VARCHAR(8), IN p_xdolar DECIMAL(18,2), IN p_xzeta VARCHAR(17), IN p_xmoneda INT, IN p_prove INT, IN p_doc INT, IN p_precio DECIMAL(18,2), IN p_paisproc INT, IN p_Totbultos INT, IN p_CantBultos INT, IN p_PesoBultos DECIMAL(18,2), IN p_numlegal VARCHAR(30))
BEGIN
  -- enters a visaed zeta item into the balances of its warehouse; a zeta is entered only once
  IF EXISTS (SELECT 1 FROM saldos WHERE zeta = TRIM(p_xzeta) AND bodega = p_xBodega) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Documento ya ha sido ingresado a Inventario';
  END IF;
  SET @mov_tipo = 'INGRESO', @mov_folio = p_xNroint, @mov_doc = CAST(p_xTipdoc AS CHAR), @mov_descrip = NULL;
  INSERT INTO saldos (zeta, bodega, nroint, nrovis, fecha, fechavis, tipdoc, ano, item, numite, codigo, descrip, umed, uset,
    codara, saldoini, saldodoc, saldofis, cifuni, costo, cifpesos, costopes, precio, dolar, moneda, prove, doc, paisproc,
    totbultos, cantbultos, pesobultos, numlegal)
  VALUES (TRIM(p_xzeta), p_xBodega, IFNULL(p_xNroint, 0), IFNULL(p_xNrovis, 0), p_xFecha, p_xFechavis, IFNULL(p_xTipdoc, 0),
    IFNULL(p_xAno, YEAR(p_xFechavis)), IFNULL(p_xItem, 0), IFNULL(p_xItem, 0), TRIM(p_xCodigo), IFNULL(TRIM(p_xDescrip), ''),
    IFNULL(TRIM(p_xUmed), ''), IFNULL(p_xUset, 0), TRIM(IFNULL(p_xCodara, '')), IFNULL(p_xSaldoini, 0), IFNULL(p_xSaldodoc, 0),
    IFNULL(p_xSaldofis, 0), IFNULL(p_xCifuni, 0), IFNULL(p_xCosto, 0), IFNULL(p_xCifpesos, 0), IFNULL(p_xCostopes, 0),
    IFNULL(p_precio, 0), IFNULL(p_xdolar, 0), IFNULL(p_xmoneda, 13), IFNULL(p_prove, 0), IFNULL(p_doc, 0), IFNULL(p_paisproc, 0),
    IFNULL(p_Totbultos, 0), IFNULL(p_CantBultos, 0), IFNULL(p_PesoBultos, 0), p_numlegal);
  SET @mov_tipo = NULL, @mov_folio = NULL, @mov_doc = NULL;
END //
DELIMITER ;
