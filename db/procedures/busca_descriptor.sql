DELIMITER //
CREATE OR REPLACE PROCEDURE busca_descriptor(IN p_xbu VARCHAR(16))
BEGIN
  -- the descriptors of a product with their values
  SELECT d.descrip AS nombre, pd.descrip, pd.descriptor, pd.codigo, pd.codara AS arancel, d.lista
  FROM prod_descriptor pd JOIN descriptor d ON d.codigo = pd.descriptor
  WHERE pd.codigo = TRIM(p_xbu) ORDER BY pd.descriptor;
END //
DELIMITER ;
