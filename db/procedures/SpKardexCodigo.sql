DELIMITER //
CREATE OR REPLACE PROCEDURE SpKardexCodigo(IN p_codigo VARCHAR(16), IN p_bodega INT)
BEGIN
  -- stock card of a product in a warehouse: its movements with the running physical and uncommitted balances
  SELECT fecha, tipo, folio, item, documento, descrip, costo, codigo, cantidad,
    SUM(cantidad) OVER (ORDER BY fecha, id) AS saldo, SUM(cantdoc) OVER (ORDER BY fecha, id) AS stockDisponible
  FROM movimientos WHERE codigo = TRIM(p_codigo) AND bodega = p_bodega ORDER BY fecha, id;
END //
DELIMITER ;
