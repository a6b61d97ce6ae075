DELIMITER //
CREATE OR REPLACE PROCEDURE doc_estado(IN p_num INT, IN p_tipo INT, IN p_estado VARCHAR(30))
BEGIN
  -- puts a document sent to approval in state p_estado, by its SVE type: an invoice (and its note once visaed), a
  -- note, a zeta, a production report or a sales declaration; only an exit invoice (201) waits for signature as
  -- POR FIRMAR, the others keep their state until they are sent
  IF p_estado <> 'POR FIRMAR' OR p_tipo = 201 THEN
    IF p_tipo IN (201, 203) THEN
      UPDATE factura SET estado = p_estado WHERE numdoc = p_num;
      UPDATE nota SET estado = IF(p_estado IN ('VISADO', 'TERMINADO', 'ACEPTADO'), 'FACTURADA', 'EN FACTURACION')
      WHERE numdoc = p_num AND estado <> 'ANULADA';
    ELSEIF p_tipo = 101 THEN
      UPDATE zeta SET estado = LEFT(p_estado, 20) WHERE numint = p_num;
    ELSEIF p_tipo = 104 THEN
      UPDATE informeprod SET estado = p_estado WHERE idinforme = p_num;
    ELSEIF p_tipo = 202 THEN
      UPDATE cab_detalle_vta SET Estado = p_estado WHERE numero_interno = p_num;
    ELSE
      UPDATE nota SET estado = p_estado WHERE numint = p_num AND tipdoc = p_tipo;
    END IF;
  END IF;
END //
DELIMITER ;
