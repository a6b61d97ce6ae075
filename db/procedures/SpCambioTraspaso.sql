DELIMITER //
CREATE OR REPLACE PROCEDURE SpCambioTraspaso(IN p_tipo VARCHAR(3), IN p_zeta VARCHAR(17))
BEGIN
  -- changes the document type (103 or 506) of a document entered by transfer (its number as frmCambiarZeta takes
  -- it, 506-17-123456: all its items; or one zeta): their codes start with it
  DECLARE v_doc VARCHAR(17) DEFAULT TRIM(p_zeta);
  IF TRIM(p_tipo) NOT REGEXP '^[0-9]{3}$' THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Tipo de traspaso no valido';
  END IF;
  IF NOT EXISTS (SELECT 1 FROM saldos WHERE zeta = v_doc OR zeta LIKE CONCAT(v_doc, '-%')) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Zeta no existe';
  END IF;
  SET @mov_tipo = 'CAMBIO TIPO', @mov_doc = CONCAT(TRIM(p_tipo), SUBSTRING(v_doc, 4));
  UPDATE saldos SET zeta = CONCAT(TRIM(p_tipo), SUBSTRING(zeta, 4)), tipdoc = CAST(TRIM(p_tipo) AS INT)
  WHERE zeta = v_doc OR zeta LIKE CONCAT(v_doc, '-%');
  UPDATE inventario_mod SET zeta = CONCAT(TRIM(p_tipo), SUBSTRING(zeta, 4)) WHERE zeta = v_doc OR zeta LIKE CONCAT(v_doc, '-%');
  UPDATE tras_descriptor SET codigo = CONCAT(TRIM(p_tipo), SUBSTRING(codigo, 4)) WHERE codigo = v_doc OR codigo LIKE CONCAT(v_doc, '-%');
  SET @mov_tipo = NULL, @mov_doc = NULL;
END //
DELIMITER ;
