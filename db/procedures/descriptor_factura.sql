DELIMITER //
CREATE OR REPLACE PROCEDURE descriptor_factura(IN p_numint INT)
BEGIN
  -- the SVE descriptors of each item of an invoice: those kept for its zeta, else its product's
  SELECT d.numite AS Item, t.descriptor, t.descrip
  FROM detfactura d JOIN tras_descriptor t ON t.codigo = d.zeta
  WHERE d.numdoc = p_numint
  UNION ALL
  SELECT d.numite, p.descriptor, p.descrip
  FROM detfactura d JOIN prod_descriptor p ON p.codigo = d.codigo
  WHERE d.numdoc = p_numint AND NOT EXISTS (SELECT 1 FROM tras_descriptor t WHERE t.codigo = d.zeta AND t.descriptor = p.descriptor)
  ORDER BY 1, 2;
END //
DELIMITER ;
