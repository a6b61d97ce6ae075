-- Products with their brand, unit and stock (frmListaPreciosClientes: Select * From Vista_productos)
CREATE OR REPLACE VIEW Vista_productos AS
SELECT p.codigo AS CodProd, IFNULL(m.descrip, '') AS NombreMarca, IFNULL(u.descrip, '') AS Desumed, p.descrip, p.precio,
  p.codmar, CAST(p.codmar AS CHAR) AS codmar1,
  IFNULL((SELECT SUM(s.saldofis) FROM saldos s WHERE s.codigo = p.codigo), 0) AS stock, p.codmod
FROM productos p LEFT JOIN marcas m ON m.codigo = p.codmar LEFT JOIN unidades u ON u.codigo = p.umed;
