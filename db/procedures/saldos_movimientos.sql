-- Triggers of saldos: each change of a balance is written to movimientos (kardex). The document
-- behind it is taken from @mov_tipo, @mov_folio, @mov_doc and @mov_descrip when a procedure set them.
DELIMITER //
CREATE OR REPLACE TRIGGER saldos_ai AFTER INSERT ON saldos FOR EACH ROW
BEGIN
  INSERT INTO movimientos (fecha, tipo, folio, item, documento, descrip, costo, codigo, zeta, bodega, cantidad, saldo,
    cantdoc, disponible)
  VALUES (IFNULL(NEW.fechavis, NOW()), IFNULL(@mov_tipo, 'INGRESO'), IFNULL(@mov_folio, NEW.nroint), NEW.item,
    IFNULL(@mov_doc, CAST(NEW.tipdoc AS CHAR)), IFNULL(@mov_descrip, NEW.descrip), NEW.costo, NEW.codigo, NEW.zeta,
    NEW.bodega, NEW.saldofis, NEW.saldofis, NEW.saldodoc, NEW.saldodoc);
END //
CREATE OR REPLACE TRIGGER saldos_au AFTER UPDATE ON saldos FOR EACH ROW
BEGIN
  IF NEW.saldofis <> OLD.saldofis OR NEW.saldodoc <> OLD.saldodoc OR NEW.bodega <> OLD.bodega OR NEW.zeta <> OLD.zeta THEN
    IF NEW.bodega <> OLD.bodega OR NEW.zeta <> OLD.zeta THEN
      INSERT INTO movimientos (fecha, tipo, folio, item, documento, descrip, costo, codigo, zeta, bodega, cantidad, saldo,
        cantdoc, disponible)
      VALUES (NOW(), IFNULL(@mov_tipo, 'TRASPASO'), IFNULL(@mov_folio, OLD.nroint), OLD.item, IFNULL(@mov_doc, OLD.zeta),
        IFNULL(@mov_descrip, OLD.descrip), OLD.costo, OLD.codigo, OLD.zeta, OLD.bodega, -OLD.saldofis, 0, -OLD.saldodoc, 0);
      INSERT INTO movimientos (fecha, tipo, folio, item, documento, descrip, costo, codigo, zeta, bodega, cantidad, saldo,
        cantdoc, disponible)
      VALUES (NOW(), IFNULL(@mov_tipo, 'TRASPASO'), IFNULL(@mov_folio, NEW.nroint), NEW.item, IFNULL(@mov_doc, OLD.zeta),
        IFNULL(@mov_descrip, NEW.descrip), NEW.costo, NEW.codigo, NEW.zeta, NEW.bodega, NEW.saldofis, NEW.saldofis,
        NEW.saldodoc, NEW.saldodoc);
    ELSE
      INSERT INTO movimientos (fecha, tipo, folio, item, documento, descrip, costo, codigo, zeta, bodega, cantidad, saldo,
        cantdoc, disponible)
      VALUES (NOW(), IFNULL(@mov_tipo, CASE WHEN NEW.saldofis < OLD.saldofis THEN 'SALIDA' WHEN NEW.saldofis > OLD.saldofis
          THEN 'ENTRADA' WHEN NEW.saldodoc < OLD.saldodoc THEN 'RESERVA' ELSE 'LIBERA' END),
        IFNULL(@mov_folio, NEW.nroint), NEW.item, IFNULL(@mov_doc, CAST(NEW.tipdoc AS CHAR)), IFNULL(@mov_descrip, NEW.descrip),
        NEW.costo, NEW.codigo, NEW.zeta, NEW.bodega, NEW.saldofis - OLD.saldofis, NEW.saldofis,
        NEW.saldodoc - OLD.saldodoc, NEW.saldodoc);
    END IF;
  END IF;
END //
CREATE OR REPLACE TRIGGER saldos_ad AFTER DELETE ON saldos FOR EACH ROW
BEGIN
  INSERT INTO movimientos (fecha, tipo, folio, item, documento, descrip, costo, codigo, zeta, bodega, cantidad, saldo,
    cantdoc, disponible)
  VALUES (NOW(), IFNULL(@mov_tipo, 'ELIMINADO'), IFNULL(@mov_folio, OLD.nroint), OLD.item, IFNULL(@mov_doc, OLD.zeta),
    IFNULL(@mov_descrip, OLD.descrip), OLD.costo, OLD.codigo, OLD.zeta, OLD.bodega, -OLD.saldofis, 0, -OLD.saldodoc, 0);
END //
DELIMITER ;
