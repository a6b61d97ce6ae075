DELIMITER //
CREATE OR REPLACE PROCEDURE SpIngresoDetalleSalidas(IN p_registro INT, IN p_bodega INT, IN p_item INT, IN p_factura INT,
  IN p_codigo INT, IN p_numvis INT, IN p_tipodoc INT, IN p_fechavis INT, OUT p_msg VARCHAR(200))
proc: BEGIN
  -- puts an item of the document in a group of its exit registration
  IF NOT EXISTS (SELECT 1 FROM registrosalida WHERE idsalida = p_registro AND numdoc = p_factura) THEN
    SET p_msg = CONCAT('Registro N° ', IFNULL(p_registro, 0), ' no existe');
    LEAVE proc;
  END IF;
  IF EXISTS (SELECT 1 FROM detregistrosalida WHERE numdoc = p_factura AND tipodoc = p_tipodoc AND numite = p_item) THEN
    SET p_msg = CONCAT('Item ', p_item, ' ya esta registrado');
    LEAVE proc;
  END IF;
  INSERT INTO detregistrosalida (idsalida, numdoc, tipodoc, bodega, numite, codigo, numvis, fechavis)
  VALUES (p_registro, p_factura, p_tipodoc, p_bodega, p_item, IFNULL(p_codigo, p_tipodoc), IFNULL(p_numvis, 0),
    IFNULL(p_fechavis, 0));
  SET p_msg = CONCAT('Item ', p_item, ' registrado');
END //
DELIMITER ;
