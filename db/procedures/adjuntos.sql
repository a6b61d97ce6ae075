DELIMITER //
CREATE OR REPLACE PROCEDURE adjuntos(IN p_num INT, IN p_numint INT)
BEGIN
  -- attached documents of an entry declaration
  SELECT a.id, a.numint AS nroint, a.codigo, IFNULL(t.descrip, '') AS nombre, IFNULL(t.descrip, '') AS des, a.nrodoc, a.fecha,
    a.emisor, a.rut, a.dig, a.aduana, IFNULL(ad.descrip, '') AS nomadu, a.auto, a.descrip
  FROM zetaadj a LEFT JOIN tipos_adjuntos t ON t.codigo = a.codigo LEFT JOIN aduanas ad ON ad.codigo = a.aduana
  WHERE a.numint = IFNULL(p_num, p_numint) ORDER BY a.id;
END //
DELIMITER ;
