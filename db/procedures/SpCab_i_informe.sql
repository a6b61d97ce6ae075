DELIMITER //
CREATE OR REPLACE PROCEDURE SpCab_i_informe(IN p_numint INT)
BEGIN
  -- a production report's header as it is sent to SVE: its warehouse's location code and currency
  SELECT i.idinforme AS numint, i.fecha, i.origen, i.idmoneda AS Idmoneda, i.idbodega,
    CONCAT(m.codubimall, '-', m.codubisecm, '-', m.codubimod) AS Ubicacion, m.descrip AS desbodega, i.estado, i.tipdoc,
    i.rutusuario, i.digv, f.nombre, f.rutfirma, f.digfirma, i.numvis, i.fechavis
  FROM informeprod i LEFT JOIN modulo m ON m.bodega = i.idbodega LEFT JOIN firmas f ON f.idfirma = i.idfirma
  WHERE i.idinforme = p_numint;
END //
DELIMITER ;
