DELIMITER //
CREATE OR REPLACE PROCEDURE vista_enviados(IN p_xfechaenv DATETIME, IN p_xhasta DATETIME, IN p_est VARCHAR(30))
BEGIN
  -- documents sent to approval (SVE gave them an attention number) in a date range that are not done yet: not in
  -- state p_est, or with their exit from the warehouse not registered
  SELECT e.numint, e.estado, e.numeroat, e.numeropr, e.numerovis, e.fechavis, e.tipodoc, e.doc, e.fechaenv, e.numlegal,
    d.nombre, e.salida
  FROM enviados e LEFT JOIN documentos d ON d.documentos = e.tipodoc
  WHERE DATE(e.fechaenv) BETWEEN DATE(p_xfechaenv) AND DATE(p_xhasta) AND e.numeroat <> 0 AND (e.estado <> p_est OR e.salida = 'No')
  ORDER BY e.fechaenv, e.numint;
END //
DELIMITER ;
