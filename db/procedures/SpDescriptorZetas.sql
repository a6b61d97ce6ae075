DELIMITER //
CREATE OR REPLACE PROCEDURE SpDescriptorZetas(IN p_xbu VARCHAR(18), IN p_empresa INT)
BEGIN
  -- the descriptors of a zeta for the company; until any is stored, those of its product.
  -- codigo is the descriptor code; tipo names the value list of the descriptor, if it has one
  IF EXISTS (SELECT 1 FROM tras_descriptor WHERE codigo = TRIM(p_xbu) AND empresa = IFNULL(p_empresa, 0)) THEN
    SELECT d.descrip AS nombre, t.descriptor, t.descriptor AS codigo, t.arancel, t.descrip AS vista, d.lista,
      d.lista AS tipo, t.descrip
    FROM tras_descriptor t JOIN descriptor d ON d.codigo = t.descriptor
    WHERE t.codigo = TRIM(p_xbu) AND t.empresa = IFNULL(p_empresa, 0) ORDER BY t.descriptor;
  ELSE
    SELECT d.descrip AS nombre, pd.descriptor, pd.descriptor AS codigo,
      IF(pd.codara = '', s.codara, pd.codara) AS arancel, pd.descrip AS vista, d.lista, d.lista AS tipo, pd.descrip
    FROM (SELECT codigo, codara FROM saldos WHERE zeta = TRIM(p_xbu) LIMIT 1) s
      JOIN prod_descriptor pd ON pd.codigo = s.codigo JOIN descriptor d ON d.codigo = pd.descriptor
    ORDER BY pd.descriptor;
  END IF;
END //
DELIMITER ;
