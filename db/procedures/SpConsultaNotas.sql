DELIMITER //
CREATE OR REPLACE PROCEDURE SpConsultaNotas(IN p_d DATETIME, IN p_h DATETIME)
BEGIN
  -- sales notes of a date range with the invoice each became and its visa
  SELECT n.numint, n.numdoc, IFNULL(f.numvis, '0') AS numvis, IFNULL(f.fechavis, n.fechavis) AS Fechavis,
    n.nombre, n.iso AS cliente, t.descrip AS docu, IF(n.numdoc > 0, IFNULL(f.doc, n.tipdoc), n.tipdoc) AS doc, n.estado
  FROM nota n LEFT JOIN factura f ON f.numdoc = n.numdoc LEFT JOIN tipodoc t ON t.doc = n.doc
  WHERE DATE(n.fecha) BETWEEN DATE(p_d) AND DATE(p_h)
  ORDER BY n.numint;
END //
DELIMITER ;
