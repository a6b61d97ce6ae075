DELIMITER //
CREATE OR REPLACE PROCEDURE moddescriptor(IN p_mcod VARCHAR(16), IN p_mdes VARCHAR(100), IN p_mdescrip INT, IN p_npart VARCHAR(16))
BEGIN
  -- sets the value of a descriptor of a product
  IF p_mcod IS NOT NULL AND p_mdescrip IS NOT NULL THEN
    INSERT INTO prod_descriptor (codigo, descriptor, descrip, npart,
      codara) VALUES (TRIM(p_mcod), p_mdescrip, TRIM(IFNULL(p_mdes, '')), IFNULL(p_npart, ''),
      IFNULL((SELECT codara FROM productos WHERE codigo = p_mcod), ''))
    ON DUPLICATE KEY UPDATE descrip = VALUES(descrip);
  END IF;
END //
DELIMITER ;
