DELIMITER //
CREATE OR REPLACE PROCEDURE productos1(IN p_xbusq VARCHAR(16))
BEGIN
  SELECT p.codigo, p.descrip, p.codfam, p.mark, p.codmar, p.codmod, p.umed, IFNULL(u.sigla, '') AS desunidad, p.uporset,
    p.codara, p.npart, p.codprov, p.codproveedor, p.stockmin, p.precio, p.fechaing, p.origen, p.rdescripcion,
    p.rcaracteristica, p.rtecnicas, m.descrip AS marca, f.descrip AS familia
  FROM productos p LEFT JOIN unidades u ON u.codigo = p.umed LEFT JOIN marcas m ON m.codigo = p.codmar
    LEFT JOIN familias f ON f.codigo = p.codfam
  WHERE p.codigo = TRIM(p_xbusq);
END //
DELIMITER ;
