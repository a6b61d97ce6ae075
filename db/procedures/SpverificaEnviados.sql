DELIMITER //
CREATE OR REPLACE PROCEDURE SpverificaEnviados(IN p_num INT, IN p_tipodoc INT)
BEGIN
  -- the sending of a document to approval, if it was sent
  SELECT * FROM enviados WHERE numint = p_num AND tipodoc = p_tipodoc;
END //
DELIMITER ;
