DELIMITER //
CREATE OR REPLACE PROCEDURE Ingreso_modulos(IN p_xCodubimod VARCHAR(10), IN p_xCodubisecmod VARCHAR(10), IN p_xCodubimall VARCHAR(4), IN p_xBodega INT, IN p_xDescrip VARCHAR(200), IN p_ndeposito INT, IN p_fdeposito DATETIME, IN p_xTipo INT, IN p_xCodigo VARCHAR(10), IN p_xsubd VARCHAR(10))
BEGIN
  IF EXISTS (SELECT 1 FROM modulo WHERE bodega = p_xBodega) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'N° Bodega ya esta Registrada';
  END IF;
  INSERT INTO modulo (bodega, descrip, codubimall, codubisecm, codubimod, tipo, codigo, subd, ndeposito, fdeposito)
  VALUES (p_xBodega, IFNULL(p_xDescrip, ''), IFNULL(p_xCodubimall, ''), IFNULL(p_xCodubisecmod, ''), IFNULL(p_xCodubimod, ''),
    IFNULL(p_xTipo, 1), IFNULL(p_xCodigo, ''), IFNULL(p_xsubd, ''), IFNULL(p_ndeposito, 0), p_fdeposito);
END //
DELIMITER ;
