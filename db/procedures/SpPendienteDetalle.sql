DELIMITER //
CREATE OR REPLACE PROCEDURE SpPendienteDetalle()
BEGIN
  -- declarations of the sales modules' sales not yet sent to approval
  SELECT c.numero_interno AS numint, c.FechaDoc AS fecha, m.descrip AS iso, c.Glosa AS nombre, c.tipodoc AS tipdoc,
    d.nombre AS descrip, c.fecha_inicio, c.fecha_termino
  FROM cab_detalle_vta c LEFT JOIN modulo m ON m.bodega = c.bodega LEFT JOIN documentos d ON d.documentos = c.tipodoc
  WHERE c.Estado = 'PENDIENTE'
  ORDER BY c.numero_interno;
END //
DELIMITER ;
