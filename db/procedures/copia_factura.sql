DELIMITER //
CREATE OR REPLACE PROCEDURE copia_factura(IN p_folioant INT, IN p_folio INT, IN p_rutusu INT, IN p_digusu CHAR(1),
  IN p_ley DECIMAL(10,2), IN p_doc INT, IN p_iva DECIMAL(10,2))
BEGIN
  -- new invoice p_folio with the header and lines of invoice p_folioant, not yet sent to approval
  CREATE OR REPLACE TEMPORARY TABLE tmp_factura AS SELECT * FROM factura WHERE numdoc = p_folioant;
  UPDATE tmp_factura SET numdoc = p_folio, folioant = p_folioant, fechadoc = NOW(), estado = 'EN FACTURACION',
    numvis = '0', fechavis = '1900-01-01', fechacum = '1900-01-01', codaduanero = '', numlegal = '', contabilizado = 0,
    rutusu = IFNULL(p_rutusu, rutusu), digver = IFNULL(p_digusu, digver), ley = IFNULL(p_ley, ley), iva = IFNULL(p_iva, iva),
    tipdoc = IF(IFNULL(p_doc, 0) = 0, tipdoc, p_doc);
  INSERT INTO factura SELECT * FROM tmp_factura;
  CREATE OR REPLACE TEMPORARY TABLE tmp_detfactura AS SELECT * FROM detfactura WHERE numdoc = p_folioant;
  UPDATE tmp_detfactura SET numdoc = p_folio;
  INSERT INTO detfactura SELECT * FROM tmp_detfactura;
  DROP TEMPORARY TABLE tmp_factura, tmp_detfactura;
END //
DELIMITER ;
