DELIMITER //
CREATE OR REPLACE PROCEDURE visa_lotes(IN p_xfechaenv DATETIME, IN p_xhasta DATETIME, IN p_est VARCHAR(30))
BEGIN
  -- documents of a date range waiting in state p_est (to be signed)
  SELECT e.numint, e.estado, d.nombre, e.tipodoc, e.fechaenv
  FROM enviados e LEFT JOIN documentos d ON d.documentos = e.tipodoc
  WHERE DATE(e.fechaenv) BETWEEN DATE(p_xfechaenv) AND DATE(p_xhasta) AND e.estado = p_est
  ORDER BY e.fechaenv, e.numint;
END //
DELIMITER ;
