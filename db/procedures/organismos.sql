DELIMITER //
CREATE OR REPLACE PROCEDURE organismos()
BEGIN
  SELECT codigo, descrip FROM organismos ORDER BY descrip;
END //
DELIMITER ;
