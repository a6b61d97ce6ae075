DELIMITER //
CREATE OR REPLACE PROCEDURE agrecurdes(IN p_mcod VARCHAR(16), IN p_descriptor INT, IN p_maran VARCHAR(8), IN p_npart VARCHAR(16), IN p_valor VARCHAR(100))
BEGIN
  -- adds a descriptor to a product or sets its value; adding again, with an empty value, one that
  -- the product has already is refused
  IF EXISTS (SELECT 1 FROM prod_descriptor WHERE codigo = p_mcod AND descriptor = p_descriptor) THEN
    IF p_valor = '' THEN
      SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Descriptor ya Existe';
    END IF;
    UPDATE prod_descriptor SET descrip = IFNULL(p_valor, descrip), codara = IFNULL(NULLIF(TRIM(p_maran), ''), codara)
    WHERE codigo = p_mcod AND descriptor = p_descriptor;
  ELSE
    INSERT INTO prod_descriptor (codigo, descriptor, codara, npart, descrip)
    VALUES (TRIM(p_mcod), p_descriptor, TRIM(IFNULL(p_maran, '')), IFNULL(p_npart, ''), IFNULL(p_valor, ''));
  END IF;
END //
DELIMITER ;
