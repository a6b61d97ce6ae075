DELIMITER //
CREATE OR REPLACE PROCEDURE SpListaValores(IN p_valor CHAR(2))
BEGIN
  SELECT codigo, nombre FROM lista_valores WHERE lista = p_valor ORDER BY nombre;
END //
DELIMITER ;
