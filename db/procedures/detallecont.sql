DELIMITER //
CREATE OR REPLACE PROCEDURE detallecont(IN p_numint INT)
BEGIN
  SELECT c.idcont, c.numint, c.idcontenedor, IFNULL(t.numbre, '') AS numbre, c.nrocont, c.sellocont
  FROM zetacont c LEFT JOIN contenedores t ON t.idcontenedor = c.idcontenedor WHERE c.numint = p_numint ORDER BY c.idcont;
END //
DELIMITER ;
