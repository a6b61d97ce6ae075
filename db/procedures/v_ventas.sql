CREATE OR REPLACE VIEW v_ventas AS
  -- every line sold by an invoice not annulled, with its cost (unit cost, or CIF when there is none) and its product's
  -- brand (codmar), category (suprafamilia) and family; a complementary invoice adds value but no quantity or cost
  SELECT f.numdoc, f.fechadoc, f.idcliente, f.nombre AS cliente, f.dolar, f.doc, d.numite, d.bodega, d.codigo,
    d.descrip, d.zeta, IF(f.complementaria = 1, 0, d.cantidad) AS cantidad,
    ROUND(IF(f.complementaria = 1, 0, d.cantidad) * IF(d.costo > 0, d.costo, d.cifuni), 2) AS costoventa,
    d.vtatot AS venta, IFNULL(p.codmar, 0) AS codmar, IFNULL(p.mark, 0) AS suprafamilia, IFNULL(p.codfam, 0) AS codfam
  FROM detfactura d JOIN factura f ON f.numdoc = d.numdoc LEFT JOIN productos p ON p.codigo = d.codigo
  WHERE f.estado <> 'ANULADA';
