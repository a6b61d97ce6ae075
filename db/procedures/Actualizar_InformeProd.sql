DELIMITER //
CREATE OR REPLACE PROCEDURE Actualizar_InformeProd(IN p_numint INT, IN p_dolar DECIMAL(10,2))
proc: BEGIN
  -- a visaed production report enters the inventory: its inputs leave their balances and each product it makes enters
  -- its warehouse as a zeta of its own (104-yy-visa-item), valued at the CIF and entry value of its inputs
  DECLARE v_vis INT;
  DECLARE v_fvis DATETIME;
  DECLARE v_bod INT;
  SELECT numvis, fechavis, idbodega INTO v_vis, v_fvis, v_bod FROM informeprod WHERE idinforme = p_numint;
  IF v_bod IS NULL THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Informe de produccion no existe';
  END IF;
  IF EXISTS (SELECT 1 FROM saldos WHERE nroint = p_numint AND tipdoc = 104) THEN
    LEAVE proc;
  END IF;
  SET @mov_tipo = 'PRODUCCION', @mov_folio = p_numint, @mov_doc = CONCAT('104-', p_numint), @mov_descrip = NULL;
  UPDATE saldos s JOIN (SELECT zeta, bodega, SUM(cantidad) AS cantidad FROM insumosinforme WHERE idinforme = p_numint
      GROUP BY zeta, bodega) i ON i.zeta = s.zeta AND i.bodega = s.bodega
  SET s.saldofis = s.saldofis - i.cantidad;
  INSERT INTO saldos (zeta, bodega, nroint, nrovis, fecha, fechavis, tipdoc, ano, item, numite, codigo, descrip, umed, uset,
    codara, npart, saldoini, saldodoc, saldofis, cifuni, costo, cifpesos, costopes, dolar, moneda)
  SELECT CONCAT('104-', DATE_FORMAT(v_fvis, '%y'), '-', LPAD(v_vis, 6, '0'), '-', LPAD(d.item, 3, '0')), v_bod, p_numint,
    v_vis, i.fecha, v_fvis, 104, YEAR(v_fvis), d.item, d.item, d.idproducto, d.descrip, IFNULL(u.sigla, ''),
    IFNULL(p.uporset, 0), IFNULL(p.codara, ''), IFNULL(p.npart, ''), d.cantidad, d.cantidad, d.cantidad,
    ROUND(IFNULL(x.acif, 0) / d.cantidad, 4), ROUND(IFNULL(x.acif, 0) / d.cantidad, 2),
    ROUND(IFNULL(x.acif, 0) / d.cantidad * IFNULL(p_dolar, 0), 0), ROUND(IFNULL(x.itotal, 0) / d.cantidad, 0),
    IFNULL(p_dolar, 0), i.idmoneda
  FROM detinformeprod d JOIN informeprod i ON i.idinforme = d.idinforme
  LEFT JOIN (SELECT item, SUM(ciftotal) AS acif, SUM(ingtot) AS itotal FROM insumosinforme WHERE idinforme = p_numint
             GROUP BY item) x ON x.item = d.item
  LEFT JOIN productos p ON p.codigo = d.idproducto
  LEFT JOIN unidades u ON u.codigo = p.umed
  WHERE d.idinforme = p_numint AND d.cantidad > 0;
  SET @mov_tipo = NULL, @mov_folio = NULL, @mov_doc = NULL;
  UPDATE informeprod SET dolar = IFNULL(p_dolar, dolar) WHERE idinforme = p_numint;
END //
DELIMITER ;
