DELIMITER //
CREATE OR REPLACE PROCEDURE grabacod(IN p_xCodigo VARCHAR(16), IN p_xDescrip VARCHAR(200), IN p_xCodfam INT, IN p_xFechaing DATETIME, IN p_xStockmin DECIMAL(18,2), IN p_xUmed INT, IN p_xUporset DECIMAL(9,3), IN p_xCodprov INT, IN p_xcodara VARCHAR(8), IN p_xsupra INT, IN p_xnpart VARCHAR(16), IN p_xcodproveedor VARCHAR(30), IN p_xmodifica INT, IN p_xori INT, IN p_precio DECIMAL(18,2), IN p_marca INT, IN p_modelo VARCHAR(50), IN p_rdescrip TEXT, IN p_rcaracteristica TEXT, IN p_respecificaciones TEXT)
BEGIN
  -- stores a product of the catalogue; a code that is there already is brought up to date
  IF IFNULL(TRIM(p_xCodigo), '') = '' THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Código Producto no valido';
  END IF;
  IF IFNULL(p_xmodifica, 0) = 1 AND NOT EXISTS (SELECT 1 FROM productos WHERE codigo = p_xCodigo) THEN
    SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Código Producto No Existe';
  END IF;
  INSERT INTO productos (codigo, descrip, codfam, fechaing, stockmin, umed, uporset, codprov, codara, mark, npart,
    codproveedor, origen, precio, codmar, codmod, rdescripcion, rcaracteristica, rtecnicas)
  VALUES (UPPER(TRIM(p_xCodigo)), IFNULL(p_xDescrip, ''), IFNULL(p_xCodfam, 0), IFNULL(p_xFechaing, NOW()), IFNULL(p_xStockmin, 0),
    IFNULL(p_xUmed, 0), IFNULL(p_xUporset, 0), IFNULL(p_xCodprov, 0), TRIM(IFNULL(p_xcodara, '')), IFNULL(p_xsupra, 0),
    IFNULL(p_xnpart, ''), IFNULL(p_xcodproveedor, ''), IFNULL(p_xori, 0), IFNULL(p_precio, 0), IFNULL(p_marca, 0),
    IFNULL(p_modelo, ''), p_rdescrip, p_rcaracteristica, p_respecificaciones)
  ON DUPLICATE KEY UPDATE descrip = VALUES(descrip), codfam = VALUES(codfam), stockmin = VALUES(stockmin), umed = VALUES(umed),
    uporset = VALUES(uporset), codprov = VALUES(codprov), codara = VALUES(codara), mark = VALUES(mark), npart = VALUES(npart),
    codproveedor = VALUES(codproveedor), origen = VALUES(origen), precio = VALUES(precio), codmar = VALUES(codmar),
    codmod = VALUES(codmod), rdescripcion = VALUES(rdescripcion), rcaracteristica = VALUES(rcaracteristica),
    rtecnicas = VALUES(rtecnicas);
END //
DELIMITER ;
