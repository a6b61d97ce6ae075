DELIMITER //
CREATE OR REPLACE PROCEDURE crea_factura_nota(IN p_num INT, IN p_folio INT, IN p_estado VARCHAR(30), IN p_fecha DATETIME,
  IN p_rutusu INT, IN p_digusu CHAR(1), IN p_ley DECIMAL(10,2), IN p_doc INT, IN p_iva DECIMAL(10,2))
BEGIN
  -- invoice p_folio made of sales note p_num: its header (the U.T.M of its month from indicadores), its lines, whose
  -- goods it takes from the documentary balance of their zetas, and the totals and taxes
  INSERT INTO factura (numdoc, numint, fecha, fechadoc, estado, doc, tipdoc, impuesto, vendedor, rutusu, digver,
    procedencia, destino, idcliente, iso, rutadq, digveradq, pasaporte, nombre, direccion, venta, modven, monorigen, dolar,
    codadu, codava, codpaides, codvia, codplacum, puntoControl, otrazonas, zonaextencion, codregion, restopais,
    codubirecc, codubimanc, codubigalc, boddes, resol_sii, fecha_sii, resadu, fecha_resol, valor_utm, total_utm,
    ordcom, ordven, numsrf, glosa, obser, ley, iva)
  SELECT p_folio, n.numint, n.fecha, IFNULL(p_fecha, NOW()), IFNULL(p_estado, 'EN FACTURACION'), n.tipdoc,
    IF(IFNULL(p_doc, 0) = 0, n.doc, p_doc), n.impuesto, n.vendedor, IFNULL(p_rutusu, 0), IFNULL(p_digusu, ''),
    n.procedencia, n.destino, n.idcliente, n.iso, n.rutclie, n.digv, n.pasaporte, LEFT(n.nombre, 60), LEFT(n.direccion, 60),
    n.forpag,
    n.monven, n.monorigen, n.dolar, n.aduana, n.avanzada, n.paides, n.viatra, n.placum, n.puntoControl, n.otrazonas,
    n.zonaextension, n.codregion, n.restopais, n.codubirecc, n.codubimanc, n.codubigalc, n.boddes, n.resol_sii,
    n.fecha_sii, n.resol_adu, n.reshas, IFNULL((SELECT i.UTM FROM indicadores i WHERE i.anio = YEAR(IFNULL(p_fecha, NOW()))
    AND i.mes = MONTH(IFNULL(p_fecha, NOW()))), n.valor_utm), n.total_utm, n.ordcom, n.ordven, n.numsrf, LEFT(n.Glosa, 40),
    IFNULL(LEFT(n.observacion, 50), ''), IFNULL(p_ley, 0), IFNULL(p_iva, 0)
  FROM nota n WHERE n.numint = p_num;
  INSERT INTO detfactura (numdoc, numite, numint, cliitem, codigo, npart, descrip, umed, cumed, uset, cantidad, cifuni,
    costo, vtauni, vtatot, valfob, valfle, valseg, zeta, tipdocing, anodocing, numdocing, itedocing, nrovis, fechavis, ano,
    item, moneda, bodega, codara, mercon, vehiculo, iso, consumo, gal, manz, ubic, pais_proc, tipoproducto, numerolegal)
  SELECT p_folio, numite, numint, cliitem, codigo, npart, descrip, umed, cumed, uset, cantidad, cifuni, costo, vtauni,
    vtatot, valfob, valfle, valseg, zeta, tipdocing, anodocing, numdocing, itedocing, nrovis, fechavis, ano, item, moneda,
    bodega, codara, mercon, vehiculo, iso, consumo, gal, manz, ubic, pais_proc, tipoproducto, numerolegal
  FROM detnota WHERE numint = p_num;
  SET @mov_tipo = 'RESERVA', @mov_folio = p_folio, @mov_doc = (SELECT CONCAT(doc, '-', p_folio) FROM factura WHERE numdoc = p_folio),
    @mov_descrip = NULL;
  UPDATE saldos s JOIN (SELECT zeta, bodega, SUM(cantidad) AS cantidad FROM detfactura WHERE numdoc = p_folio
    GROUP BY zeta, bodega) d ON d.zeta = s.zeta AND d.bodega = s.bodega
  SET s.saldodoc = s.saldodoc - d.cantidad;
  SET @mov_tipo = NULL, @mov_folio = NULL, @mov_doc = NULL;
  CALL factura_totales(p_folio);
END //
DELIMITER ;
