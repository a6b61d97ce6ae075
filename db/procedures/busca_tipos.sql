DELIMITER //
CREATE OR REPLACE PROCEDURE busca_tipos()
BEGIN
  SELECT doc, codigo, descrip, origen, destino FROM tipodoc ORDER BY codigo, doc;
END //
DELIMITER ;
