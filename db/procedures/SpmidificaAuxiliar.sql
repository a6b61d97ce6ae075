DELIMITER //
CREATE OR REPLACE PROCEDURE SpmidificaAuxiliar(IN p_numint INT, IN p_item INT, IN p_vtauni DECIMAL(15,4), IN p_des VARCHAR(200))
BEGIN
  -- new unit price and description of a line of a sales note that is still pending
  UPDATE detnota d JOIN nota n ON n.numint = d.numint
  SET d.vtauni = IFNULL(p_vtauni, d.vtauni), d.vtatot = ROUND(d.cantidad * IFNULL(p_vtauni, d.vtauni), 2),
      d.descrip = IFNULL(p_des, d.descrip)
  WHERE d.numint = p_numint AND d.numite = p_item AND n.estado = 'PENDIENTE';
END //
DELIMITER ;
