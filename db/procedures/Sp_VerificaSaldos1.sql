DELIMITER //
CREATE OR REPLACE PROCEDURE Sp_VerificaSaldos1(IN p_xbusq VARCHAR(16), IN p_tipobodega INT)
BEGIN
  -- physical stock of a product in the warehouse given
  SELECT IFNULL(SUM(saldofis), 0) AS Csaldos FROM saldos WHERE codigo = TRIM(p_xbusq) AND bodega = p_tipobodega;
END //
DELIMITER ;
