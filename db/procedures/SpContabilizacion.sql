DELIMITER //
CREATE OR REPLACE PROCEDURE SpContabilizacion(IN p_d DATETIME, IN p_h DATETIME)
BEGIN
  -- the ledger entries of the cost (CIF) of the invoices of a date range not yet booked: for each invoice, warehouse and
  -- brand a debit (D) and a credit (C) line to the accounts kept in ctas_contables
  SELECT IFNULL(c.tipcomp, '') AS cTipCompCtble, f.doc AS cCodDocumento, f.numdoc AS iNumDocVenta,
    IFNULL(c.cuenta, '') AS cEle1_CtaCble, IFNULL(NULLIF(m.codigo, ''), CAST(d.bodega AS CHAR)) AS cEle2_Sucursal,
    IFNULL(cl.marketunit, '') AS cEle3_CodMU_DBS, IFNULL(ma.descrip, '') AS cEle4_Marca, x.dc AS cCargaDebCre,
    SUM(ROUND(d.cifuni * d.cantidad, 2)) AS mciftotal, IFNULL(mo.sigla, '') AS cCodMonedaDBS, f.dolar AS mValorMoneda,
    CAST(DATE_FORMAT(f.fechadoc, '%Y%m%d') AS INT) AS iFecha, f.numdoc AS docu
  FROM factura f
  JOIN detfactura d ON d.numdoc = f.numdoc
  CROSS JOIN (SELECT 'D' AS dc UNION ALL SELECT 'C') x
  LEFT JOIN ctas_contables c ON c.cargadebcre = x.dc
  LEFT JOIN productos p ON p.codigo = d.codigo
  LEFT JOIN marcas ma ON ma.codigo = p.codmar
  LEFT JOIN modulo m ON m.bodega = d.bodega
  LEFT JOIN clientes cl ON cl.codigo = f.idcliente
  LEFT JOIN monedas mo ON mo.codigo = f.monorigen
  WHERE DATE(f.fechadoc) BETWEEN DATE(p_d) AND DATE(p_h) AND f.estado <> 'ANULADA' AND f.contabilizado = 0
    AND f.complementaria = 0
  GROUP BY f.numdoc, d.bodega, p.codmar, x.dc
  ORDER BY f.numdoc, d.bodega, cEle4_Marca, x.dc DESC;
END //
DELIMITER ;
