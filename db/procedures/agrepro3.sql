DELIMITER //
CREATE OR REPLACE PROCEDURE agrepro3(IN p_mcod INT, IN p_nom VARCHAR(100), IN p_mdir VARCHAR(200), IN p_mfon VARCHAR(30), IN p_mciu VARCHAR(50), IN p_mpai VARCHAR(100), IN p_mmail VARCHAR(100), IN p_mfec DATETIME, IN p_mrut INT, IN p_dv CHAR(1), IN p_id INT)
BEGIN
  -- code 0 takes the next code
  DECLARE v_cod INT DEFAULT IFNULL(p_mcod, 0);
  IF v_cod = 0 THEN
    SELECT IFNULL(MAX(codigo), 0) + 1 INTO v_cod FROM proveedores;
  ELSEIF EXISTS (SELECT 1 FROM proveedores WHERE codigo = v_cod) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Proveedor ya existe';
  END IF;
  INSERT INTO proveedores (codigo, descrip, direccion, telefono, ciudad, pais, email, fechaing, rut, dv, id)
  VALUES (v_cod, IFNULL(p_nom, ''), IFNULL(p_mdir, ''), IFNULL(p_mfon, ''), IFNULL(p_mciu, ''), IFNULL(p_mpai, ''),
    IFNULL(p_mmail, ''), p_mfec, IFNULL(p_mrut, 0), IFNULL(p_dv, ''), IFNULL(p_id, 0));
END //
DELIMITER ;
