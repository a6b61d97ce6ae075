DELIMITER //
CREATE OR REPLACE PROCEDURE mantenedor(IN p_xcodigo VARCHAR(10), IN p_desc VARCHAR(100), IN p_tabla VARCHAR(30))
BEGIN
  -- adds a row to one of the master tables that frmMantenedor keeps; Familias takes the next code
  DECLARE v_tabla VARCHAR(30) DEFAULT LOWER(TRIM(p_tabla));
  DECLARE v_cod INT DEFAULT CAST(IFNULL(NULLIF(TRIM(p_xcodigo), ''), '0') AS INT);
  IF v_tabla NOT IN ('pais', 'puertos', 'aduanas', 'tipo_bulto', 'suprafamilia', 'familias', 'marcas', 'clientes_internos') THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Tabla no valida';
  END IF;
  IF v_cod = 0 AND v_tabla = 'familias' THEN
    SELECT IFNULL(MAX(codigo), 0) + 1 INTO v_cod FROM familias;
  END IF;
  IF v_cod = 0 THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Debe Ingresar Código';
  END IF;
  EXECUTE IMMEDIATE CONCAT('INSERT INTO ', v_tabla, ' (codigo, descrip) VALUES (?, ?)') USING v_cod, p_desc;
END //
DELIMITER ;
