DELIMITER //
CREATE OR REPLACE PROCEDURE SpDescriptorZetas(IN p_xbu VARCHAR(18), IN p_empresa INT)
BEGIN
  -- the descriptors of a zeta for the company, which start as those of its product.
  -- codigo is the descriptor code; tipo names the value list of the descriptor, if it has one
  IF NOT EXISTS (SELECT 1 FROM tras_descriptor WHERE codigo = TRIM(p_xbu) AND empresa = IFNULL(p_empresa, 0)) THEN
    INSERT INTO tras_descriptor (codigo, descriptor, empresa, arancel, npart, descrip)
    SELECT TRIM(p_xbu), pd.descriptor, IFNULL(p_empresa, 0), IF(pd.codara = '', s.codara, pd.codara), pd.npart, pd.descrip
    FROM (SELECT codigo, codara FROM saldos WHERE zeta = TRIM(p_xbu) LIMIT 1) s JOIN prod_descriptor pd ON pd.codigo = s.codigo;
  END IF;
  SELECT d.descrip AS nombre, t.descriptor, t.descriptor AS codigo, t.arancel, t.descrip AS vista, d.lista, d.lista AS tipo,
    t.descrip
  FROM tras_descriptor t JOIN descriptor d ON d.codigo = t.descriptor
  WHERE t.codigo = TRIM(p_xbu) AND t.empresa = IFNULL(p_empresa, 0) ORDER BY t.descriptor;
END //
DELIMITER ;
