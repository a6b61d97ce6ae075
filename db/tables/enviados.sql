-- Documents sent to SVE to be signed and approved (visar): numint is the document's number
-- (invoice folio for 201/203, note for 301/401/402, zeta for 101, report for 104, sales
-- declaration for 202), tipodoc its SVE type; estado: POR FIRMAR, ENVIADO, PENDIENTE, VISADO,
-- TERMINADO, RECHAZADO ...; doc the customs code SVE gives it; salida 'Si' once its exit from the
-- warehouse is registered
CREATE TABLE IF NOT EXISTS enviados (
  numint INT NOT NULL,
  tipodoc INT NOT NULL,
  estado VARCHAR(30) NOT NULL DEFAULT 'ENVIADO',
  numeroat BIGINT NOT NULL DEFAULT 0,
  numeropr BIGINT NOT NULL DEFAULT 0,
  numerovis VARCHAR(20) NOT NULL DEFAULT '0',
  fechavis DATETIME NOT NULL DEFAULT '1900-01-01',
  fechaenv DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  doc VARCHAR(30) NOT NULL DEFAULT '',
  numlegal VARCHAR(30) NOT NULL DEFAULT '',
  salida VARCHAR(2) NOT NULL DEFAULT 'No',
  dolar DECIMAL(10,2) NOT NULL DEFAULT 0,
  procedencia CHAR(3) NOT NULL DEFAULT '',
  rutfirma INT NOT NULL DEFAULT 0,
  digfirma CHAR(1) NOT NULL DEFAULT '',
  rutcomprador INT NOT NULL DEFAULT 0,
  digcomprador CHAR(1) NOT NULL DEFAULT '',
  nombreFcomprador VARCHAR(100) NOT NULL DEFAULT '',
  ncontrato VARCHAR(30) NOT NULL DEFAULT '',
  fcontrato VARCHAR(30) NOT NULL DEFAULT '',
  rutusuario INT NOT NULL DEFAULT 0,
  mensaje VARCHAR(255) NOT NULL DEFAULT '',
  PRIMARY KEY (numint, tipodoc)
);
