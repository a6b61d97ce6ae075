DELIMITER //
CREATE OR REPLACE PROCEDURE agrecurdes(IN p_mcod VARCHAR(16), IN p_descriptor INT, IN p_maran VARCHAR(8), IN p_npart VARCHAR(16), IN p_valor VARCHAR(100))
BEGIN
  -- adds a descriptor to a product; adding one it has already, without a value, is refused
  IF EXISTS (SELECT 1 FROM prod_descriptor WHERE codigo = p_mcod AND descriptor = p_descriptor) THEN
    IF IFNULL(p_valor, '') = '' THEN
      SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Descriptor ya Existe';
    END IF;
    UPDATE prod_descriptor SET descrip = p_valor, codara = IFNULL(p_maran, codara) WHERE codigo = p_mcod AND descriptor = p_descriptor;
  ELSE
    INSERT INTO prod_descriptor (codigo, descriptor, codara, npart, descrip)
    VALUES (p_mcod, p_descriptor, TRIM(IFNULL(p_maran, '')), IFNULL(p_npart, ''), IFNULL(p_valor, ''));
  END IF;
END //
DELIMITER ;
