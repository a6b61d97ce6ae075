DELIMITER //
CREATE OR REPLACE PROCEDURE descriptor_zeta(IN p_numint INT)
BEGIN
  -- descriptor values of the products of each item of an entry declaration
  SELECT d.numite AS item, pd.descriptor, pd.descrip, dc.descrip AS nombre
  FROM zetadet d JOIN prod_descriptor pd ON pd.codigo = d.codprodint JOIN descriptor dc ON dc.codigo = pd.descriptor
  WHERE d.numint = p_numint ORDER BY d.numite, pd.descriptor;
END //
DELIMITER ;
