DELIMITER //
CREATE OR REPLACE PROCEDURE ing_vendedor(IN p_xcodigo INT, IN p_descrip VARCHAR(50), IN p_comision DECIMAL(10,2), IN p_nivel INT, IN p_clave VARCHAR(20), IN p_userSve VARCHAR(50), IN p_PassSve VARCHAR(50))
BEGIN
  -- code 0 adds a user with the next code; another code updates that user
  DECLARE v_cod INT DEFAULT IFNULL(p_xcodigo, 0);
  IF v_cod = 0 THEN
    SELECT IFNULL(MAX(codigo), 0) + 1 INTO v_cod FROM vendedor;
  END IF;
  INSERT INTO vendedor (codigo, descrip, comision, nivel, clave, usuario, pass)
  VALUES (v_cod, p_descrip, IFNULL(p_comision, 0), IFNULL(p_nivel, 0), p_clave, IFNULL(p_userSve, ''), IFNULL(p_PassSve, ''))
  ON DUPLICATE KEY UPDATE descrip = VALUES(descrip), comision = VALUES(comision), nivel = VALUES(nivel),
    clave = VALUES(clave), usuario = VALUES(usuario), pass = VALUES(pass);
END //
DELIMITER ;
