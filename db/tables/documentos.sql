-- Document types that can be sent to approval (frmtiposDocumentos)
CREATE TABLE IF NOT EXISTS documentos (
  documentos INT NOT NULL PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT ''
);
