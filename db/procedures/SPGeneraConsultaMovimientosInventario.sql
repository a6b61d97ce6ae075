DELIMITER //
CREATE OR REPLACE PROCEDURE SPGeneraConsultaMovimientosInventario(IN p_CodigoGarsaroID VARCHAR(17), IN p_bodega INT)
BEGIN
  -- the movements of a zeta in a warehouse
  SELECT fecha AS Fecha, tipo AS Tipo, folio AS Folio, id AS ID, zeta, codigo, cantidad AS Cantidad, saldo,
    disponible AS StockDisponible
  FROM movimientos WHERE zeta = TRIM(p_CodigoGarsaroID) AND bodega = p_bodega ORDER BY fecha, id;
END //
DELIMITER ;
