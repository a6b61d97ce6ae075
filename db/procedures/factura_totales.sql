DELIMITER //
CREATE OR REPLACE PROCEDURE factura_totales(IN p_numdoc INT)
BEGIN
  -- line totals and the ley 18211 tax (impuesto 1, on CIF) or VAT (impuesto 2, on the sale) of an invoice; the total in UTM is the sale in pesos over the UTM
  UPDATE detfactura d JOIN factura f ON f.numdoc = d.numdoc
  SET d.vtatot = ROUND(d.cantidad * d.vtauni, 2),
      d.imp = IF(f.impuesto = 1, ROUND(d.cantidad * d.cifuni * f.ley / 100, 4), 0)
  WHERE d.numdoc = p_numdoc;
  UPDATE factura f SET
    totcif = (SELECT IFNULL(SUM(ROUND(d.cifuni * d.cantidad, 2)), 0) FROM detfactura d WHERE d.numdoc = p_numdoc),
    totvta = (SELECT IFNULL(SUM(d.vtatot), 0) FROM detfactura d WHERE d.numdoc = p_numdoc),
    ley18211 = IF(impuesto = 1, ROUND(totcif * ley / 100, 2), 0),
    valiva = IF(impuesto = 2, ROUND(totvta * iva / 100, 2), 0),
    total_utm = IF(valor_utm > 0, ROUND(totvta * dolar / valor_utm, 2), total_utm),
    cantbul = (SELECT IFNULL(SUM(b.cantidad), 0) FROM notabultos b WHERE b.numint = f.numint AND b.tipodoc = f.doc)
  WHERE f.numdoc = p_numdoc;
END //
DELIMITER ;
