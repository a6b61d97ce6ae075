DELIMITER //
CREATE OR REPLACE PROCEDURE agrecurdes1(IN p_mcod VARCHAR(18), IN p_descriptor INT, IN p_maran VARCHAR(8), IN p_npart VARCHAR(16), IN p_des VARCHAR(100), IN p_empresa INT)
BEGIN
  -- adds or sets a descriptor of a zeta for the company; an empty value keeps the one stored
  INSERT INTO tras_descriptor (codigo, descriptor, empresa, arancel, npart, descrip)
  VALUES (TRIM(p_mcod), p_descriptor, IFNULL(p_empresa, 0), TRIM(IFNULL(p_maran, '')), IFNULL(p_npart, ''), IFNULL(p_des, ''))
  ON DUPLICATE KEY UPDATE descrip = IF(VALUES(descrip) = '', descrip, VALUES(descrip)),
    arancel = IF(VALUES(arancel) = '', arancel, VALUES(arancel));
END //
DELIMITER ;
