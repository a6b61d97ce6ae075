DELIMITER //
CREATE OR REPLACE PROCEDURE busca_nota(IN p_xbusq INT)
BEGIN
  -- a sales note's header, unless annulled
  SELECT n.*, t.descrip FROM nota n LEFT JOIN tipodoc t ON t.doc = n.doc
  WHERE n.numint = p_xbusq AND n.estado <> 'ANULADA';
END //
DELIMITER ;
