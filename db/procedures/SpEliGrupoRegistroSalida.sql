DELIMITER //
CREATE OR REPLACE PROCEDURE SpEliGrupoRegistroSalida(IN p_mnum INT, IN p_tipodoc INT, OUT p_msg VARCHAR(200))
proc: BEGIN
  -- deletes the package groups of a document's exit registration while it has not been sent
  IF EXISTS (SELECT 1 FROM enviados WHERE numint = p_mnum AND (p_tipodoc IS NULL OR tipodoc = p_tipodoc) AND salida = 'Si') THEN
    SET p_msg = CONCAT('Salida del documento N° ', p_mnum, ' ya fue registrada');
    LEAVE proc;
  END IF;
  DELETE FROM detregistrosalida WHERE numdoc = p_mnum AND (p_tipodoc IS NULL OR tipodoc = p_tipodoc);
  DELETE FROM registrosalida WHERE numdoc = p_mnum AND (p_tipodoc IS NULL OR tipodoc = p_tipodoc);
  SET p_msg = CONCAT(ROW_COUNT(), ' grupo(s) eliminado(s) del documento N° ', p_mnum);
END //
DELIMITER ;
