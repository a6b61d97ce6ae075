DELIMITER //
CREATE OR REPLACE PROCEDURE SpgruposSalidaBodegas(IN p_numdoc INT)
BEGIN
  -- the package groups of a document's exit registration
  SELECT r.idsalida, r.bodega, r.numdoc, r.idbulto, r.cantidad, r.peso, b.codigo, b.descrip, m.descrip AS nomubic, r.tipodoc
  FROM registrosalida r LEFT JOIN tipo_bulto b ON b.codigo = r.idbulto LEFT JOIN modulo m ON m.bodega = r.bodega
  WHERE r.numdoc = p_numdoc ORDER BY r.idsalida;
END //
DELIMITER ;
