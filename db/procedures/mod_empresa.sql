DELIMITER //
CREATE OR REPLACE PROCEDURE mod_empresa(IN p_xNombre VARCHAR(100), IN p_xrut INT, IN p_xDigv CHAR(1), IN p_xRutr1 INT, IN p_xDigr1 CHAR(1), IN p_xNom1 VARCHAR(100), IN p_xRutr2 INT, IN p_xDigr2 CHAR(1), IN p_xNom2 VARCHAR(100), IN p_xCodubirec VARCHAR(4), IN p_xCodubigal VARCHAR(10), IN p_xDescripg VARCHAR(100), IN p_xDescripr VARCHAR(100), IN p_xDescripm VARCHAR(100), IN p_xCodubiman VARCHAR(10), IN p_xImpley DECIMAL(10,2), IN p_xIva DECIMAL(10,2), IN p_xNumcon DECIMAL(12,0), IN p_xFeccon DATETIME, IN p_xTipgar VARCHAR(20), IN p_xNumgar DECIMAL(12,0), IN p_xAnogar DECIMAL(4,0), IN p_xCodact DECIMAL(10,0), IN p_xDireccion VARCHAR(200), IN p_fifo TINYINT, IN p_msub VARCHAR(10))
BEGIN
  -- saves the company row of that rut, adding it when it is new
  INSERT INTO datos_emp (rut, digv, nombre, rutr1, digr1, nom1, rutr2, digr2, nom2, codubirec, codubigal, descripg,
    descripr, descripm, codubiman, impley, iva, numcon, feccon, tipgar, numgar, anogar, codact, direccion, fifo, sub)
  VALUES (p_xrut, IFNULL(p_xDigv, ''), IFNULL(p_xNombre, ''), IFNULL(p_xRutr1, 0), IFNULL(p_xDigr1, ''), IFNULL(p_xNom1, ''),
    IFNULL(p_xRutr2, 0), IFNULL(p_xDigr2, ''), IFNULL(p_xNom2, ''), IFNULL(p_xCodubirec, ''), IFNULL(p_xCodubigal, ''),
    IFNULL(p_xDescripg, ''), IFNULL(p_xDescripr, ''), IFNULL(p_xDescripm, ''), IFNULL(p_xCodubiman, ''), IFNULL(p_xImpley, 0),
    IFNULL(p_xIva, 0), IFNULL(p_xNumcon, 0), p_xFeccon, IFNULL(p_xTipgar, ''), IFNULL(p_xNumgar, 0), IFNULL(p_xAnogar, 0),
    IFNULL(p_xCodact, 0), IFNULL(p_xDireccion, ''), IFNULL(p_fifo, 0), IFNULL(p_msub, ''))
  ON DUPLICATE KEY UPDATE digv = VALUES(digv), nombre = VALUES(nombre), rutr1 = VALUES(rutr1), digr1 = VALUES(digr1),
    nom1 = VALUES(nom1), rutr2 = VALUES(rutr2), digr2 = VALUES(digr2), nom2 = VALUES(nom2), codubirec = VALUES(codubirec),
    codubigal = VALUES(codubigal), descripg = VALUES(descripg), descripr = VALUES(descripr), descripm = VALUES(descripm),
    codubiman = VALUES(codubiman), impley = VALUES(impley), iva = VALUES(iva), numcon = VALUES(numcon), feccon = VALUES(feccon),
    tipgar = VALUES(tipgar), numgar = VALUES(numgar), anogar = VALUES(anogar), codact = VALUES(codact),
    direccion = VALUES(direccion), fifo = VALUES(fifo), sub = VALUES(sub);
END //
DELIMITER ;
