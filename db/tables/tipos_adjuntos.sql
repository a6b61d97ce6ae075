-- Types of attached documents, ADJ001.. (tiposAdjuntos)
CREATE TABLE IF NOT EXISTS tipos_adjuntos (
  codigo VARCHAR(6) NOT NULL PRIMARY KEY,
  descrip VARCHAR(100) NOT NULL DEFAULT ''
);
