DELIMITER //
CREATE OR REPLACE PROCEDURE SpDescriptor_informe(IN p_numint INT)
BEGIN
  -- the SVE descriptors of each product a production report makes
  SELECT d.item AS Item, p.descriptor AS Descriptor, p.descrip
  FROM detinformeprod d JOIN prod_descriptor p ON p.codigo = d.idproducto
  WHERE d.idinforme = p_numint ORDER BY d.item, p.descriptor;
END //
DELIMITER ;
