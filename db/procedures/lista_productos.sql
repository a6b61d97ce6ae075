DELIMITER //
CREATE OR REPLACE PROCEDURE lista_productos()
BEGIN
  -- the catalogue with the physical stock of all warehouses
  SELECT p.codigo, IFNULL((SELECT SUM(s.saldofis) FROM saldos s WHERE s.codigo = p.codigo), 0) AS stock,
    p.descrip AS descripcion, IFNULL(m.descrip, '') AS marca, p.codmod AS modelo, p.precio
  FROM productos p LEFT JOIN marcas m ON m.codigo = p.codmar ORDER BY p.codigo;
END //
DELIMITER ;
