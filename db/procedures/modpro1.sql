DELIMITER //
CREATE OR REPLACE PROCEDURE modpro1(IN p_mcod INT, IN p_nom VARCHAR(100), IN p_mdir VARCHAR(200), IN p_mfon VARCHAR(30), IN p_mciu VARCHAR(50), IN p_mpai VARCHAR(100), IN p_mmail VARCHAR(100), IN p_mfec DATETIME, IN p_mrut INT, IN p_dv CHAR(1), IN p_id INT)
BEGIN
  IF NOT EXISTS (SELECT 1 FROM proveedores WHERE codigo = p_mcod) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Proveedor no existe';
  END IF;
  UPDATE proveedores SET descrip = IFNULL(p_nom, ''), direccion = IFNULL(p_mdir, ''), telefono = IFNULL(p_mfon, ''),
    ciudad = IFNULL(p_mciu, ''), pais = IFNULL(p_mpai, ''), email = IFNULL(p_mmail, ''), fechaing = p_mfec,
    rut = IFNULL(p_mrut, 0), dv = IFNULL(p_dv, '')
  WHERE codigo = p_mcod;
END //
DELIMITER ;
