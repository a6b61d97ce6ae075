DELIMITER //
CREATE OR REPLACE PROCEDURE SpZetasaVisar(IN p_tipodoc INT)
BEGIN
  -- entries (101) or production reports (104) not sent to approval yet, or sent and rejected
  SELECT z.numint, z.fecha, z.estado FROM zeta z
  WHERE p_tipodoc = 101 AND NOT EXISTS (SELECT 1 FROM enviados e WHERE e.numint = z.numint AND e.tipodoc = 101 AND e.estado <> 'RECHAZADO')
  UNION ALL
  SELECT i.idinforme, i.fecha, i.estado FROM informeprod i
  WHERE p_tipodoc = 104 AND NOT EXISTS (SELECT 1 FROM enviados e WHERE e.numint = i.idinforme AND e.tipodoc = 104 AND e.estado <> 'RECHAZADO')
  ORDER BY 1;
END //
DELIMITER ;
