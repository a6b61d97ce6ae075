DELIMITER //
CREATE OR REPLACE PROCEDURE SpDescriptores(IN p_arancel VARCHAR(8), IN p_tipo CHAR(1))
BEGIN
  -- the descriptors of that kind (M required) that a product of that tariff code needs
  SELECT d.codigo, d.descrip AS nombre, d.lista FROM descriptor d WHERE d.tipo = p_tipo
  UNION
  SELECT d.codigo, d.descrip, d.lista FROM aran_descriptor a JOIN descriptor d ON d.codigo = a.descriptor
  WHERE a.codara = TRIM(p_arancel) AND a.tipo = p_tipo
  ORDER BY codigo;
END //
DELIMITER ;
