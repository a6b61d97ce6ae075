DELIMITER //
CREATE OR REPLACE PROCEDURE modifca_mantenedor(IN p_xcodigo VARCHAR(10), IN p_desc VARCHAR(100), IN p_tabla VARCHAR(30))
BEGIN
  DECLARE v_tabla VARCHAR(30) DEFAULT LOWER(TRIM(p_tabla));
  IF v_tabla NOT IN ('pais', 'puertos', 'aduanas', 'tipo_bulto', 'suprafamilia', 'familias', 'marcas', 'clientes_internos') THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Tabla no valida';
  END IF;
  EXECUTE IMMEDIATE CONCAT('UPDATE ', v_tabla, ' SET descrip = ? WHERE codigo = ?') USING p_desc, CAST(TRIM(p_xcodigo) AS INT);
END //
DELIMITER ;
