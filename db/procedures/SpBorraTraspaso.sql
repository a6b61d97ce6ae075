DELIMITER //
CREATE OR REPLACE PROCEDURE SpBorraTraspaso(IN p_zeta VARCHAR(17))
BEGIN
  -- deletes a document entered by mistake (its number as frmborrarDoc takes it, 506-17-123456: all its items; or
  -- one zeta), while none of it has left or been committed
  DECLARE v_doc VARCHAR(17) DEFAULT TRIM(p_zeta);
  IF NOT EXISTS (SELECT 1 FROM saldos WHERE zeta = v_doc OR zeta LIKE CONCAT(v_doc, '-%')) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Zeta no existe';
  END IF;
  IF EXISTS (SELECT 1 FROM saldos WHERE (zeta = v_doc OR zeta LIKE CONCAT(v_doc, '-%')) AND (saldofis < saldoini OR saldodoc < saldoini)) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Zeta tiene movimientos, no es posible eliminar';
  END IF;
  SET @mov_tipo = 'ELIMINADO', @mov_doc = v_doc;
  DELETE FROM saldos WHERE zeta = v_doc OR zeta LIKE CONCAT(v_doc, '-%');
  DELETE FROM inventario_mod WHERE zeta = v_doc OR zeta LIKE CONCAT(v_doc, '-%');
  DELETE FROM tras_descriptor WHERE codigo = v_doc OR codigo LIKE CONCAT(v_doc, '-%');
  SET @mov_tipo = NULL, @mov_doc = NULL;
END //
DELIMITER ;
