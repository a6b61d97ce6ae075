DELIMITER //
CREATE OR REPLACE PROCEDURE elimina_mantenedor(IN p_xcodigo VARCHAR(10), IN p_tabla VARCHAR(30))
BEGIN
  -- deletes a row of a master table; a family, category or brand that a product uses stays
  DECLARE v_tabla VARCHAR(30) DEFAULT LOWER(TRIM(p_tabla));
  DECLARE v_cod INT DEFAULT CAST(TRIM(p_xcodigo) AS INT);
  IF v_tabla NOT IN ('pais', 'puertos', 'aduanas', 'tipo_bulto', 'suprafamilia', 'familias', 'marcas', 'clientes_internos') THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Tabla no valida';
  END IF;
  IF (v_tabla = 'familias' AND EXISTS (SELECT 1 FROM productos WHERE codfam = v_cod))
     OR (v_tabla = 'suprafamilia' AND EXISTS (SELECT 1 FROM productos WHERE mark = v_cod))
     OR (v_tabla = 'marcas' AND EXISTS (SELECT 1 FROM productos WHERE codmar = v_cod)) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Registro asociado a un Producto';
  END IF;
  EXECUTE IMMEDIATE CONCAT('DELETE FROM ', v_tabla, ' WHERE codigo = ?') USING v_cod;
END //
DELIMITER ;
