DELIMITER //
CREATE OR REPLACE PROCEDURE forma_pagos()
BEGIN
  SELECT codigo, descrip FROM forma_pago ORDER BY descrip;
END //
DELIMITER ;
