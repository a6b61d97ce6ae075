DELIMITER //
CREATE OR REPLACE PROCEDURE ing_clientes(IN p_xnombres VARCHAR(100), IN p_xrut INT, IN p_xdig CHAR(1), IN p_xpasaporte INT, IN p_xrecinto VARCHAR(4), IN p_tipocliente INT, IN p_aduana INT, IN p_avanzada INT, IN p_via INT, IN p_xmanzana VARCHAR(10), IN p_xgalpon VARCHAR(10), IN p_xdireccion VARCHAR(200), IN p_mark VARCHAR(50), IN p_pais INT, IN p_xcodigo INT, IN p_numero VARCHAR(20), IN p_comuna INT, IN p_tipocomprador INT, OUT p_num INT)
BEGIN
  -- code 0 adds a client and gives back its new code in p_num; another code updates that client
  IF IFNULL(p_xcodigo, 0) = 0 THEN
    INSERT INTO clientes (nombres, rut, digv, pasaporte, recinto, idtipoCliente, codadu, codava, codvia, manzana, galpon,
      direccion, marketunit, pais, numero, comuna, sub)
    VALUES (IFNULL(p_xnombres, ''), IFNULL(p_xrut, 0), IFNULL(p_xdig, ''), IFNULL(p_xpasaporte, 0), IFNULL(p_xrecinto, ''),
      IFNULL(p_tipocliente, 0), IFNULL(p_aduana, 0), IFNULL(p_avanzada, 0), IFNULL(p_via, 0), IFNULL(p_xmanzana, ''),
      IFNULL(p_xgalpon, ''), IFNULL(p_xdireccion, ''), IFNULL(p_mark, ''), IFNULL(p_pais, 0), p_numero, IFNULL(p_comuna, 0),
      IFNULL(p_tipocomprador, 0));
    SET p_num = LAST_INSERT_ID();
  ELSE
    IF NOT EXISTS (SELECT 1 FROM clientes WHERE codigo = p_xcodigo) THEN
      SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Cliente no Existe';
    END IF;
    UPDATE clientes SET nombres = IFNULL(p_xnombres, ''), rut = IFNULL(p_xrut, 0), digv = IFNULL(p_xdig, ''),
      pasaporte = IFNULL(p_xpasaporte, 0), recinto = IFNULL(p_xrecinto, ''), idtipoCliente = IFNULL(p_tipocliente, 0),
      codadu = IFNULL(p_aduana, 0), codava = IFNULL(p_avanzada, 0), codvia = IFNULL(p_via, 0), manzana = IFNULL(p_xmanzana, ''),
      galpon = IFNULL(p_xgalpon, ''), direccion = IFNULL(p_xdireccion, ''), marketunit = IFNULL(p_mark, ''),
      pais = IFNULL(p_pais, 0), numero = p_numero, comuna = IFNULL(p_comuna, 0), sub = IFNULL(p_tipocomprador, 0)
    WHERE codigo = p_xcodigo;
    SET p_num = p_xcodigo;
  END IF;
END //
DELIMITER ;
