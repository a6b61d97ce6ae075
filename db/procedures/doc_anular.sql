DELIMITER //
CREATE OR REPLACE PROCEDURE doc_anular(IN p_xcod INT)
BEGIN
  -- invoices of a document type that can still be annulled
  SELECT numdoc, fechadoc, estado, numint, tipdoc, doc, nombre
  FROM factura WHERE tipdoc = p_xcod AND estado <> 'ANULADA' ORDER BY numdoc;
END //
DELIMITER ;
