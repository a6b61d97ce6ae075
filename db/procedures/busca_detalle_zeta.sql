DELIMITER //
CREATE OR REPLACE PROCEDURE busca_detalle_zeta(IN p_numint INT)
BEGIN
  -- items of an entry declaration with what its XML and its entry into inventory need
  SELECT d.numint, d.numite, d.codprodint, d.descrip, d.unimed, d.umed, d.cant, d.can_arancelaria, d.fobite, d.ciftot,
    d.cifuni, d.uniporset, d.uniporset AS uporset, d.boddes, d.shime, d.npart, d.codara, d.invoice, z.paisprocedencia,
    IFNULL(m.sigla, '') AS sigla,
    (SELECT GROUP_CONCAT(TRIM(o.descrip) SEPARATOR ' ') FROM zetaorg o WHERE o.numint = d.numint AND o.item = d.numite) AS organismo,
    (SELECT GROUP_CONCAT(TRIM(o.descrip) SEPARATOR ' ') FROM zetaorg o WHERE o.numint = d.numint AND o.item = d.numite) AS dorganismo
  FROM zetadet d JOIN zeta z ON z.numint = d.numint LEFT JOIN monedas m ON m.codigo = z.codmon
  WHERE d.numint = p_numint ORDER BY d.numite;
END //
DELIMITER ;
