DELIMITER //
CREATE OR REPLACE PROCEDURE imprimir_factura(IN p_x_factura INT)
BEGIN
  -- an invoice's header as it is printed and sent to SVE: with its buyer's data and the names of its codes
  SELECT f.*, cl.sub AS tipocomprador, cl.pasaporte AS clipasaporte, cl.numero, cl.comuna AS clicomuna,
    cl.pais AS clipais, f.modven AS moneda, f.totvta + f.valiva AS totvtamasi, f.total_utm AS totutm,
    DAY(f.fechadoc) AS diaven, MONTH(f.fechadoc) AS mesven, YEAR(f.fechadoc) AS anoven,
    DAY(f.fecha_resol) AS diares, MONTH(f.fecha_resol) AS mesres, YEAR(f.fecha_resol) AS anores,
    DATE_FORMAT(f.fecha_resol, '%d/%m/%Y') AS fecha_resol1, e.rutr1, e.digr1, e.rutr2, e.digr2, e.codubirec, e.codubiman,
    e.codubigal, e.sub, m.codubimall, m.codubisecm, m.codubimod, pd.Nombre AS Ndestino, po.Nombre AS Norigen,
    mo.descrip AS nMoneda, r.Nombre AS Nregion, a.descrip AS Navanzada, ad.descrip AS Naduana, pa.descrip AS Npais,
    v.descrip AS nVia, IFNULL(z.nombre, ze.nombre) AS nZona, t.descrip AS documento
  FROM factura f
  LEFT JOIN clientes cl ON cl.codigo = f.idcliente
  LEFT JOIN datos_emp e ON e.rut = f.rutusu
  LEFT JOIN modulo m ON m.bodega = (SELECT MIN(d.bodega) FROM detfactura d WHERE d.numdoc = f.numdoc)
  LEFT JOIN procedencias pd ON pd.sigla = f.destino
  LEFT JOIN procedencias po ON po.sigla = f.procedencia
  LEFT JOIN monedas mo ON mo.codigo = f.modven
  LEFT JOIN regiones r ON r.idregion = NULLIF(f.codregion, '')
  LEFT JOIN avanzadas a ON a.codigo = f.codava
  LEFT JOIN aduanas ad ON ad.codigo = f.codadu
  LEFT JOIN pais pa ON pa.codigo = f.codpaides
  LEFT JOIN via_transporte v ON v.codigo = f.codvia
  LEFT JOIN zonas_francas z ON z.idzonafranca = f.otrazonas
  LEFT JOIN zonas_extension ze ON ze.idzonaextension = f.zonaextencion
  LEFT JOIN tipodoc t ON t.doc = f.tipdoc
  WHERE f.numdoc = p_x_factura;
END //
DELIMITER ;
