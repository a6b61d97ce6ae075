DELIMITER //
CREATE OR REPLACE PROCEDURE SpCabe_Informe(IN p_numint INT)
BEGIN
  SELECT idinforme, fecha, origen, idfirma, idmoneda, idbodega, estado, tipdoc, rutusuario, digv, numvis, fechavis
  FROM informeprod WHERE idinforme = p_numint;
END //
DELIMITER ;
