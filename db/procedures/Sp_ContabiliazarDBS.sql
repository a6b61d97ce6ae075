DELIMITER //
CREATE OR REPLACE PROCEDURE Sp_ContabiliazarDBS(IN p_vTipoCuenta VARCHAR(10), IN p_vNumDocVenta INT, IN p_vCuenta VARCHAR(20),
  IN p_vElemento2 VARCHAR(20), IN p_vElemento3 VARCHAR(20), IN p_vElemento4 VARCHAR(100), IN p_vTipoEntrada CHAR(1),
  IN p_vMonto DECIMAL(18,2), IN p_vMonedaDBS VARCHAR(10), IN p_vValor DECIMAL(18,2), IN p_vFechaVenta INT, IN p_xnumdoc INT)
BEGIN
  -- books one ledger line of an invoice for the DBS ledger; the invoice is then booked
  INSERT INTO contabilizacion (cTipCompCtble, iNumDocVenta, cEle1_CtaCble, cEle2_Sucursal, cEle3_CodMU_DBS, cEle4_Marca,
    cCargaDebCre, mMonto, cCodMonedaDBS, mValorMoneda, iFecha, numdoc)
  VALUES (IFNULL(p_vTipoCuenta, ''), IFNULL(p_vNumDocVenta, 0), IFNULL(p_vCuenta, ''), IFNULL(p_vElemento2, ''),
    IFNULL(p_vElemento3, ''), IFNULL(p_vElemento4, ''), IFNULL(p_vTipoEntrada, ''), IFNULL(p_vMonto, 0),
    IFNULL(p_vMonedaDBS, ''), IFNULL(p_vValor, 0), IFNULL(p_vFechaVenta, 0), IFNULL(p_xnumdoc, 0));
  UPDATE factura SET contabilizado = 1 WHERE numdoc = p_xnumdoc;
END //
DELIMITER ;
