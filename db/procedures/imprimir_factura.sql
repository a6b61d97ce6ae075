DELIMITER //
CREATE OR REPLACE PROCEDURE imprimir_factura(IN p_x_factura INT)
BEGIN
  -- an invoice's header as it is printed and sent to SVE: with its buyer's data (defaults where it names no client)
  -- and the names of its codes
  SELECT f.*, IFNULL(cl.sub, 0) AS tipocomprador, IFNULL(cl.pasaporte, f.pasaporte) AS clipasaporte, IFNULL(cl.numero, '') AS numero,
    IFNULL(cl.comuna, 0) AS clicomuna, IFNULL(cl.pais, 0) AS clipais, f.modven AS moneda, f.totvta + f.valiva AS totvtamasi,
    f.total_utm AS totutm,
    DAY(f.fechadoc) AS diaven, MONTH(f.fechadoc) AS mesven, YEAR(f.fechadoc) AS anoven,
    DAY(f.fecha_resol) AS diares, MONTH(f.fecha_resol) AS mesres, YEAR(f.fecha_resol) AS anores,
    DATE_FORMAT(f.fecha_resol, '%d/%m/%Y') AS fecha_resol1, e.rutr1, e.digr1, e.rutr2, e.digr2, e.codubirec, LEFT(e.codubiman, 2) AS codubiman,
    LEFT(e.codubigal, 7) AS codubigal, LEFT(e.sub, 2) AS sub, m.codubimall, LEFT(m.codubisecm, 2) AS codubisecm,
    LEFT(m.codubimod, 5) AS codubimod, pd.Nombre AS Ndestino, po.Nombre AS Norigen, IFNULL(LEFT(mo.descrip, 60), '') AS nMoneda,
    LEFT(r.Nombre, 50) AS Nregion, LEFT(a.descrip, 50) AS Navanzada, LEFT(ad.descrip, 50) AS Naduana,
    LEFT(pa.descrip, 50) AS Npais, LEFT(v.descrip, 50) AS nVia, LEFT(IFNULL(z.nombre, ze.nombre), 50) AS nZona, t.descrip AS documento
  FROM factura f
  LEFT JOIN clientes cl ON cl.codigo = f.idcliente
  LEFT JOIN datos_emp e ON e.rut = f.rutusu
  LEFT JOIN modulo m ON m.bodega = (SELECT MIN(d.bodega) FROM detfactura d WHERE d.numdoc = f.numdoc)
  LEFT JOIN procedencias pd ON pd.sigla = f.destino
  LEFT JOIN procedencias po ON po.sigla = f.procedencia
  LEFT JOIN monedas mo ON mo.codigo = f.modven
  LEFT JOIN regiones r ON r.idregion = f.codregion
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
