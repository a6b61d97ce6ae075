DELIMITER //
CREATE OR REPLACE PROCEDURE SPIngresoRegistroSalidas(IN p_registro INT, IN p_factura INT, IN p_bodega INT,
  IN p_tipobultos INT, IN p_cantidad INT, IN p_peso DECIMAL(12,2), OUT p_id INT, OUT p_msg VARCHAR(200))
proc: BEGIN
  -- a group of packages leaving a warehouse for the exit registration of a visaed document: a new group when
  -- p_registro is 0, else that group's packages are changed
  DECLARE v_tipo INT;
  SET p_id = 0;
  SELECT tipodoc INTO v_tipo FROM enviados
  WHERE numint = p_factura AND estado IN ('VISADO', 'TERMINADO', 'ACEPTADO') AND salida = 'No'
  ORDER BY fechavis DESC LIMIT 1;
  IF v_tipo IS NULL THEN
    SET p_msg = CONCAT('Documento N° ', IFNULL(p_factura, 0), ' no esta visado o su salida ya fue registrada');
    LEAVE proc;
  END IF;
  IF IFNULL(p_cantidad, 0) <= 0 OR IFNULL(p_peso, 0) <= 0 THEN
    SET p_msg = 'Debe indicar cantidad y peso de bultos';
    LEAVE proc;
  END IF;
  IF IFNULL(p_registro, 0) = 0 THEN
    INSERT INTO registrosalida (numdoc, tipodoc, bodega, idbulto, cantidad, peso)
    VALUES (p_factura, v_tipo, p_bodega, IFNULL(p_tipobultos, 0), p_cantidad, p_peso);
    SET p_id = LAST_INSERT_ID();
    SET p_msg = CONCAT('Registro N° ', p_id, ' creado');
  ELSE
    UPDATE registrosalida SET bodega = p_bodega, idbulto = IFNULL(p_tipobultos, idbulto), cantidad = p_cantidad,
      peso = p_peso WHERE idsalida = p_registro AND numdoc = p_factura;
    IF ROW_COUNT() = 0 AND NOT EXISTS (SELECT 1 FROM registrosalida WHERE idsalida = p_registro AND numdoc = p_factura) THEN
      SET p_msg = CONCAT('Registro N° ', p_registro, ' no existe');
      LEAVE proc;
    END IF;
    SET p_id = p_registro;
    SET p_msg = CONCAT('Registro N° ', p_id, ' actualizado');
  END IF;
END //
DELIMITER ;
