DELIMITER //
CREATE OR REPLACE PROCEDURE SpCantidadBultos(IN p_num INT, IN p_tipodoc INT)
BEGIN
  -- packages of a document by package type: of an entry declaration (101) or of a note
  SELECT idbultos, SUM(cantidad) AS cantidad, SUM(peso) AS peso FROM (
    SELECT idbultos, cantidad, peso FROM zetabultos WHERE p_tipodoc = 101 AND numint = p_num
    UNION ALL
    SELECT idbultos, cantidad, peso FROM notabultos WHERE p_tipodoc <> 101 AND numint = p_num AND tipodoc = p_tipodoc
  ) b GROUP BY idbultos ORDER BY idbultos;
END //
DELIMITER ;
