DELIMITER //
CREATE OR REPLACE PROCEDURE modifica_modulo(IN p_xCodubimod VARCHAR(10), IN p_xCodubisecmod VARCHAR(10), IN p_xCodubimall VARCHAR(4), IN p_xBodega INT, IN p_xDescrip VARCHAR(200), IN p_ndeposito INT, IN p_fdeposito DATETIME, IN p_xTipo INT, IN p_xCodigo VARCHAR(10), IN p_xsubd VARCHAR(10))
BEGIN
  UPDATE modulo SET descrip = IFNULL(p_xDescrip, descrip), codubimall = IFNULL(p_xCodubimall, codubimall),
    codubisecm = IFNULL(p_xCodubisecmod, codubisecm), codubimod = IFNULL(p_xCodubimod, codubimod), tipo = IFNULL(p_xTipo, tipo),
    codigo = IFNULL(p_xCodigo, codigo), subd = IFNULL(p_xsubd, subd), ndeposito = IFNULL(p_ndeposito, ndeposito),
    fdeposito = IFNULL(p_fdeposito, fdeposito)
  WHERE bodega = p_xBodega;
  IF ROW_COUNT() = 0 AND NOT EXISTS (SELECT 1 FROM modulo WHERE bodega = p_xBodega) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'N° Bodega no existe';
  END IF;
END //
DELIMITER ;
