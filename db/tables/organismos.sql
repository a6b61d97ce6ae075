-- Outside bodies that authorise the items of an entry declaration (frmDocumentosIngreso's
-- cboorganismos; their code and name go to zetaorg)
CREATE TABLE IF NOT EXISTS organismos (
  codigo VARCHAR(10) NOT NULL PRIMARY KEY,
  descrip VARCHAR(100) NOT NULL DEFAULT ''
);
