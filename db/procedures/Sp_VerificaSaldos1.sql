DELIMITER //
CREATE OR REPLACE PROCEDURE Sp_VerificaSaldos1(IN p_xbusq VARCHAR(16), IN p_tipobodega INT)
BEGIN
  -- physical stock of a product in the warehouse given; NULL when it has no balance there (frmConsultaSaldos:
  -- "Producto no registrado")
  SELECT SUM(saldofis) AS Csaldos FROM saldos WHERE codigo = TRIM(p_xbusq) AND bodega = p_tipobodega;
END //
DELIMITER ;
